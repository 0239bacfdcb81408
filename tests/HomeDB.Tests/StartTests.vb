''' <summary>
''' The built program started as a person starts it, on an empty home folder, and answered with
''' the keyboard and the mouse (xdotool) on a display of its own.
''' </summary>
Public Class StartTests
    Implements IDisposable

    Private ReadOnly Display As String = ":" & (200 + Process.GetCurrentProcess().Id Mod 700)
    Private ReadOnly Screen As Process

    Public Sub New()
        Screen = Run("Xvfb", Display & " -screen 0 1280x1024x24")
        Threading.Thread.Sleep(1000)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Screen.Kill()
    End Sub

    Private Function Run(ByVal file As String, ByVal args As String, Optional ByVal home As String = Nothing) As Process
        Dim psi As New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        psi.EnvironmentVariables("DISPLAY") = Display
        If home IsNot Nothing Then
            psi.EnvironmentVariables("HOME") = home
            psi.EnvironmentVariables("MONO_IOMAP") = "all"
        End If
        Return Process.Start(psi)
    End Function

    ''' <summary>Waits for a window with this title; gives its id, or "" after the time is up.</summary>
    Private Function FindWindow(ByVal title As String) As String
        Dim p As Process = Run("timeout", "30 xdotool search --sync --onlyvisible --name """ & title & """")
        Dim id As String = p.StandardOutput.ReadLine()
        p.WaitForExit()
        ' The window takes a moment after it maps before it answers the keyboard and mouse.
        Threading.Thread.Sleep(1500)
        Return If(id, "")
    End Function

    Private Sub Xdotool(ByVal args As String)
        Run("xdotool", args).WaitForExit()
    End Sub

    <Fact>
    Public Sub WelcomeBoxShowsUntilQuitAndExitEndsTheProgram()
        Dim home As String = IO.Path.Combine(IO.Path.GetTempPath(), "homedb-start-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(home)
        Dim exe As String = """" & IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "App.exe") & """"

        ' Continue goes on to the main window; its Exit button ends the program.
        Dim program As Process = Run("mono", exe, home)
        Assert.NotEqual("", FindWindow("^Form1$"))
        Assert.Equal("True", IO.File.ReadAllText(home & "/HomeDB/Configuration/Launch.txt"))
        Assert.True(IO.Directory.Exists(home & "/HomeDB/Databases"))
        Xdotool("key space")
        Dim main As String = FindWindow("^HomeDB - Database Designer$")
        Assert.NotEqual("", main)
        Dim geometry As Process = Run("xdotool", "getwindowgeometry --shell " & main)
        Dim size As Dictionary(Of String, Integer) = geometry.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split("="c)).ToDictionary(Function(kv) kv(0), Function(kv) CInt(kv(1)))
        Xdotool("mousemove --window " & main & " " & (size("WIDTH") - 40) & " " & (size("HEIGHT") - 18) & " click 1")
        Assert.True(program.WaitForExit(20000))

        ' Launch.txt still says True, so the welcome box shows again; Quit ends the program.
        program = Run("mono", exe, home)
        Assert.NotEqual("", FindWindow("^Form1$"))
        Xdotool("key Tab space")
        Assert.True(program.WaitForExit(20000))
        Assert.Equal(0, program.ExitCode)
    End Sub
End Class
