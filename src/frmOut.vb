' Form showing rich text whose clicked links open outside the application.
Imports ComponentFactory.Krypton.Toolkit

Public Class frmOut
    Public Sub New()
        InitializeComponent()
    End Sub


    Private Sub RichTextBox1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        ' The shell opens the link text with its registered default handler.
        System.Diagnostics.Process.Start(e.LinkText)
    End Sub
End Class
