Imports PES2014CameraSettings

''' <summary>
''' The import dialogs and About, which no visible control opens, started through the main
''' window's own handlers.
''' </summary>
Public Class DialogTests

    <Fact>
    Sub Pes2010ImportWritesTheTickedTablesAtTheOpenedVersionsOffsetsAndEnds()
        ' 29386276 is the same exe length OriginalExeTests uses, and the empty array gives no
        ' camera bases.
        Dim exe = Files.MakeExe(Ui.NewFolder(), 29386276, {})
        ' The system.bin dialog is cancelled, which CancellingSystemBinKeepsTheExeValues shows
        ' still leaves the exe values loaded, so the import runs with no system copy.
        Dim form = Ui.Open(Function(f) f.ToolStripOpen100Original, exe, Ui.Cancel())
        ' The expected bytes are read after open, so only what the import writes can differ.
        Dim expected = File.ReadAllBytes(exe)
        ' Only the two ticked boxes' tables are expected, each at its own absolute offset, and
        ' every other byte must stay as read.
        Files.Table(form.ListBoxPES10Close).CopyTo(expected, 17582607)
        Files.Table(form.ListBoxPES10Player).CopyTo(expected, 17583291)

        Ui.Answering(Sub() form.CheckBoximportPES10.Checked = True,
                     Sub(dialog)
                         Dim import = CType(dialog, pes2010_Cameras)
                         import.CheckBoxPES2010Close.Checked = True
                         import.CheckBoxPES2010Player.Checked = True
                         import.ButtonImportPES2010.PerformClick()
                     End Sub,
                     Ui.Confirm("PES 2010 Camera imported..."))

        Assert.Equal(-1, Files.FirstDifference(expected, File.ReadAllBytes(exe)))
        ' The import must end with no form left open, the main window included.
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Sub Pes2011ImportWritesTheTickedTableAtTheOpenedVersionsOffsetsAndEnds()
        ' &H1C05A24 is the RELOADED exe length, one byte past &H1C05A23, the last modulator byte
        ' the RELOADED save writes.
        Dim exe = Files.MakeExe(Ui.NewFolder(), &H1C05A24, {})
        Dim form = Ui.Open(Function(f) f.RELOADEDToolStripMenuItemRELOADED11, exe, Ui.Cancel())
        Dim expected = File.ReadAllBytes(exe)
        ' Only the Wide box is ticked, so only its table is expected, at 17710783.
        Files.Table(form.ListBoxPES11Wide).CopyTo(expected, 17710783)

        Ui.Answering(Sub() form.CheckBoximportPES11.Checked = True,
                     Sub(dialog)
                         CType(dialog, pes2011_Cameras).CheckBoxPES2011Wide.Checked = True
                         CType(dialog, pes2011_Cameras).ButtonImportPES2011.PerformClick()
                     End Sub,
                     Ui.Confirm("PES 2011 Camera imported..."))

        Assert.Equal(-1, Files.FirstDifference(expected, File.ReadAllBytes(exe)))
        Assert.Empty(Application.OpenForms)
    End Sub

    <Fact>
    Sub HiddenCamerasDialogOpensFromBothBoxesAndImportsNothingForTheseTypes()
        Ui.Reset()
        Dim form = Ui.Main()
        Dim hidden = {form.ListBoxPES2013HiddenClose, form.ListBoxPES2013HiddenBroadcastingWide, form.ListBoxPES2013HiddenBroadcastingLong,
                      form.ListBoxPES2013HiddenBroadcastingClose, form.ListBoxPES2013HiddenFront, form.ListBoxPES2013HiddenVerticalFar}
        ' Each list's table is joined into one string so the before and after snapshots compare as
        ' plain string arrays.
        Dim before = hidden.Select(Function(list) String.Join(",", Files.Table(list))).ToArray()
        Dim label As String = Nothing

        Ui.Answering(Sub() form.CheckBoxHiddenCameras.Checked = True,
                     Sub(dialog)
                         label = CType(dialog, pes2013_hidden_cameras).LabelImportHiddenCamera.Text
                         ' ButtonImportPES2011 is the import button on this hidden camera dialog,
                         ' and clicking it must leave all six tables unchanged.
                         CType(dialog, pes2013_hidden_cameras).ButtonImportPES2011.PerformClick()
                     End Sub)
        ' The second box opens the same dialog type, which is closed here without importing.
        Ui.Answering(Sub() form.CheckBoxImportPES2013Hidden.Checked = True,
                     Sub(dialog) CType(dialog, pes2013_hidden_cameras).ButtonClose.PerformClick())

        Assert.Equal("Camera Type: Mid Range", label)
        Assert.Equal(before, hidden.Select(Function(list) String.Join(",", Files.Table(list))).ToArray())
        ' Neither opening ticks the hidden Close box.
        Assert.False(form.CheckBoxPES2013HiddenClose.Checked)
    End Sub

    <Fact>
    Sub AboutShowsTheMainWindowsTitleVersionAndCopyright()
        Ui.Reset()
        Dim form = Ui.Main()
        Dim shown As String() = Nothing

        Ui.Answering(Sub() form.AboutToolStripMenuItem.PerformClick(),
                     Sub(dialog)
                         Dim window = CType(dialog, about)
                         shown = {window.LabelTitle.Text, window.LabelVersion.Text, window.LabelCopyright.Text}
                         window.ButtonClose.PerformClick()
                     End Sub)

        Assert.Equal({"PES 2014 - Camera Settings", "v1.0", form.ToolStripStatusLabel2.Text}, shown)
    End Sub
End Class
