Namespace My
    Partial Friend Class MyApplication
        ''' <summary>
        ''' The application framework calls this at startup to choose the main form it shows.
        ''' </summary>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.LorneZo.frmMain
        End Sub
    End Class
End Namespace
