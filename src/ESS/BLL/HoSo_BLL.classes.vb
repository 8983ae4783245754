Imports System.Data.SqlClient
Imports ESS.Machine

Namespace Global.ESS.BLL.BLL
    Partial Public Class HoSo_BLL
        ''' <summary>Deletes a student's record with its class places and handed-in documents.</summary>
        Public Sub Delete_HoSo(ByVal ID_sv As Integer)
            UDB.SelectTableSP("STU_HoSo_Delete", New SqlParameter("@ID_sv", ID_sv))
        End Sub
    End Class
End Namespace
