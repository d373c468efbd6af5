<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class NATIONALIDINFO
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents account As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents trtime As System.Windows.Forms.ComboBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents passcount As System.Windows.Forms.TextBox
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents DateTimePicker1 As dtpikerediter.dtpickreditor
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents passbtn As System.Windows.Forms.Button
    Friend WithEvents bookno As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Print As System.Windows.Forms.Button
    Friend WithEvents dateinvdtp As System.Windows.Forms.DateTimePicker
    Friend WithEvents adrsPnl As System.Windows.Forms.Panel
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents tggrp As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Dtpickreditor1 As dtpikerediter.dtpickreditor
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents countrycmb As System.Windows.Forms.ComboBox
    Friend WithEvents emailtxt As System.Windows.Forms.TextBox
    Friend WithEvents ppnotxt As System.Windows.Forms.TextBox
    Friend WithEvents contacttxt As System.Windows.Forms.TextBox
    Friend WithEvents fname As System.Windows.Forms.TextBox
    Friend WithEvents cmbdeptno As System.Windows.Forms.ComboBox
    Friend WithEvents remarkstxt As System.Windows.Forms.TextBox
    Friend WithEvents NationalID As System.Windows.Forms.TextBox
    Friend WithEvents lstname As System.Windows.Forms.TextBox
    Friend WithEvents tggrp11 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents tripno As System.Windows.Forms.TextBox

    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.Label33 = New Label With {.Name = "Label33", .Text = "Label33"}
        Me.account = New TextBox With {.Name = "account"}
        Me.Panel2 = New Panel With {.Name = "Panel2"}
        Me.Label2 = New Label With {.Name = "Label2", .Text = "Label2"}
        Me.trtime = New ComboBox With {.Name = "trtime"}
        Me.Label45 = New Label With {.Name = "Label45", .Text = "Label45"}
        Me.Panel7 = New Panel With {.Name = "Panel7"}
        Me.passcount = New TextBox With {.Name = "passcount"}
        Me.Panel6 = New Panel With {.Name = "Panel6"}
        Me.Button5 = New Button With {.Name = "Button5", .Text = "Button5"}
        Me.DateTimePicker1 = New dtpikerediter.dtpickreditor With {.Name = "DateTimePicker1"}
        Me.Button8 = New Button With {.Name = "Button8", .Text = "Button8"}
        Me.GroupBox6 = New GroupBox With {.Name = "GroupBox6", .Text = "GroupBox6"}
        Me.Button6 = New Button With {.Name = "Button6", .Text = "Button6"}
        Me.GroupBox7 = New GroupBox With {.Name = "GroupBox7", .Text = "GroupBox7"}
        Me.passbtn = New Button With {.Name = "passbtn", .Text = "passbtn"}
        Me.bookno = New TextBox With {.Name = "bookno"}
        Me.Label27 = New Label With {.Name = "Label27", .Text = "Label27"}
        Me.Label28 = New Label With {.Name = "Label28", .Text = "Label28"}
        Me.Print = New Button With {.Name = "Print", .Text = "Print"}
        Me.dateinvdtp = New DateTimePicker With {.Name = "dateinvdtp"}
        Me.adrsPnl = New Panel With {.Name = "adrsPnl"}
        Me.Label41 = New Label With {.Name = "Label41", .Text = "Label41"}
        Me.Label40 = New Label With {.Name = "Label40", .Text = "Label40"}
        Me.Label39 = New Label With {.Name = "Label39", .Text = "Label39"}
        Me.Label37 = New Label With {.Name = "Label37", .Text = "Label37"}
        Me.tggrp = New C1.Win.C1TrueDBGrid.C1TrueDBGrid With {.Name = "tggrp"}
        Me.Button7 = New Button With {.Name = "Button7", .Text = "Button7"}
        Me.Label36 = New Label With {.Name = "Label36", .Text = "Label36"}
        Me.Label35 = New Label With {.Name = "Label35", .Text = "Label35"}
        Me.Label34 = New Label With {.Name = "Label34", .Text = "Label34"}
        Me.Label32 = New Label With {.Name = "Label32", .Text = "Label32"}
        Me.Label29 = New Label With {.Name = "Label29", .Text = "Label29"}
        Me.Label30 = New Label With {.Name = "Label30", .Text = "Label30"}
        Me.Dtpickreditor1 = New dtpikerediter.dtpickreditor With {.Name = "Dtpickreditor1"}
        Me.Label31 = New Label With {.Name = "Label31", .Text = "Label31"}
        Me.TextBox6 = New TextBox With {.Name = "TextBox6"}
        Me.Label38 = New Label With {.Name = "Label38", .Text = "Label38"}
        Me.Label42 = New Label With {.Name = "Label42", .Text = "Label42"}
        Me.ComboBox2 = New ComboBox With {.Name = "ComboBox2"}
        Me.Label43 = New Label With {.Name = "Label43", .Text = "Label43"}
        Me.countrycmb = New ComboBox With {.Name = "countrycmb"}
        Me.emailtxt = New TextBox With {.Name = "emailtxt"}
        Me.ppnotxt = New TextBox With {.Name = "ppnotxt"}
        Me.contacttxt = New TextBox With {.Name = "contacttxt"}
        Me.fname = New TextBox With {.Name = "fname"}
        Me.cmbdeptno = New ComboBox With {.Name = "cmbdeptno"}
        Me.remarkstxt = New TextBox With {.Name = "remarkstxt"}
        Me.NationalID = New TextBox With {.Name = "NationalID"}
        Me.lstname = New TextBox With {.Name = "lstname"}
        Me.tggrp11 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid With {.Name = "tggrp11"}
        Me.Button4 = New Button With {.Name = "Button4", .Text = "Button4"}
        Me.Label44 = New Label With {.Name = "Label44", .Text = "Label44"}
        Me.tripno = New TextBox With {.Name = "tripno"}
        flow.Controls.AddRange(New Control() {Me.Label33, Me.account, Me.Panel2, Me.Label2, Me.trtime,
            Me.Label45, Me.Panel7, Me.passcount, Me.Panel6, Me.Button5, Me.DateTimePicker1, Me.Button8,
            Me.GroupBox6, Me.Button6, Me.GroupBox7, Me.passbtn, Me.bookno, Me.Label27, Me.Label28, Me.Print,
            Me.dateinvdtp, Me.adrsPnl, Me.Label41, Me.Label40, Me.Label39, Me.Label37, Me.tggrp, Me.Button7,
            Me.Label36, Me.Label35, Me.Label34, Me.Label32, Me.Label29, Me.Label30, Me.Dtpickreditor1,
            Me.Label31, Me.TextBox6, Me.Label38, Me.Label42, Me.ComboBox2, Me.Label43, Me.countrycmb,
            Me.emailtxt, Me.ppnotxt, Me.contacttxt, Me.fname, Me.cmbdeptno, Me.remarkstxt, Me.NationalID,
            Me.lstname, Me.tggrp11, Me.Button4, Me.Label44, Me.tripno})
        Me.Controls.Add(flow)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "NATIONALIDINFO"
        Me.Text = "NATIONALIDINFO"
    End Sub
End Class
