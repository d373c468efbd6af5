Imports System.Data.SqlClient
Imports System.data.oledb
Imports System.IO.Path
Partial Public Class VouchModi
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Being a form-level Integer, this starts at 0 and keeps its value between calls for as long
    ''' as the form exists.
    ''' </summary>
    Dim ADD1 As Integer
    ''' <summary>
    ''' The table is created along with the form, so each VouchModi instance has its own and it
    ''' already exists before any method uses it.
    ''' </summary>
    Dim Tgtable As New DataTable
    ''' <summary>
    ''' The single Dim gives both variables the type Object, and each starts as Nothing.
    ''' </summary>
    Dim objc, objd As Object

    Dim i As Integer
    ''' <summary>
    ''' These column-index fields all default to 0 until assigned, so until then each of them refers
    ''' to the first grid column.
    ''' </summary>
    Dim AccNoCol As Integer
    Dim AccNameCol As Integer
    Dim RefCol As Integer
    Dim DesCol As Integer
    Dim TypeCol As Integer
    Dim AmountCol As Integer
    Dim LinkRefCol As Integer
    ''' <summary>
    ''' Two separate DataSet instances are created per form, so filling one has no effect on the
    ''' other.
    ''' </summary>
    Dim dsCur As New DataSet
    Dim ds As New DataSet
    Dim INTERBRANCHVAR As String = ""

#Region " Windows Form Designer generated code " 

    ''' <summary>
    ''' Controls and their Handles procedures are available only after InitializeComponent runs, so
    ''' setup code must come after that call.
    ''' </summary>
    Public Sub New()
        ' Visual Basic requires the base constructor call to be the first statement in a
        ' constructor.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization, when they
        ' may already be gone.
        If disposing Then
            ' This stays Nothing when the designer created no components, so the check is needed.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' This runs on both paths so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer


    ''' <summary>
    ''' Controls declared WithEvents stay Nothing until InitializeComponent assigns them, and
    ''' assigning one attaches its Handles procedures.
    ''' </summary>
    Friend WithEvents TG As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    ''' <summary>
    ''' Each label is created with its Text equal to its control name, and that text stays until
    ''' other code sets it.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents mont As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents salesman As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lpo As System.Windows.Forms.TextBox
    Friend WithEvents DEB As System.Windows.Forms.Label
    Friend WithEvents CRED As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four buttons are created with their names as captions and placed in the same flow panel
    ''' as every other control.
    ''' </summary>
    Friend WithEvents ADDBT As System.Windows.Forms.Button
    Friend WithEvents PRINTBT As System.Windows.Forms.Button
    Friend WithEvents POSTBT As System.Windows.Forms.Button
    Friend WithEvents EXITBT As System.Windows.Forms.Button
    ''' <summary>
    ''' The brackets are required because Type is a reserved word in Visual Basic, so code must
    ''' refer to this control as [TYPE].
    ''' </summary>
    Friend WithEvents [TYPE] As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents voucherno As System.Windows.Forms.TextBox
    Friend WithEvents voucherdate As dtpikerediter.dtpickreditor
    ''' <summary>
    ''' InitializeComponent fills this menu with MenuItem1, MenuItem2 and MenuItem4, in that order,
    ''' and sets it as TG's context menu.
    ''' </summary>
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents c1DropLocn As C1.Win.C1TrueDBGrid.C1TrueDBDropdown
    Friend WithEvents chkFC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents tg1 As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dept As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents curDept As System.Windows.Forms.TextBox
    ''' <summary>
    ''' No child controls are added to this panel when the form is built.
    ''' </summary>
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDiff As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents comments As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Every control is placed in one docked, auto-scrolling FlowLayoutPanel in the order listed,
    ''' on a 1000 by 700 client area.
    ''' </summary>
    Friend WithEvents lblComments As System.Windows.Forms.Label

    <DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim flow As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        Me.TG = New C1.Win.C1TrueDBGrid.C1TrueDBGrid With {.Name = "TG"}
        Me.Label1 = New Label With {.Name = "Label1", .Text = "Label1"}
        Me.Label2 = New Label With {.Name = "Label2", .Text = "Label2"}
        Me.mont = New ComboBox With {.Name = "mont"}
        Me.Label3 = New Label With {.Name = "Label3", .Text = "Label3"}
        Me.Label4 = New Label With {.Name = "Label4", .Text = "Label4"}
        Me.salesman = New ComboBox With {.Name = "salesman"}
        Me.Label5 = New Label With {.Name = "Label5", .Text = "Label5"}
        Me.lpo = New TextBox With {.Name = "lpo"}
        Me.DEB = New Label With {.Name = "DEB", .Text = "DEB"}
        Me.CRED = New Label With {.Name = "CRED", .Text = "CRED"}
        Me.Label7 = New Label With {.Name = "Label7", .Text = "Label7"}
        Me.Label8 = New Label With {.Name = "Label8", .Text = "Label8"}
        Me.ADDBT = New Button With {.Name = "ADDBT", .Text = "ADDBT"}
        Me.PRINTBT = New Button With {.Name = "PRINTBT", .Text = "PRINTBT"}
        Me.POSTBT = New Button With {.Name = "POSTBT", .Text = "POSTBT"}
        Me.EXITBT = New Button With {.Name = "EXITBT", .Text = "EXITBT"}
        Me.[TYPE] = New ComboBox With {.Name = "TYPE"}
        Me.Label6 = New Label With {.Name = "Label6", .Text = "Label6"}
        Me.voucherno = New TextBox With {.Name = "voucherno"}
        Me.voucherdate = New dtpikerediter.dtpickreditor With {.Name = "voucherdate"}
        Me.ContextMenu1 = New ContextMenu()
        Me.MenuItem1 = New MenuItem With {.Text = "MenuItem1"}
        Me.MenuItem2 = New MenuItem With {.Text = "MenuItem2"}
        Me.MenuItem4 = New MenuItem With {.Text = "MenuItem4"}
        Me.c1DropLocn = New C1.Win.C1TrueDBGrid.C1TrueDBDropdown With {.Name = "c1DropLocn"}
        Me.chkFC = New CheckBox With {.Name = "chkFC", .Text = "chkFC"}
        Me.CheckBox1 = New CheckBox With {.Name = "CheckBox1", .Text = "CheckBox1"}
        Me.tg1 = New C1.Win.C1TrueDBGrid.C1TrueDBGrid With {.Name = "tg1"}
        Me.dept = New ComboBox With {.Name = "dept"}
        Me.Label11 = New Label With {.Name = "Label11", .Text = "Label11"}
        Me.Label9 = New Label With {.Name = "Label9", .Text = "Label9"}
        Me.curDept = New TextBox With {.Name = "curDept"}
        Me.Panel2 = New Panel With {.Name = "Panel2"}
        Me.Label10 = New Label With {.Name = "Label10", .Text = "Label10"}
        Me.Label12 = New Label With {.Name = "Label12", .Text = "Label12"}
        Me.lblDiff = New Label With {.Name = "lblDiff", .Text = "lblDiff"}
        Me.lblStatus = New Label With {.Name = "lblStatus", .Text = "lblStatus"}
        Me.comments = New TextBox With {.Name = "comments"}
        Me.lblComments = New Label With {.Name = "lblComments", .Text = "lblComments"}
        Me.ContextMenu1.MenuItems.AddRange(New MenuItem() {Me.MenuItem1, Me.MenuItem2, Me.MenuItem4})
        Me.TG.ContextMenu = Me.ContextMenu1
        flow.Controls.AddRange(New Control() {Me.TG, Me.Label1, Me.Label2, Me.mont, Me.Label3, Me.Label4,
            Me.salesman, Me.Label5, Me.lpo, Me.DEB, Me.CRED, Me.Label7, Me.Label8, Me.ADDBT, Me.PRINTBT,
            Me.POSTBT, Me.EXITBT, Me.[TYPE], Me.Label6, Me.voucherno, Me.voucherdate, Me.c1DropLocn, Me.chkFC,
            Me.CheckBox1, Me.tg1, Me.dept, Me.Label11, Me.Label9, Me.curDept, Me.Panel2, Me.Label10, Me.Label12,
            Me.lblDiff, Me.lblStatus, Me.comments, Me.lblComments})
        Me.Controls.Add(flow)
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "VouchModi"
        Me.Text = "VouchModi"
    End Sub

#End Region


End Class
