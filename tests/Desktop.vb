Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection

''' <summary>What the tests use to drive the program's forms in this process, and to run
''' SmartLeech.exe and the web services stand-in as child processes under the same display.</summary>
Module Desktop
    Private ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", ".."))

    ''' <summary>Lets the forms handle their messages until the condition holds, for 20 seconds at most.</summary>
    Function WaitFor(condition As Func(Of Boolean)) As Boolean
        Dim deadline = Date.Now.AddSeconds(20)
        Do Until condition() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return condition()
    End Function

    ''' <summary>Raises a control's event through its On... method, as the mouse does.</summary>
    Sub Raise(control As Control, method As String, e As EventArgs)
        GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ''' <summary>Clicks Generate links on the main window and lets the forms work until the condition
    ''' holds. The program's message loop runs the worker's completion on the UI thread, as this does.</summary>
    Function GenerateUntil(condition As Func(Of Boolean)) As Boolean
        Dim testContext = Threading.SynchronizationContext.Current
        Threading.SynchronizationContext.SetSynchronizationContext(New WindowsFormsSynchronizationContext())
        Raise(Smart_Leech.My.Forms.mainfrm.BtnGen, "OnClick", EventArgs.Empty)
        GenerateUntil = WaitFor(condition)
        Threading.SynchronizationContext.SetSynchronizationContext(testContext)
    End Function

    ''' <summary>Does the action, closing the message box that it shows, and returns that box's caption.</summary>
    Function CaptionOfBox(action As Action) As String
        Dim caption As String = Nothing
        Dim timer As New Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().LastOrDefault()
                                   If box IsNot Nothing AndAlso box.Modal Then
                                       timer.Stop()
                                       caption = box.Text
                                       box.Close()
                                   End If
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return caption
    End Function

    Function FreePort() As Integer
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>Starts the web services stand-in with the given status on this port of 127.0.0.1.</summary>
    Function StartWebServices(status As String, port As Integer) As Process
        Dim server = Process.Start(New ProcessStartInfo("dotnet", String.Join(" ", IO.Path.Combine(Root, "stubs", "WebServices", "bin", "Debug", "net10.0", "WebServices.dll"), port, status)) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        server.StandardOutput.ReadLine()
        Return server
    End Function

    ''' <summary>Runs SmartLeech.exe as a user does, through the proxy on the given port.</summary>
    Function StartProgram(proxyPort As Integer) As Process
        Dim start As New ProcessStartInfo("mono", IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SmartLeech.exe")) With {.UseShellExecute = False}
        start.EnvironmentVariables("http_proxy") = "http://127.0.0.1:" & proxyPort
        Return Process.Start(start)
    End Function

    ''' <summary>Runs xdotool on the window with exactly this title until it is found (20 seconds at
    ''' most), and returns what it printed, or Nothing when no such window came.</summary>
    Function OnWindow(title As String, commands As String, Optional seconds As Integer = 20) As String
        Dim deadline = Date.Now.AddSeconds(seconds)
        Do
            Dim xdotool = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^" & title & "$"" " & commands) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = xdotool.StandardOutput.ReadToEnd()
            xdotool.WaitForExit()
            If xdotool.ExitCode = 0 Then Return output
            Threading.Thread.Sleep(200)
        Loop Until Date.Now > deadline
        Return Nothing
    End Function
End Module
