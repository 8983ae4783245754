Namespace Global.ESS.Library
    ''' <summary>
    ''' Progress of a long task: the master bar counts the items, the slave bar the steps of one item.
    ''' </summary>
    Public Class frmTrangThai1
        Public Property Master_Max As Integer
            Get
                Return pgbMaster.Maximum
            End Get
            Set(ByVal value As Integer)
                pgbMaster.Maximum = value
            End Set
        End Property

        Public Property Slave_Max As Integer
            Get
                Return pgbSlave.Maximum
            End Get
            Set(ByVal value As Integer)
                pgbSlave.Maximum = value
            End Set
        End Property
    End Class
End Namespace
