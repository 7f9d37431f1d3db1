Imports AppForms = LorneZo.My.MyProject

''' <summary>
''' A fresh copy of the sample terminal (stubs/host) for one test, named by AMADEUS_HOST_DIR, and a
''' new main window over it, as the program's start creates it.
''' </summary>
Public Class TestHost
    Implements IDisposable

    Public ReadOnly Dir As String
    Private main As LorneZo.frmMain

    Public Sub New()
        Dir = Path.Combine(Path.GetTempPath(), "lornezo-test-" & Guid.NewGuid().ToString("N"))
        CopyDir(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "host"), Dir)
        Environment.SetEnvironmentVariable("AMADEUS_HOST_DIR", Dir)
        Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(Dir, "appdata"))
    End Sub

    Private Shared Sub CopyDir(src As String, dst As String)
        Directory.CreateDirectory(dst)
        For Each f In Directory.GetFiles(src)
            File.Copy(f, Path.Combine(dst, Path.GetFileName(f)))
        Next
        For Each d In Directory.GetDirectories(src)
            CopyDir(d, Path.Combine(dst, Path.GetFileName(d)))
        Next
    End Sub

    ''' <summary>The main window, started afresh (the default instance the child forms write to).</summary>
    Public Function StartMain() As LorneZo.frmMain
        AppForms.Forms.frmMain = Nothing
        main = AppForms.Forms.frmMain
        main.Show()
        Return main
    End Function

    Public Function Transcript() As String
        Dim p = Path.Combine(Dir, "transcript.txt")
        Return If(File.Exists(p), File.ReadAllText(p), "")
    End Function

    ''' <summary>The transcript's lines: entries ("&gt; "), typed text ("~ ") and keys ("[KEY]").</summary>
    Public Function TranscriptLines() As String()
        Return Transcript().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
    End Function

    ''' <summary>Clicks a main-window button with the driver answering, and fails on any driver fault.</summary>
    Public Shared Sub Run(btn As Button, drv As ModalDriver)
        Using drv
            btn.PerformClick()
            drv.AssertClean()
        End Using
    End Sub

    Public Function Pnr() As String
        Return File.ReadAllText(Path.Combine(Dir, "pnr.txt"))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If main IsNot Nothing Then AppForms.Forms.frmMain = Nothing
        Directory.Delete(Dir, True)
    End Sub
End Class
