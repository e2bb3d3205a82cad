Imports System.Diagnostics
Imports System.Threading

Public Class StartTests

    Private Shared Function Run(ByVal FileName As String, ByVal Arguments As String) As Process
        ' Both outputs are redirected so that they can be read; standard output carries Xvfb's
        ' display number and xwininfo's window tree.
        Dim Info As New ProcessStartInfo(FileName, Arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Return Process.Start(Info)
    End Function

    ''' <summary>
    ''' The built program, started as the README starts it on a fresh database, passes the splash
    ''' and reaches the free-trial registration window with its Continue button.
    ''' </summary>
    <Fact>
    Public Sub FirstStartReachesTheFreeTrialRegistration()
        Dim Folder As String = FreshStart()
        ' The program and its libraries are copied into the fresh database's folder, which is also
        ' the working directory it starts in.
        For Each Item In {"EzWagez.exe", "EzWagez.exe.config", "System.Management.dll", "Mono.Data.Sqlite.dll", "System.Resources.Extensions.dll", _
                          "System.Memory.dll", "System.Buffers.dll", "System.Runtime.CompilerServices.Unsafe.dll", "System.Numerics.Vectors.dll"}
            File.Copy(Path.Combine(ProgramFolder, Item), Path.Combine(Folder, Item))
        Next
        ' With -displayfd 1, Xvfb picks a free display and writes its number to standard output.
        Dim Display As Process = Run("Xvfb", "-displayfd 1 -screen 0 1024x768x24")
        Dim Program As Process = Nothing
        Try
            Dim DisplayName As String = ":" & Display.StandardOutput.ReadLine().Trim()
            Dim Info As New ProcessStartInfo("mono", "EzWagez.exe") With {.UseShellExecute = False, .WorkingDirectory = Folder}
            Info.EnvironmentVariables("DISPLAY") = DisplayName
            ' MONO_IOMAP=all lets Mono match file paths regardless of letter case and backslashes.
            Info.EnvironmentVariables("MONO_IOMAP") = "all"
            Info.EnvironmentVariables("LANG") = "en_US.UTF-8"
            Program = Process.Start(Info)
            Dim Windows As String = ""
            ' The loop polls up to 120 times at 500 ms, about a minute in all.
            For Tries As Integer = 1 To 120
                Thread.Sleep(500)
                ' xwininfo lists every window under the root, with each window name in quotes.
                Dim Tree As Process = Run("xwininfo", "-display " & DisplayName & " -root -tree")
                Windows = Tree.StandardOutput.ReadToEnd()
                Tree.WaitForExit()
                ' The loop stops early once a Continue button appears or the program has ended.
                If Windows.Contains("""Continue""") OrElse Program.HasExited Then Exit For
            Next
            Assert.False(Program.HasExited, "the program ended before the registration window")
            Assert.Contains("""EzWagez Free Trial """, Windows)
            Assert.Contains("""Continue""", Windows)
        Finally
            ' Both processes are ended whatever the outcome, so neither outlives the test.
            If Program IsNot Nothing AndAlso Not Program.HasExited Then Program.Kill()
            Display.Kill()
        End Try
    End Sub
End Class
