Namespace My
    Partial Friend Class MyApplication
        ' Printing writes its pages into the folder of the setting PrintFolder.
        Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
            DevExpress.XtraReports.UI.XtraReport.PrintFolder = My.Settings.PrintFolder
        End Sub
    End Class
End Namespace
