Imports System.Net

''' <summary>One test a job. The start, whose status check may end the program, runs SmartLeech.exe
''' itself; the other jobs go through the program's own forms and events in this process, with the
''' stand-in that the test command starts.</summary>
Public Class JobTests
    <Fact>
    Public Sub StartWithPlainStatusKeepsTheMainWindowOpen()
        Dim port = FreePort()
        Using server = StartWebServices("1", port), program = StartProgram(port)
            Dim shown = OnWindow("Smart Leech", "")
            ' The pause gives the status check time to open a box or end the program before the
            ' one-second search and the HasExited check below.
            Threading.Thread.Sleep(3000)
            ' OnWindow anchors this title as an xdotool regular expression, so one search covers
            ' all three boxes, and the one-second limit keeps the expected miss short.
            Dim box = OnWindow("(Error!|Not Available|New)", "", 1)
            Dim running = Not program.HasExited
            ' Both processes are killed before the asserts, so a failing assert still leaves
            ' neither running.
            If running Then program.Kill()
            server.Kill()
            Assert.NotNull(shown)
            Assert.Null(box)
            Assert.True(running)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithStatus2OpensTheNewsWindowAtTheBottomRight()
        Dim port = FreePort()
        Using server = StartWebServices("2", port), program = StartProgram(port)
            Dim geometry = OnWindow("New", "getwindowgeometry")
            program.Kill()
            server.Kill()
            Dim area = Screen.PrimaryScreen.WorkingArea
            ' The news window's top-left must sit 350 and 300 pixels in from the working area's
            ' right and bottom edges, so a 1920 by 1040 working area must give "Position:
            ' 1570,740".
            Assert.Contains("Position: " & (area.Width - 350) & "," & (area.Height - 300), geometry)
        End Using
    End Sub

    <Fact>
    Public Sub StartWithStatus0ShowsNotAvailableAndEnds()
        Dim port = FreePort()
        Using server = StartWebServices("0", port), program = StartProgram(port)
            AnswerAndAssertTheEnd("Not Available", program)
            server.Kill()
        End Using
    End Sub

    <Fact>
    Public Sub StartWithoutTheServiceShowsTheErrorAndEnds()
        ' No server is started, so nothing answers on the proxy port and the status check must end
        ' in the Error! box.
        Using program = StartProgram(FreePort())
            AnswerAndAssertTheEnd("Error!", program)
        End Using
    End Sub

    ''' <summary>Presses Escape on the box with this title, and asserts that the program then ends.</summary>
    Private Shared Sub AnswerAndAssertTheEnd(title As String, program As Process)
        Dim answered = OnWindow(title, "windowfocus key Escape")
        Dim ended = program.WaitForExit(20000)
        ' A program still running after 20 seconds is killed so that the test ends, and the assert
        ' below then fails.
        If Not ended Then program.Kill()
        Assert.NotNull(answered)
        Assert.True(ended)
    End Sub

    <Fact>
    Public Sub GenerateListsOneShortLinkPerLinkInOrder()
        Dim main = Smart_Leech.My.Forms.mainfrm
        ' The input holds an empty line and a padded repeat of the first link; the next assert
        ' expects the box to keep only the three distinct links, trimmed and in their first order.
        main.TxtURL.Text = "http://one.example/a/first.zip" & vbCrLf & vbCrLf & "http://two.example/second.rar" & vbCrLf &
            "  http://one.example/a/first.zip  " & vbCrLf & "http://three.example/get.php?id=3&name=third.7z"
        Assert.True(GenerateUntil(Function() Smart_Leech.My.Forms.frmOut.Visible))

        Assert.Equal({"http://one.example/a/first.zip", "http://two.example/second.rar", "http://three.example/get.php?id=3&name=third.7z"}, main.TxtURL.Lines)
        Dim lines = Smart_Leech.My.Forms.frmOut.RichTextBox1.Lines
        Assert.Equal("Direct download links for URL's ", lines(0))
        Assert.Equal(New String("-"c, 74), lines(3))
        Assert.Equal(New String("-"c, 74), lines(7))
        Assert.Equal("Smart Leech - Northwind Apps", lines(8))
        ' Each short link leads, through the shortener and the leech service, to its own link's file.
        Assert.Equal("File first.zip, leeched from http://one.example/a/first.zip", Fetch(lines(4)))
        Assert.Equal("File second.rar, leeched from http://two.example/second.rar", Fetch(lines(5)))
        Assert.Equal("File get.php, leeched from http://three.example/get.php?id=3&name=third.7z", Fetch(lines(6)))
    End Sub

    <Fact>
    Public Sub GenerateWhenTheServiceFailsShowsTheErrorAndNoList()
        Dim main = Smart_Leech.My.Forms.mainfrm
        main.TxtURL.Text = "http://one.example/a/first.zip"
        ' Closing the output window first makes the final Visible check show what this run did,
        ' not what an earlier test left open.
        Smart_Leech.My.Forms.frmOut.Close()
        Dim proxy = WebRequest.DefaultWebProxy
        ' Nothing listens on a freshly freed port, so every request through this proxy fails.
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & FreePort())
        Try
            ' Waiting for the worker to stop, rather than for a window, lets CaptionOfBox catch
            ' and close the error box that the failure opens.
            Assert.Equal("Error!", CaptionOfBox(Sub() GenerateUntil(Function() Not main.Bgw.IsBusy)))
        Finally
            WebRequest.DefaultWebProxy = proxy
        End Try
        Assert.False(Smart_Leech.My.Forms.frmOut.Visible)
    End Sub

    Private Shared Function Fetch(shortLink As String) As String
        Assert.Matches("^http://tinyurl\.com/\w+$", shortLink)
        Using client As New WebClient()
            Return client.DownloadString(shortLink).Trim()
        End Using
    End Function

    <Fact>
    Public Sub GenerateWithAnEmptyBoxWarnsAndSendsNothing()
        Dim main = Smart_Leech.My.Forms.mainfrm
        main.TxtURL.Text = ""
        Assert.Equal("URL's Empty!", CaptionOfBox(Sub() Raise(main.BtnGen, "OnClick", EventArgs.Empty)))
        ' The worker never starting shows that nothing was sent for an empty box.
        Assert.False(main.Bgw.IsBusy)
    End Sub

    <Fact>
    Public Sub SupportServicesOpensTheSitesWindow()
        Dim main = Smart_Leech.My.Forms.mainfrm
        Raise(main.PictureBox1, "OnClick", EventArgs.Empty)
        Assert.True(Smart_Leech.My.Forms.frmSite.Visible)
        Smart_Leech.My.Forms.frmSite.Close()
    End Sub

    <Fact>
    Public Sub AboutOpensDragsAndClosesWithOK()
        Dim main = Smart_Leech.My.Forms.mainfrm
        Raise(main.PictureBox2, "OnClick", EventArgs.Empty)
        Dim about = Smart_Leech.My.Forms.frmAbout
        Assert.True(about.Visible)
        ' A press on the header hands the window to the host's move loop through user32.
        Raise(about.KryptonHeaderGroup1, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(about.BtnOK, "OnClick", EventArgs.Empty)
        ' A form shown without ShowDialog is disposed when it closes, so IsDisposed shows that OK
        ' closed the window.
        Assert.True(about.IsDisposed)
    End Sub
End Class
