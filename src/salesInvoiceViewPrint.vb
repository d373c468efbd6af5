' Declares a Windows Forms window's controls and its private working state, then builds and tears
' the window down. Each control is held WithEvents, so handlers declared with Handles on these
' fields attach automatically. Datasets, a SQL connection, strings and Boolean flags are fields so
' that every event handler in the class can share them. The constructor builds the controls, and
' Dispose releases the container that owns them.
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.text

Partial Public Class salesInvoiceViewPrint
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because each control field is WithEvents, assigning another control to it moves any
    ''' Handles-bound handlers to the new object.
    ''' </summary>
    Friend WithEvents chgDB As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TXTSLNO As System.Windows.Forms.TextBox
    Friend WithEvents txtModi As System.Windows.Forms.TextBox
    Friend WithEvents rdCashCredit As System.Windows.Forms.RadioButton
    Friend WithEvents rdCash As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents rdCredit As System.Windows.Forms.RadioButton
    Friend WithEvents sinvSearch As System.Windows.Forms.TextBox
    Friend WithEvents chkRemarks As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents C1BarCode1 As C1.Win.C1BarCode.C1BarCode
    Friend WithEvents printBt As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents salesmanL As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Dtpickreditor2 As dtpikerediter.dtpickreditor
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents applyBt As System.Windows.Forms.Button
    Friend WithEvents salesman As System.Windows.Forms.ComboBox
    Friend WithEvents quotNo As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents tggrp As C1.Win.C1TrueDBGrid.C1TrueDBGrid
    Friend WithEvents dept As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents exitBt As System.Windows.Forms.Button
    Friend WithEvents Dtpickreditor1 As dtpikerediter.dtpickreditor

    ''' <summary>
    ''' DS, dsCur and DS2 are created with the form and start non-null, while myDS and dataConn stay
    ''' Nothing until something assigns them.
    ''' </summary>
    Dim DS As New DataSet
    Private myDS As DataSet
    Private curRep As String
    Private curCaption As String
    Private currentFilter As String
    Private dataConn As SqlConnection
    Dim XXRX As String = ""
    Dim xxrCash As String
    Dim dsCur As New DataSet
    Dim XXXCX As Double = 0
    Dim TyreVar As Boolean = False
    Dim FENMERIXVar As Boolean = False
    Dim REPVIEWONLY As Boolean = False
    Dim DS2 As New DataSet

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Shared, so every instance of this form sees one value, and it outlives any single window.
    ''' </summary>
    Public Shared TortazaStyle As String = ""

    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because until then they are
    ''' all Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only an explicit Dispose call passes True, and managed components must not be touched
        ' from a finalizer.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
