Imports PES2014CameraSettings

''' <summary>Tools > restore and backup, after an executable is opened, and the readme dialog.</summary>
Public Class ToolsTests

    ''' <summary>
    ''' Opens the exe through the Original entry and cancels the system.bin dialog that follows it.
    ''' </summary>
    Private Function OpenOriginal(exe As String) As CameraSettings
        Return Ui.Open(Function(form) form.ToolStripOpen100Original, exe, Ui.Cancel())
    End Function

    Private Function MakeExe(folder As String) As String
        ' An empty base list leaves the file all zeros, so restored bytes stand out from the rest.
        Return Files.MakeExe(folder, 29386276, {})
    End Function

    <Fact>
    Sub RestoreWritesTheOriginalTableAtTheCheckedVersionsBase()
        Dim exe = MakeExe(Ui.NewFolder())
        Dim form = OpenOriginal(exe)
        Dim expected = File.ReadAllBytes(exe)
        Dim table = Files.Table(form.ListBoxPES12OriginalCameras)
        ' The expected file is the untouched exe with the original camera table's bytes laid in at
        ' 17582226; no other byte may change.
        table.CopyTo(expected, 17582226)

        Ui.Answering(Sub() form.RestorePES2012CameraToolStripMenuItem.PerformClick(), Ui.Confirm("PES 2013 Cameras restored..."))

        Assert.Equal(-1, Files.FirstDifference(expected, File.ReadAllBytes(exe)))
    End Sub

    <Fact>
    Sub BackupCopiesTheExeOverAnOlderBackup()
        Dim exe = MakeExe(Ui.NewFolder())
        ' A short stale backup, so equal files afterwards show that it was overwritten.
        File.WriteAllBytes(exe & ".bak", {1, 2, 3})
        Dim form = OpenOriginal(exe)

        Ui.Answering(Sub() form.BackupPES2012exeToolStripMenuItem.PerformClick(), Ui.Confirm("PES2014.exe Backup generated"))

        ' -1 means the backup matches the exe byte for byte and in length.
        Assert.Equal(-1, Files.FirstDifference(File.ReadAllBytes(exe), File.ReadAllBytes(exe & ".bak")))
    End Sub

    <Fact>
    Sub ReadmeShowsTheUsageAndCloses()
        Ui.Reset()
        Dim form = Ui.Main()
        Dim text As String = Nothing

        Ui.Answering(Sub() form.ReadmeToolStripMenuItem.PerformClick(),
                     Sub(dialog)
                         ' The answer reads the readme text, then presses Close so that Answering
                         ' sees the dialog gone within its time limit.
                         text = CType(dialog, readme).TextBoxReadme.Text
                         CType(dialog, readme).ButtonClose.PerformClick()
                     End Sub)

        Assert.Contains("system.bin", text)
    End Sub
End Class
