''' <summary>
''' Checks that each screen name NewScreen accepts builds a form titled with that name whose
''' declared non-public instance properties all hold values, with any control among them carrying
''' the property's name and sitting on that form; then checks that disposing the sales invoice
''' screen disposes its Timer1.
''' </summary>
Public Class ScreensTests

    <Theory>
    <InlineData("VouchModi")>
    <InlineData("salesInvoiceViewPrint")>
    <InlineData("QuotViewPrint")>
    <InlineData("NATIONALIDINFO")>
    Public Sub ScreenCreatesEveryDeclaredControlOnTheForm(ByVal name As String)
        Using screen = Program.NewScreen(name)
            Assert.Equal(name, screen.Text)
            ' DeclaredOnly skips inherited Form properties, so only the screen class's own members
            ' are checked.
            Dim declared = screen.GetType().GetProperties(BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            Assert.NotEmpty(declared)
            For Each field In declared
                Dim value = field.GetValue(screen)
                Assert.True(value IsNot Nothing, field.Name & " is Nothing")
                Dim control = TryCast(value, Control)
                If control IsNot Nothing Then
                    Assert.Equal(field.Name, control.Name)
                    Assert.Same(screen, control.FindForm())
                End If
            Next
        End Using
    End Sub

    <Fact>
    Public Sub SalesInvoiceDisposeReleasesItsTimer()
        Dim screen As New salesInvoiceViewPrint
        Dim released = False
        AddHandler screen.Timer1.Disposed, Sub() released = True
        screen.Dispose()
        Assert.True(released)
    End Sub

End Class
