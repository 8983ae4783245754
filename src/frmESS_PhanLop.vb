' Designer-managed part of a Windows Form that builds its DevExpress buttons, checkbox and grid
' columns in InitializeComponent, called from the constructor, and releases them through the
' components container on disposal. The WithEvents fields let event handlers in the class's other
' parts attach to these controls. Three plain fields hold shared form state: a Boolean flag, two
' DataViews and a filter string.
Option Strict On
Imports ESS.DAL
Imports ESS.BLL
Imports ESS.Entity
Imports ESS.Library
Imports System.Data.SqlClient
Imports ESS.Machine
Imports ESS.Catalogue
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmESS_PhanLop
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run first, because every WithEvents control field stays Nothing
    ''' until it assigns them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone; components can also be Nothing if the form created no container-owned components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form is disposed on both paths, whether or not the components container
        ' existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declaring controls WithEvents lets Handles clauses bind to them, and assigning a new control
    ''' to a field moves those handlers to it.
    ''' </summary>
    Friend WithEvents cmdDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImgMain As DevExpress.Utils.ImageCollection
    Friend WithEvents cmdAdd_lop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdProcess As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdRemove1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cmdAdd1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnRemove As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAdd As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents check_nv2 As System.Windows.Forms.CheckBox
    Friend WithEvents btnTongHop As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGridViewCheckBoxColumn2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nghe_tuyen_sinh As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Nghe_tuyen_sinh2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn

    Dim Loader As Boolean = False
    ''' <summary>
    ''' Both views start as Nothing and must be assigned before any member is read.
    ''' </summary>
    Dim dv, dvDSLop As DataView
    ''' <summary>
    ''' The condition "1=1" holds for every row, so this starting value selects all rows until it is
    ''' replaced.
    ''' </summary>
    Dim strFill As String = "1=1"

End Class
