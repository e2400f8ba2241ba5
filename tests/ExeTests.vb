Imports BinFileUtility
Imports PES2014CameraSettings

''' <summary>
''' Open and save of one executable version through its menu entries: the exe's camera bytes fill
''' the stored boxes, system.bin is decrypted to the temp copy, and save writes both back.
''' </summary>
Public MustInherit Class ExeTests

    ''' <summary>
    ''' Start offsets of the four stored camera blocks, one for each camera index the field checks
    ''' walk.
    ''' </summary>
    Protected MustOverride ReadOnly Property Bases As Integer()
    ''' <summary>
    ''' Length of the generated exe, which in both subclasses is Bases(0)+&amp;H1A, one byte past
    ''' the first block's modulator.
    ''' </summary>
    Protected MustOverride ReadOnly Property ExeLength As Integer
    Protected MustOverride ReadOnly Property LoadedText As String
    Protected MustOverride Function OpenEntry(form As CameraSettings) As ToolStripMenuItem
    Protected MustOverride Function SaveMenu(form As CameraSettings) As ToolStripMenuItem
    Protected MustOverride Function SaveEntry(form As CameraSettings) As ToolStripMenuItem
    Protected MustOverride Function VersionBox(form As CameraSettings) As CheckBox

    ''' <summary>
    ''' 196300 bytes covers the highest system offset the save writes, &amp;H2FEB2 = 196274.
    ''' </summary>
    Protected Const SystemLength As Integer = 196300

    ''' <summary>
    ''' Opens the exe through the subclass's own menu entry and answers the system.bin dialog with
    ''' systemAnswer.
    ''' </summary>
    Protected Function Open(exe As String, systemAnswer As Action(Of Form)) As CameraSettings
        Return Ui.Open(AddressOf OpenEntry, exe, systemAnswer)
    End Function

    <Fact>
    Sub OpenReadsTheCameraBytesAndDecryptsSystemBin()
        Dim folder = Ui.NewFolder()
        Dim exe = Files.MakeExe(folder, ExeLength, Bases)
        Dim system = Files.MakeSystem(folder, SystemLength)
        ' Deleting the temp copy first means the comparison below can pass only if open wrote it,
        ' and File.Delete does not throw when the file is absent.
        File.Delete(Ui.TempSystemCopy())

        Dim form = Open(exe, Ui.Pick(system))

        Dim boxes = Files.CameraBoxes(form)
        For camera = 0 To 3
            For field = 0 To 4
                ' Camera c, field f is expected as 10*c+f+1, so camera 2's field 3 reads 24.
                Assert.Equal(CStr(10 * camera + field + 1), boxes(camera)(field).Text)
            Next
        Next
        ' The temp copy must hold the decrypted system.bin, the plain bytes the save later patches
        ' and encrypts.
        Assert.Equal(BinFile.decryptFile(File.ReadAllBytes(system)), File.ReadAllBytes(Ui.TempSystemCopy()))
        Assert.True(SaveMenu(form).Enabled AndAlso form.GroupBoxCameraTye.Enabled AndAlso VersionBox(form).Checked)
        Assert.True(form.ToolsToolStripMenuItem.Enabled AndAlso form.RestorePES2012CameraToolStripMenuItem.Enabled AndAlso form.BackupPES2012exeToolStripMenuItem.Enabled)
        Assert.Equal(LoadedText, form.lblLoadGame.Text)
    End Sub

    <Fact>
    Sub SaveWritesTheEditedValuesBackInPlace()
        Dim folder = Ui.NewFolder()
        Dim exe = Files.MakeExe(folder, ExeLength, Bases)
        Dim system = Files.MakeSystem(folder, SystemLength)
        ' Both expectations are taken from the generated files before open, so every change must
        ' come from the save.
        Dim exeExpected = File.ReadAllBytes(exe)
        Dim plainExpected = BinFile.decryptFile(File.ReadAllBytes(system))
        Dim form = Open(exe, Ui.Pick(system))

        ' Index 4 is LiveBroad. Index 0, Mid Range, gets Nothing for near and modulator, the two
        ' fields its save branch never writes.
        Ui.Edit(form, 4, 50, 51, 52, 53, 54)
        Ui.Edit(form, 0, 12, Nothing, 7, 6, Nothing)
        Ui.Answering(Sub() SaveEntry(form).PerformClick(), Ui.Confirm("Settings saved..."))

        For field = 0 To 4
            ' In the exe only the first block changes, its five fields taking 50 to 54, while Mid
            ' Range is written only to system.bin.
            exeExpected(Files.Offset(Bases(0), field)) = CByte(50 + field)
        Next
        Assert.Equal(-1, Files.FirstDifference(exeExpected, File.ReadAllBytes(exe)))
        ' Mid Range: its SYS box (9), then far, height and angle; the byte between stays.
        plainExpected(196270) = 9
        plainExpected(196272) = 7
        plainExpected(196273) = 12
        plainExpected(196274) = 6
        ' encryptFile and decryptFile both run the same Crypt, so decrypting the saved file yields
        ' the patched plain bytes.
        Assert.Equal(-1, Files.FirstDifference(plainExpected, BinFile.decryptFile(File.ReadAllBytes(system))))
        ' A successful save deletes the temp copy, so a later save needs a fresh one.
        Assert.False(File.Exists(Ui.TempSystemCopy()))
    End Sub

    <Fact>
    Sub SaveThatStopsAtAnInvalidValueReleasesTheFiles()
        Dim folder = Ui.NewFolder()
        Dim exe = Files.MakeExe(folder, ExeLength, Bases)
        Dim form = Open(exe, Ui.Pick(Files.MakeSystem(folder, SystemLength)))

        form.TextBoxLiveBroadHeight.Text = ""
        ' An empty height fails CByte with InvalidCastException at the first exe field, before
        ' system.bin is touched.
        Assert.Throws(Of InvalidCastException)(Sub() SaveEntry(form).PerformClick())
        ' File.Open with FileMode.Open shares nothing, so this succeeds only if the save's writer
        ' released the exe when the exception left its Using block.
        File.Open(exe, FileMode.Open).Close()

        ' A valid height lets the exe step finish, so the next failure comes inside the system
        ' writer, since 300 is above 255.
        form.TextBoxLiveBroadHeight.Text = "1"
        form.TextBoxSYSMidRange.Text = "300"
        ' In the RELOADED save only index 0 reads TextBoxSYSMidRange, so this throw relies on Mid
        ' Range being selected.
        Assert.Throws(Of OverflowException)(Sub() SaveEntry(form).PerformClick())
        ' The temp copy must still exist and be released, because the throw skips the delete.
        File.Open(Ui.TempSystemCopy(), FileMode.Open).Close()
    End Sub

    <Fact>
    Sub CancellingTheExeDialogChangesNothing()
        Ui.Reset()
        Dim form = Ui.Main()

        ' Cancelling the exe dialog must leave both open entries enabled, both save menus disabled
        ' and the label at "...".
        Ui.Answering(Sub() OpenEntry(form).PerformClick(), Ui.Cancel())

        Assert.True(form.OpenEXEOriginalToolStripMenuItem.Enabled AndAlso form.OpenEXECrackedToolStripMenuItem.Enabled)
        Assert.False(form.SaveEXEOriginalToolStripMenuItem.Enabled OrElse form.SaveEXECrackedToolStripMenuItem.Enabled)
        Assert.Equal("...", form.lblLoadGame.Text)
    End Sub
End Class

''' <summary>File > open / save EXE (original) > 1.1.0.</summary>
Public Class OriginalExeTests
    Inherits ExeTests

    ''' <summary>
    ''' Each base is &amp;HC00 (3072) bytes past its RELOADED counterpart, for example 29386250 -
    ''' &amp;H1C05A0A (29383178) = 3072.
    ''' </summary>
    Protected Overrides ReadOnly Property Bases As Integer() = {29386250, 24254074, 24254110, 24254986}
    ''' <summary>
    ''' 29386276 = 29386250 + &amp;H1A, one byte past the first block's modulator.
    ''' </summary>
    Protected Overrides ReadOnly Property ExeLength As Integer = 29386276
    Protected Overrides ReadOnly Property LoadedText As String = "pes2014 EXE loaded ..."

    Protected Overrides Function OpenEntry(form As CameraSettings) As ToolStripMenuItem
        Return form.ToolStripOpen100Original
    End Function

    Protected Overrides Function SaveMenu(form As CameraSettings) As ToolStripMenuItem
        Return form.SaveEXEOriginalToolStripMenuItem
    End Function

    Protected Overrides Function SaveEntry(form As CameraSettings) As ToolStripMenuItem
        Return form.ToolStripSave100Org
    End Function

    Protected Overrides Function VersionBox(form As CameraSettings) As CheckBox
        Return form.CheckBoxEXE100org
    End Function

    <Fact>
    Sub CancellingSystemBinKeepsTheExeValues()
        Dim exe = Files.MakeExe(Ui.NewFolder(), ExeLength, Bases)
        File.Delete(Ui.TempSystemCopy())

        Dim form = Open(exe, Ui.Cancel())

        ' Player is camera 2 and the modulator is field 4, so the loaded value is 10*2+4+1 = 25.
        Assert.Equal("25", form.TextBoxModulatorPlayer.Text)
        ' No system file was chosen, so its path box stays empty.
        Assert.Equal("", form.TextBoxPfadSystem.Text)
        Assert.False(File.Exists(Ui.TempSystemCopy()))
        Assert.True(form.SaveEXEOriginalToolStripMenuItem.Enabled)
    End Sub
End Class

''' <summary>File > open / save EXE (non DVD) > 1.1.0 (RELOADED).</summary>
Public Class ReloadedExeTests
    Inherits ExeTests

    ''' <summary>
    ''' These are the height offsets RELOADEDToolStripMenuItemSAVE11_Click writes for LiveBroad,
    ''' VertWide, Play and NormalBlimp.
    ''' </summary>
    Protected Overrides ReadOnly Property Bases As Integer() = {&H1C05A0A, &H1720A7A, &H1720A9E, &H1720E0A}
    ''' <summary>
    ''' &amp;H1C05A24 = &amp;H1C05A0A + &amp;H1A, one byte past the modulator at &amp;H1C05A23.
    ''' </summary>
    Protected Overrides ReadOnly Property ExeLength As Integer = &H1C05A24
    Protected Overrides ReadOnly Property LoadedText As String = "pes2014 EXE (RELOADED Version) loaded ..."

    Protected Overrides Function OpenEntry(form As CameraSettings) As ToolStripMenuItem
        Return form.RELOADEDToolStripMenuItemRELOADED11
    End Function

    Protected Overrides Function SaveMenu(form As CameraSettings) As ToolStripMenuItem
        Return form.SaveEXECrackedToolStripMenuItem
    End Function

    Protected Overrides Function SaveEntry(form As CameraSettings) As ToolStripMenuItem
        Return form.RELOADEDToolStripMenuItemSAVE11
    End Function

    Protected Overrides Function VersionBox(form As CameraSettings) As CheckBox
        Return form.CheckBoxEXE110cracked
    End Function

    <Fact>
    Sub ClickingTheSaveMenuItselfWritesNothing()
        Dim folder = Ui.NewFolder()
        Dim exe = Files.MakeExe(folder, ExeLength, Bases)
        Dim bytes = File.ReadAllBytes(exe)
        Dim form = Open(exe, Ui.Pick(Files.MakeSystem(folder, SystemLength)))

        ' Only the parent menu is clicked, not its entry RELOADEDToolStripMenuItemSAVE11, and no
        ' dialog answers are given.
        Ui.Answering(Sub() form.SaveEXECrackedToolStripMenuItem.PerformClick())

        Assert.Equal(-1, Files.FirstDifference(bytes, File.ReadAllBytes(exe)))
        Assert.True(form.Visible)
    End Sub
End Class
