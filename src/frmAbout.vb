''' <summary>
''' Acts as an about dialog: the OK button closes it, the link labels open web pages through the
''' shell, and the left mouse button on the header group drags the window. The drag releases mouse
''' capture, then sends the form a caption-click message, so Windows runs its own move loop.
''' </summary>
Public Class frmAbout

#Region "Imports & Declarations"
    Public Declare Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer
    Public Declare Function ReleaseCapture Lib "user32.dll" () As Boolean
#End Region

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://contoso.example")
    End Sub

    Private Sub KryptonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://contoso.example/contact.html")
    End Sub

    Private Sub KryptonLinkLabel5_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel5.LinkClicked
        System.Diagnostics.Process.Start("http://contoso.example/support.html")
    End Sub

    Private Sub KryptonHeaderGroup1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles KryptonHeaderGroup1.MouseDown
        If e.Button = MouseButtons.Left Then
            ' Capture is released first so that Windows, not the header control, owns the mouse
            ' while it moves the form.
            ReleaseCapture() : SendMessage(Me.Handle, &HA1, 2, 0)
        End If
    End Sub
End Class
