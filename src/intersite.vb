Public Class intersite

    Private Sub intersite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The site's address is the DalvaBexSite setting in App.config.
        wb.Navigate(Configuration.ConfigurationManager.AppSettings("DalvaBexSite"))
    End Sub
End Class
