' Part of a DevExpress form class whose constructor builds its controls, and which holds shared
' state: a DanhMuc_BLL instance, a DataView, a flag, a GoiNhapHoc_New_BLL reference and four empty
' DataTables.
Imports ESS.BLL.BLL
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports ESS.BLL.BLL.KhungHoc_BLL
Imports ESS.DAL
Imports ESS.Entity
Imports ESS.DAL.ADO
Imports System.Data
Imports DrariRex.ClsExcel

Partial Public Class frmGoiNhapHoc_New
    Inherits DevExpress.XtraEditors.XtraForm

    Dim cls As New DanhMuc_BLL
    Dim dv As New DataView
    Dim loader As Boolean = False
    ''' <summary>
    ''' Not created here, so it is Nothing until something assigns it.
    ''' </summary>
    Dim obj As GoiNhapHoc_New_BLL
    Dim dtOutPut As DataTable = New DataTable
    Dim dtOutPut_new As DataTable = New DataTable
    Dim dt_1 As DataTable = New DataTable
    Dim dt_2 As DataTable = New DataTable

    ''' <summary>
    ''' InitializeComponent must run first, before any code touches the form's controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
