''' <summary>
''' Builds the form named by the single command-line argument and runs it; a wrong argument count or
''' unknown name prints usage and exits with 1.
''' </summary>
Module Program

    ' Opens the screen whose class name is given on the command line.
    Function Main(ByVal args() As String) As Integer
        Dim screen As Form = Nothing
        If args.Length = 1 Then screen = NewScreen(args(0))
        If screen Is Nothing Then
            Console.Error.WriteLine("Usage: UTILITY.exe VouchModi | salesInvoiceViewPrint | QuotViewPrint | NATIONALIDINFO")
            Return 1
        End If
        Application.Run(screen)
        Return 0
    End Function

    Friend Function NewScreen(ByVal name As String) As Form
        ' Matching is exact and case-sensitive; unmatched names yield Nothing, which Main reports
        ' as a usage error.
        Select Case name
            Case "VouchModi" : Return New VouchModi
            Case "salesInvoiceViewPrint" : Return New salesInvoiceViewPrint
            Case "QuotViewPrint" : Return New QuotViewPrint
            Case "NATIONALIDINFO" : Return New NATIONALIDINFO
        End Select
        Return Nothing
    End Function

End Module
