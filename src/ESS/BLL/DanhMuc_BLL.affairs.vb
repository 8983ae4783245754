Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class DanhMuc_BLL
        ''' <summary>A catalogue read with a given query (second name of DanhMuc_Load(sql), used by frmESS_NgoaiTruSua).</summary>
        Public Function LoadDanhMuc(ByVal sql As String) As DataTable
            Return UDB.SelectTable(sql)
        End Function
    End Class
End Namespace
