Namespace My
    Partial Friend Class MyApplication
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Smart_Leech.mainfrm
        End Sub
    End Class
End Namespace
