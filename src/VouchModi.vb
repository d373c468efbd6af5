Imports System.Data.SqlClient
Imports System.data.oledb
Imports System.IO.Path
Partial Public Class VouchModi
    Inherits System.Windows.Forms.Form

    Dim ADD1 As Integer
    Dim Tgtable As New DataTable
    Dim objc, objd As Object

    Dim i As Integer
    Dim AccNoCol As Integer
    Dim AccNameCol As Integer
    Dim RefCol As Integer
    Dim DesCol As Integer
    Dim TypeCol As Integer
    Dim AmountCol As Integer
    Dim LinkRefCol As Integer
    Dim dsCur As New DataSet
    Dim ds As New DataSet
    Dim INTERBRANCHVAR As String = ""

#Region " Windows Form Designer generated code " 

    Public Sub New()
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
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblDiff As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents comments As System.Windows.Forms.TextBox
    Friend WithEvents lblComments As System.Windows.Forms.Label

#End Region


End Class
