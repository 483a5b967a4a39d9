Imports ComponentFactory.Krypton.Toolkit

Public Class frmSite
    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub frmSite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fetched on each load, so showing the list needs network access.
        WebBrowser1.Navigate("http://www.vendor.example/info/downloader/leech-sites.html")

    End Sub
End Class
