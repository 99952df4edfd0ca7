Public Class LicenceTests
    Private Shared ReadOnly Licensee() As String = {"Jane Doe", "Acme Labs", "1 Main St", "Anytown ST", "00000"}
    Private Shared ReadOnly WellFormed() As String = {"skipped", "skipped"}.Concat(Licensee).Concat({"serial"}).ToArray()

    ' Runs xdotool with the arguments and returns what it printed, or nothing after 30 seconds.
    Private Shared Function Xdotool(ByVal arguments As String) As String
        Dim tool As Process = Process.Start(New ProcessStartInfo("xdotool", arguments) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim output As Threading.Tasks.Task(Of String) = tool.StandardOutput.ReadToEndAsync()
        If Not tool.WaitForExit(30000) Then tool.Kill()
        Return output.Result
    End Function

    ' Starts the built program in a new folder holding these lines as fourier.dat (Nothing: no
    ' file), waits for the box with this title and returns the names of the display's windows.
    Private Shared Function WindowsBesideBox(ByVal lines() As String, ByVal title As String, Optional ByVal library As Boolean = True) As String()
        Dim folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        For Each built As String In Directory.GetFiles(Path.GetDirectoryName(New Uri(GetType(Form2).Assembly.CodeBase).LocalPath))
            If library OrElse Path.GetFileName(built) <> "UCADlic.dll" Then File.Copy(built, Path.Combine(folder, Path.GetFileName(built)))
        Next
        If lines IsNot Nothing Then File.WriteAllLines(Path.Combine(folder, "fourier.dat"), lines)
        Dim program As Process = Process.Start(New ProcessStartInfo("mono", "FourierSimulations.exe") With {.WorkingDirectory = folder, .UseShellExecute = False})
        Try
            Assert.NotEqual("", Xdotool("search --sync --name ""^" & title & "$"""))
            Return Xdotool("search --name . getwindowname %@").Split(ControlChars.Lf)
        Finally
            program.Kill()
            program.WaitForExit()
            Directory.Delete(folder, True)
        End Try
    End Function

    <Fact>
    Public Sub WellFormedFileShowsLicenseeAndStandInRefuses()
        Dim windows() As String = WindowsBesideBox(WellFormed, "Bad license file.")
        Assert.Subset(New HashSet(Of String)(windows), New HashSet(Of String)(Licensee))
        Assert.DoesNotContain("skipped", windows)
    End Sub

    <Fact>
    Public Sub MissingOrShortFileAndMissingLibraryEndInFileNotFound()
        WindowsBesideBox(Nothing, "File not found.")
        Dim shortFile() As String = WindowsBesideBox(WellFormed.Take(WellFormed.Length - 1).ToArray(), "File not found.")
        Assert.DoesNotContain("Jane Doe", shortFile)
        ' Without the library the fields are read and shown, then case6 ends the program.
        Dim noLibrary() As String = WindowsBesideBox(WellFormed, "File not found.", False)
        Assert.Contains("Jane Doe", noLibrary)
    End Sub
End Class
