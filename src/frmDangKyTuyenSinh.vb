' Designer-side partial part of frmDangKyTuyenSinh: it releases the form's component container
' when the form is disposed and declares several labels, two combo boxes and a check box as
' event-capable fields.
Imports ESS.BLL
Imports ESS.BLL.BLL
Imports ESS.Entity
Imports ESS.Entity.Entity
Imports ESS.Library.Library
Imports ESS.Library.Library.Message
Imports ESS.Catalogue.Catalogue
Imports ESS.BLL.Class_common_BLL

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmDangKyTuyenSinh
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Components are released only on an explicit dispose with a non-null container; on
            ' the finalizer path (disposing False) managed objects are left alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Placed in Finally so the base form's cleanup still runs even if disposing the
            ' components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label49 As System.Windows.Forms.Label
    ''' <summary>
    ''' WithEvents lets handler methods attach to this combo box's events through Handles clauses.
    ''' </summary>
    Friend WithEvents cmbID_huyen_ns As System.Windows.Forms.ComboBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents cmbGiao_vien As System.Windows.Forms.ComboBox
    Friend WithEvents ckbCo_so As System.Windows.Forms.CheckBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label

    'AutoComplete

End Class
