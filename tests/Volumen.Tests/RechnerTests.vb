Imports System.IO

Public Class RechnerTests
    Inherits FormsTest

    <Theory>
    <InlineData("Volumen13")>
    <InlineData("Volumen23")>
    <InlineData("Volumen26")>
    Public Sub Rechner_starts_calc_from_path_and_page_stays_open(page As String)
        ' A temporary folder with a fake calc.exe shell script goes first on PATH, so clicking
        ' Rechner runs the script, which creates a file named ran.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim calc = Path.Combine(folder, "calc.exe")
        File.WriteAllText(calc, "#!/bin/sh" & vbLf & "touch """ & folder & "/ran""" & vbLf)
        ' chmod makes the script executable, which needs a Unix-like system with sh and touch.
        Process.Start("chmod", "+x " & calc).WaitForExit()
        Dim path0 = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", folder & ":" & path0)
        Try
            Dim p = Ui.Page(page)
            p.Show()
            Click(Part(p, "Rechner"))
            Dim ran = Path.Combine(folder, "ran")
            ' The process starts asynchronously, so this polls for up to 5 seconds (50 times 100
            ' ms).
            For i = 1 To 50
                If File.Exists(ran) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.True(File.Exists(ran))
            Assert.True(p.Visible)
        Finally
            ' PATH is restored and the folder is deleted even when an assertion fails.
            Environment.SetEnvironmentVariable("PATH", path0)
            Directory.Delete(folder, True)
        End Try
    End Sub
End Class
