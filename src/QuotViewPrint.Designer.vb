<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class QuotViewPrint
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkPreview As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents cmbLang As System.Windows.Forms.ComboBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents RATE As System.Windows.Forms.TextBox
    Friend WithEvents RATEL As System.Windows.Forms.Label
    Friend WithEvents fcL As System.Windows.Forms.Label
    Friend WithEvents fc As System.Windows.Forms.ComboBox
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents txtCreateTime As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents lblNet As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDisc As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents lblGross As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents chkDummy As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents pnlPackingList As System.Windows.Forms.Panel
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents invFrom As System.Windows.Forms.TextBox
    Friend WithEvents invTo As System.Windows.Forms.TextBox
    Friend WithEvents chkAll As System.Windows.Forms.CheckBox
    Friend WithEvents chkComm As System.Windows.Forms.CheckBox
    Friend WithEvents tgPrintStatus As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button21 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.chkPreview = New CheckBox With {.Name = "chkPreview", .Text = "chkPreview"}
        Me.Panel3 = New Panel With {.Name = "Panel3"}
        Me.Label7 = New Label With {.Name = "Label7", .Text = "Label7"}
        Me.Label8 = New Label With {.Name = "Label8", .Text = "Label8"}
        Me.cmbLang = New ComboBox With {.Name = "cmbLang"}
        Me.Button12 = New Button With {.Name = "Button12", .Text = "Button12"}
        Me.CheckBox1 = New CheckBox With {.Name = "CheckBox1", .Text = "CheckBox1"}
        Me.Button13 = New Button With {.Name = "Button13", .Text = "Button13"}
        Me.RATE = New TextBox With {.Name = "RATE"}
        Me.RATEL = New Label With {.Name = "RATEL", .Text = "RATEL"}
        Me.fcL = New Label With {.Name = "fcL", .Text = "fcL"}
        Me.fc = New ComboBox With {.Name = "fc"}
        Me.Button14 = New Button With {.Name = "Button14", .Text = "Button14"}
        Me.txtCreateTime = New TextBox With {.Name = "txtCreateTime"}
        Me.Label9 = New Label With {.Name = "Label9", .Text = "Label9"}
        Me.Button15 = New Button With {.Name = "Button15", .Text = "Button15"}
        Me.Button16 = New Button With {.Name = "Button16", .Text = "Button16"}
        Me.lblNet = New Label With {.Name = "lblNet", .Text = "lblNet"}
        Me.Label12 = New Label With {.Name = "Label12", .Text = "Label12"}
        Me.lblDisc = New Label With {.Name = "lblDisc", .Text = "lblDisc"}
        Me.Label10 = New Label With {.Name = "Label10", .Text = "Label10"}
        Me.lblGross = New Label With {.Name = "lblGross", .Text = "lblGross"}
        Me.Label13 = New Label With {.Name = "Label13", .Text = "Label13"}
        Me.Button17 = New Button With {.Name = "Button17", .Text = "Button17"}
        Me.chkDummy = New CheckBox With {.Name = "chkDummy", .Text = "chkDummy"}
        Me.Label14 = New Label With {.Name = "Label14", .Text = "Label14"}
        Me.Label15 = New Label With {.Name = "Label15", .Text = "Label15"}
        Me.Button18 = New Button With {.Name = "Button18", .Text = "Button18"}
        Me.pnlPackingList = New Panel With {.Name = "pnlPackingList"}
        Me.Button19 = New Button With {.Name = "Button19", .Text = "Button19"}
        Me.invFrom = New TextBox With {.Name = "invFrom"}
        Me.invTo = New TextBox With {.Name = "invTo"}
        Me.chkAll = New CheckBox With {.Name = "chkAll", .Text = "chkAll"}
        Me.chkComm = New CheckBox With {.Name = "chkComm", .Text = "chkComm"}
        Me.tgPrintStatus = New C1.Win.C1TrueDBGrid.C1TrueDBGrid With {.Name = "tgPrintStatus"}
        Me.Button20 = New Button With {.Name = "Button20", .Text = "Button20"}
        Me.Button3 = New Button With {.Name = "Button3", .Text = "Button3"}
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button21 = New Button With {.Name = "Button21", .Text = "Button21"}
        flow.Controls.AddRange(New Control() {Me.chkPreview, Me.Panel3, Me.Label7, Me.Label8, Me.cmbLang,
            Me.Button12, Me.CheckBox1, Me.Button13, Me.RATE, Me.RATEL, Me.fcL, Me.fc, Me.Button14,
            Me.txtCreateTime, Me.Label9, Me.Button15, Me.Button16, Me.lblNet, Me.Label12, Me.lblDisc,
            Me.Label10, Me.lblGross, Me.Label13, Me.Button17, Me.chkDummy, Me.Label14, Me.Label15, Me.Button18,
            Me.pnlPackingList, Me.Button19, Me.invFrom, Me.invTo, Me.chkAll, Me.chkComm, Me.tgPrintStatus,
            Me.Button20, Me.Button3, Me.Button21})
        Me.Controls.Add(flow)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "QuotViewPrint"
        Me.Text = "QuotViewPrint"
    End Sub
End Class
