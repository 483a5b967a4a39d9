' Takes one or more download links typed one per line and sends them to a link-generation service
' on a background worker. It pulls every http link out of the reply, shortens each one through a
' URL-shortening API, and shows the short links in an output form. When the form is shown, it
' first asks a remote status endpoint whether it may run: "2" opens a small web window, "0" ends
' the application, and any failure also ends it. The click handler clears tinylinks and then
' starts the worker, the worker fills the list, and the completion handler reads it, so those
' steps must keep that order.
Imports System.Net
Imports System.Text
Imports System.IO
Imports System.Text.RegularExpressions
Public Class mainfrm
    ''' <summary>
    ''' Short links added by the worker, one for each distinct extracted link, in match order; only
    ''' the completion handler reads them.
    ''' </summary>
    Private tinylinks As New List(Of String)()
    Private Sub BtnGen_Click(sender As Object, e As EventArgs) Handles BtnGen.Click
        ' Only a fully empty box is refused; text made only of spaces passes and goes to the
        ' service.
        If TxtURL.Text = "" Then
            MessageBox.Show("Enter the URL from where you need to download a file or several links each on a new line", "URL's Empty!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            TxtURL.Focus()
        Else
            ' Hiding the button stops a second RunWorkerAsync call while the worker is busy, which
            ' would throw.
            ProgBar.Visible = True
            BtnGen.Visible = False
            tinylinks.Clear()
            Bgw.RunWorkerAsync()
        End If
    End Sub

    Private Sub PictureBox1_Click(sender As Object, e As EventArgs) Handles PictureBox1.Click
        frmSite.Show()
        frmSite.Focus()
    End Sub

    Private Sub PictureBox2_Click(sender As Object, e As EventArgs) Handles PictureBox2.Click
        frmAbout.Show()
        frmAbout.Focus()
    End Sub
    Private Sub mainfrm_Shown(sender As Object, e As EventArgs) Handles Me.Shown

        Try

            Dim AgentURL As String = "http://syrito.example/info/smart-leech/st.php"
            Dim Req As WebRequest
            Req = Net.WebRequest.Create(AgentURL)
            Dim resp As HttpWebResponse = TryCast(Req.GetResponse, HttpWebResponse)
            Dim sr As String
            sr = New IO.StreamReader(resp.GetResponseStream, System.Text.Encoding.UTF8).ReadToEnd
            resp.Close()
            ' The reply is trimmed so a trailing newline still matches; any value other than "2"
            ' or "0" lets the form run normally.
            Dim stt As String = Trim(sr)
            If stt = "2" Then
                Dim frmad As New frmNew
                frmad.web.Navigate("http://syrito.example/info/smart-leech/index.html")
                ' The offset is taken from the working area's width and height, so the window's
                ' top-left corner sits 350 pixels from the right and 300 from the bottom.
                frmad.Location = New Point(My.Computer.Screen.WorkingArea.Width - 350, My.Computer.Screen.WorkingArea.Height - 300)
                frmad.Show()
            End If
            If stt = "0" Then
                Dim d As DialogResult = MessageBox.Show("Smart Leech Not Available Now,We are so sorry about that" & vbNewLine & "For More Information Press OK", "Not Available", MessageBoxButtons.OKCancel, MessageBoxIcon.Information)
                ' Cancel goes straight to exit.
                If d = DialogResult.OK Then
                    Process.Start("http://syrito.example/smart-leech.html")
                End If
                End
            End If
        Catch ex As Exception
            ' Any failure of the status check ends the application after the message, whichever
            ' button is pressed.
            MessageBox.Show(ex.Message, "Error!", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Error, MessageBoxDefaultButton.Button3)
            End
        End Try
    End Sub
    Private Sub Bgw_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles Bgw.DoWork
        ' This lets the worker thread read and rewrite TxtURL directly.
        Control.CheckForIllegalCrossThreadCalls = False

        Dim list As New List(Of String)()
        For Each line As String In TxtURL.Lines
            ' Empty lines are skipped and trimmed duplicates are kept once; lines "a ", "a", ""
            ' give just "a". A line of only spaces passes the test and adds one empty entry.
            If line <> "" AndAlso Not list.Contains(line.Trim()) Then
                list.Add(line.Trim())
            End If
        Next
        ' Writing the cleaned list back means the Text sent below is the deduplicated version.
        TxtURL.Lines = list.ToArray()

        ' The whole box goes out as one escaped my_url value, so several links reach the service joined
        ' by line breaks and a link's own ? and & stay inside it.
        Dim AgentURL As String = "https://transload.me/download2.php?my_url=" & Uri.EscapeDataString(TxtURL.Text.Trim()) & "&session=101&prev=false"
        Dim req As WebRequest
        req = Net.WebRequest.Create(AgentURL)
        Dim resp As HttpWebResponse = TryCast(req.GetResponse, HttpWebResponse)
        Dim sr As String
        sr = New IO.StreamReader(resp.GetResponseStream, System.Text.Encoding.UTF8).ReadToEnd
        resp.Close()
        Dim urls As New List(Of String)
        Dim _html = sr.Trim()
        Dim _regStr As String = "http://([\w+?\.\w+])+([a-zA-Z0-9\~\!\@\#\$\%\^\&amp;\*\(\)_\-\=\+\\\/\?\.\:\;\,]*)?"

        Dim _regEx As Regex = New Regex(_regStr,
            RegexOptions.IgnoreCase)
        Dim _MC As MatchCollection = _regEx.Matches(_html)
        For Each _M As Match In _MC
            ' Repeats are dropped in first-seen order, so each distinct link is shortened once.
            If Not urls.Contains(_M.Value) Then urls.Add(_M.Value)
        Next

        For Each url As String In urls
            ' Each link is escaped whole so its own query string stays inside the url parameter.
            Dim strreq As String = "http://tinyurl.com/api-create.php?url=" & Uri.EscapeDataString(url.Trim)
            ' Create a request object   
            Dim request As WebRequest = WebRequest.Create(strreq)

            ' Process the request        
            Dim response As WebResponse = request.GetResponse()

            Dim reader As StreamReader = New StreamReader(response.GetResponseStream())

            ' The whole reply body is taken as the short link, with no trimming or checking.
            Dim str As String = reader.ReadToEnd()
            response.Close()
            tinylinks.Add(str)
        Next
    End Sub
    Private Sub Bgw_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles Bgw.RunWorkerCompleted
        ProgBar.Visible = False
        BtnGen.Visible = True
        ' A worker exception arrives here as e.Error; the button is already restored so the user
        ' can retry, and any partial tinylinks are not shown.
        If e.Error IsNot Nothing Then
            MessageBox.Show(e.Error.Message, "Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' The output text is rebuilt from scratch on each run: a header, one short link per line,
        ' then a footer.
        frmOut.RichTextBox1.Text = "Direct download links for URL's " + vbNewLine + "Use short link in download manager." + vbNewLine + "Share URL with your friends." + vbNewLine + "--------------------------------------------------------------------------"
        For Each url As String In tinylinks
            frmOut.RichTextBox1.Text = frmOut.RichTextBox1.Text + vbNewLine + url
        Next
        frmOut.RichTextBox1.Text = frmOut.RichTextBox1.Text + vbNewLine + "--------------------------------------------------------------------------" + vbNewLine + "Smart Leech - Northwind Apps" + vbNewLine + "http://syrito.example/"

        frmOut.Show()
    End Sub
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("https://facebook.com/syrito")
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        Process.Start("https://twitter.com/syrito")
    End Sub

    Private Sub LinkLabel3_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        Process.Start("https://google.com/+syrito")
    End Sub

End Class
