' Moves camera bytes between text boxes and a game executable at fixed file offsets. The save
' handler writes each text box as one byte into the file named in TextBoxPfad. For each checked
' option, it also writes every item of a list box as consecutive bytes from a fixed base. The open
' handler lets the user pick the executable and stores its path in TextBoxPfad for that later
' save. It then fills some of the text boxes from their offsets, can decrypt a second chosen file
' into a backup under the startup folder, and switches which menus and groups are enabled.
Imports System.IO
Imports BinFileUtility

Partial Public Class CameraSettings


    ''' <summary>
    ''' Writes the form's values back into the file whose path the open handler put in TextBoxPfad.
    ''' Every camera block has the same layout: height at its base, near at base+8, far at base+0xD,
    ''' angle at base+0x18 and modulator at base+0x19.
    ''' </summary>
    Private Sub ToolStripSaveRealoaded1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSaveRealoaded1.Click


        ' FileMode.Open needs an existing file and opens it read-write without truncating, so only
        ' the addressed bytes change. The Using disposes the writer even when an exception is
        ' thrown, so bytes written before a failing conversion stay in the file.
        Using output As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))

            '##########################################################################################################################################
            ' NORMAL 
            '##########################################################################################################################################
            ' Height  
            output.BaseStream.Position = &H10C497E
            ' CByte accepts text from "0" to "255" and rounds fractions to the nearest even value
            ' ("2.5" gives 2). Empty, non-numeric or out-of-range text throws. Write(Byte) then
            ' writes exactly one byte at the set position.
            output.Write(CByte(TextBoxNormalWideHeight.Text))

            ' Near sits 8 bytes after height: 0x10C497E + 8 = 0x10C4986. Far sits at + 0xD =
            ' 0x10C498B.
            output.BaseStream.Position = &H10C4986
            output.Write(CByte(TextBoxNormalwideNear.Text))

            output.BaseStream.Position = &H10C498B
            output.Write(CByte(TextBoxNormalWideFar.Text))

            '##########################################################################################################################################
            ' BLIMP 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4A16
            ' Same layout from base 0x10C4A16: near 0x10C4A1E, far 0x10C4A23.
            output.Write(CByte(TextBoxNormalBlimpHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C4A1E
            output.Write(CByte(TextBoxNormalBlimpNear.Text))
            ' Far
            output.BaseStream.Position = &H10C4A23
            output.Write(CByte(TextBoxNormalBlimpFar.Text))

            '##########################################################################################################################################
            ' Pitch 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C49CA
            ' Pitch block base 0x10C49CA. Its angle and modulator are written further down, at
            ' +0x18 and +0x19.
            output.Write(CByte(TextBoxPitchHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C49D2
            output.Write(CByte(TextBoxPitchNear.Text))
            ' Far
            output.BaseStream.Position = &H10C49D7
            output.Write(CByte(TextBoxPitchFar.Text))

            '##########################################################################################################################################
            ' VERTICALWIDE 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4C76
            ' Vertical-wide block base 0x10C4C76. It lies 0x1AC bytes past the pitch block, so the
            ' blocks are not evenly spaced and each base must be kept exactly.
            output.Write(CByte(TextBoxVertWideHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C4C7E
            output.Write(CByte(TextBoxVertWideNear.Text))
            ' Far
            output.BaseStream.Position = &H10C4C83
            output.Write(CByte(TextBoxVertWideFar.Text))

            '##########################################################################################################################################
            ' PLAB 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4CC2
            output.Write(CByte(TextBoxPlayHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C4CCA
            output.Write(CByte(TextBoxPlayNear.Text))
            ' Far
            output.BaseStream.Position = &H10C4CCF
            output.Write(CByte(TextBoxPlayFar.Text))

            '##########################################################################################################################################
            ' LIVEBROAD 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4AFA
            output.Write(CByte(TextBoxLiveBroadHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C4B02
            output.Write(CByte(TextBoxLiveBroadNear.Text))
            ' Far
            output.BaseStream.Position = &H10C4B07
            output.Write(CByte(TextBoxLiveBroadFar.Text))

            '##########################################################################################################################################
            ' MIDRANGE 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C48E6
            ' Midrange has the lowest base, 0x10C48E6. The file order of the blocks does not
            ' follow the order of the sections here.
            output.Write(CByte(TextBoxMidRangeHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C48EE
            output.Write(CByte(TextBoxMidRangeNear.Text))
            ' Far
            output.BaseStream.Position = &H10C48F3
            output.Write(CByte(TextBoxMidRangeFar.Text))

            '##########################################################################################################################################
            ' Long 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4932
            output.Write(CByte(TextBoxLongHeight.Text))
            ' Near
            output.BaseStream.Position = &H10C493A
            output.Write(CByte(TextBoxLongNear.Text))
            ' Far
            output.BaseStream.Position = &H10C493F
            output.Write(CByte(TextBoxLongFar.Text))

            '##########################################################################################################################################
            ' Angle Pitch 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C49E2
            ' Angle is base + 0x18: 0x10C49CA + 0x18 = 0x10C49E2 for pitch.
            output.Write(CByte(TextBoxAnglePitch.Text))

            '##########################################################################################################################################
            ' Angle Wide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4996
            ' Wide angle: 0x10C497E + 0x18 = 0x10C4996.
            output.Write(CByte(TextBoxAngleWide.Text))

            '##########################################################################################################################################
            ' Angle Long 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C494A
            output.Write(CByte(TextBoxAnglelLong.Text))

            '##########################################################################################################################################
            ' Angle Midrange 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C48FE
            output.Write(CByte(TextBoxAngleMidRange.Text))

            '##########################################################################################################################################
            ' Angle LiveBroad 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4B12
            output.Write(CByte(TextBoxAngleLiveBroad.Text))

            '##########################################################################################################################################
            ' Angle Blimp 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4A2E
            output.Write(CByte(TextBoxAngleBlimp.Text))

            '##########################################################################################################################################
            ' Angle Vertiwide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4C8E
            output.Write(CByte(TextBoxAngleVertiWide.Text))

            '##########################################################################################################################################
            ' Angle Player 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4CDA
            output.Write(CByte(TextBoxAnglePlayer.Text))

            '##########################################################################################################################################
            ' Modulator Pitch 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C49E3
            ' Modulator is the byte right after the angle, base + 0x19: 0x10C49E3 for pitch.
            output.Write(CByte(TextBoxModulatorPitch.Text))

            '##########################################################################################################################################
            ' Modulator Wide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4997
            ' Wide modulator: 0x10C4996 + 1 = 0x10C4997.
            output.Write(CByte(TextBoxModulatorWide.Text))

            '##########################################################################################################################################
            ' Modulator Long 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C494B
            output.Write(CByte(TextBoxModulatorLong.Text))

            '##########################################################################################################################################
            ' Modulator Midrange 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C48FF
            output.Write(CByte(TextBoxModulatorMidRange.Text))

            '##########################################################################################################################################
            ' Modulator LiveBroad 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4B13
            output.Write(CByte(TextBoxModulatorLiveBroad.Text))

            '##########################################################################################################################################
            ' Modulator Blimp 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4A2F
            output.Write(CByte(TextBoxModulatorBlimp.Text))

            '##########################################################################################################################################
            ' Modulator Vertiwide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4C8F
            output.Write(CByte(TextBoxModulatorVertiWide.Text))

            '##########################################################################################################################################
            ' Modulator Player 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4CDB
            ' Player modulator: 0x10C4CC2 + 0x19 = 0x10C4CDB. This is the last fixed write before
            ' the writer is closed.
            output.Write(CByte(TextBoxModulatorPlayer.Text))

        End Using

        '##########################################################################################################################################
        ' Broadcasting Hidden
        '##########################################################################################################################################

        ' Close

        If CheckBoxPES2013HiddenClose.Checked Then

            ' File.Open with this overload shares nothing with other opens. The first writer must
            ' already be closed before this open, which is why its Using ends above. Each checked
            ' block below likewise opens and closes the file on its own.
            Using output4 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                ' Visits every item of the list. An empty list writes nothing.
                For j As Integer = 0 To ListBoxPES2013HiddenClose.Items.Count - 1
                    ' Selecting item j makes SelectedIndex equal j and Text that item's text when
                    ' the list allows a single selection. In that case the inner loop runs exactly
                    ' once with i = j. The last item is left selected afterwards.
                    ListBoxPES2013HiddenClose.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenClose.SelectedIndex To ListBoxPES2013HiddenClose.SelectedIndex
                        ' The base 0x10C492C is 6 bytes before the Long height 0x10C4932. Six
                        ' items fill 0x10C492C to 0x10C4931, and a seventh item would land on the
                        ' Long height byte written above.
                        output4.BaseStream.Position = &H10C492C + i * 1
                        ' Each item's text goes through CByte, so every item must be a whole
                        ' number from 0 to 255 or the save stops here.
                        output4.Write(CByte(ListBoxPES2013HiddenClose.Text))
                    Next
                Next

            End Using

        End If

        ' Wide

        If CheckBoxPES2013HiddenBroadcastingWide.Checked Then

            ' The wide, long and close options all start at 0x10C4AF4, 6 bytes before the
            ' LiveBroad height 0x10C4AFA.
            Using output3 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingWide.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingWide.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingWide.SelectedIndex To ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
                        ' Item i goes to 0x10C4AF4 + i. For example, the third item (i = 2) is
                        ' written at 0x10C4AF6.
                        output3.BaseStream.Position = &H10C4AF4 + i * 1
                        output3.Write(CByte(ListBoxPES2013HiddenBroadcastingWide.Text))
                    Next
                Next

            End Using

        End If

        '################

        If CheckBoxPES2013HiddenBroadcastingLong.Checked Then

            Using output2 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingLong.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingLong.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingLong.SelectedIndex To ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
                        ' Same base as the wide block. When several of these options are checked,
                        ' the one run later replaces the earlier bytes wherever their lists
                        ' overlap, so the order wide, long, close decides the result.
                        output2.BaseStream.Position = &H10C4AF4 + i * 1
                        output2.Write(CByte(ListBoxPES2013HiddenBroadcastingLong.Text))
                    Next
                Next

            End Using

        End If

        '################

        If CheckBoxPES2013HiddenBroadcastingClose.Checked Then

            Using output24 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingClose.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingClose.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingClose.SelectedIndex To ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
                        ' Runs last of the three blocks that share base 0x10C4AF4, so its items
                        ' win at every offset its list covers.
                        output24.BaseStream.Position = &H10C4AF4 + i * 1
                        output24.Write(CByte(ListBoxPES2013HiddenBroadcastingClose.Text))
                    Next
                Next

            End Using

        End If

        '################

        ' Front

        If CheckBoxPES2013HiddenFront.Checked Then

            Using output5 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For z As Integer = 0 To ListBoxPES2013HiddenFront.Items.Count - 1
                    ListBoxPES2013HiddenFront.SetSelected(z, True)
                    For v As Integer = ListBoxPES2013HiddenFront.SelectedIndex To ListBoxPES2013HiddenFront.SelectedIndex
                        ' Base 0x10C4CBC is 6 bytes before the Player height 0x10C4CC2. Item v
                        ' goes to 0x10C4CBC + v.
                        output5.BaseStream.Position = &H10C4CBC + v * 1
                        output5.Write(CByte(ListBoxPES2013HiddenFront.Text))
                    Next
                Next

            End Using

        End If

        '################

        ' VERTICALFAR

        If CheckBoxPES2013HiddenVerticalFar.Checked Then

            Using output11 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For z As Integer = 0 To ListBoxPES2013HiddenVerticalFar.Items.Count - 1
                    ListBoxPES2013HiddenVerticalFar.SetSelected(z, True)
                    For v As Integer = ListBoxPES2013HiddenVerticalFar.SelectedIndex To ListBoxPES2013HiddenVerticalFar.SelectedIndex
                        ' Base 0x10C4C70 is 6 bytes before the vertical-wide height 0x10C4C76.
                        ' Item v goes to 0x10C4C70 + v.
                        output11.BaseStream.Position = &H10C4C70 + v * 1
                        output11.Write(CByte(ListBoxPES2013HiddenVerticalFar.Text))
                    Next
                Next

            End Using

        End If

        ' Shown only when every conversion and write above succeeded. Any exception leaves the
        ' handler before this line.
        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)
    End Sub 'Save

    Private Sub ToolStripOpenSkidrow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripOpenSkidrow1.Click

    End Sub

    Private Sub ToolStripMenuItemOpen110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpen110.Click

    End Sub

    Private Sub ToolStripMenuItemSave110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSave110.Click

    End Sub

    ''' <summary>
    ''' Loads values from a chosen executable into the form and, if a second file is chosen,
    ''' decrypts it into a backup. It then sets the menus for the loaded state. Reads use the same
    ''' per-block layout as the save handler, but from bases at 0x1720A7A and above.
    ''' </summary>
    Private Sub RELOADEDToolStripMenuItemRELOADED11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RELOADEDToolStripMenuItemRELOADED11.Click
        Dim [OF] As New OpenFileDialog
        ' The filter matches only this exact file name, and the default name pre-fills the dialog.
        [OF].Filter = "Bin-File (pes2014.exe)|pes2014.exe"
        [OF].FileName = "pes2014.exe"
        [OF].Title = "Datei Öffnen"
        ' Cancelling leaves the path, the text boxes and all menu states unchanged.
        If [OF].ShowDialog = DialogResult.OK Then
            Dim NewPfad As String = [OF].FileName
            ' The save handler later reopens this path for writing.
            TextBoxPfad.Text = NewPfad
            ' OpenFile gives a read-only stream. The encoding passed does not affect ReadByte, and
            ' disposing the reader closes the stream.
            Using Saving As New BinaryReader([OF].OpenFile, System.Text.Encoding.Default)

                ' ############### LiveBroad

                ' Height
                Saving.BaseStream.Position = &H1C05A0A
                ' ReadByte returns 0 to 255. Assigning it to Text gives its decimal form, such as
                ' "37", which CByte in the save handler reads back. A position past the end of the
                ' file throws EndOfStreamException.
                TextBoxLiveBroadHeight.Text = Saving.ReadByte
                ' Near
                Saving.BaseStream.Position = &H1C05A12
                ' Near is at base + 8: 0x1C05A0A + 8 = 0x1C05A12. Far is at + 0xD = 0x1C05A17.
                TextBoxLiveBroadNear.Text = Saving.ReadByte
                ' Far
                Saving.BaseStream.Position = &H1C05A17
                TextBoxLiveBroadFar.Text = Saving.ReadByte

                ' ############### Verticalwide

                ' Height
                Saving.BaseStream.Position = &H1720A7A
                ' Only the LiveBroad, vertical-wide, player and blimp blocks are read. The other
                ' text boxes keep whatever text they already had.
                TextBoxVertWideHeight.Text = Saving.ReadByte
                ' Near
                Saving.BaseStream.Position = &H1720A82
                TextBoxVertWideNear.Text = Saving.ReadByte
                ' Far
                Saving.BaseStream.Position = &H1720A87
                TextBoxVertWideFar.Text = Saving.ReadByte

                ' ############### Player

                ' Height
                Saving.BaseStream.Position = &H1720A9E
                ' Player block base 0x1720A9E, 0x24 bytes after the vertical-wide base 0x1720A7A.
                TextBoxPlayHeight.Text = Saving.ReadByte
                ' Near
                Saving.BaseStream.Position = &H1720AA6
                TextBoxPlayNear.Text = Saving.ReadByte
                ' Far
                Saving.BaseStream.Position = &H1720AAB
                TextBoxPlayFar.Text = Saving.ReadByte

                ' ############### Blimp

                ' Height
                Saving.BaseStream.Position = &H1720E0A
                TextBoxNormalBlimpHeight.Text = Saving.ReadByte
                ' Near
                Saving.BaseStream.Position = &H1720E12
                TextBoxNormalBlimpNear.Text = Saving.ReadByte
                ' Far
                Saving.BaseStream.Position = &H1720E17
                TextBoxNormalBlimpFar.Text = Saving.ReadByte

                ' ############### Angle LiveBroad
                Saving.BaseStream.Position = &H1C05A22
                ' Angle is base + 0x18: 0x1C05A0A + 0x18 = 0x1C05A22.
                TextBoxAngleLiveBroad.Text = Saving.ReadByte


                ' ############### Angle Verticalwide
                Saving.BaseStream.Position = &H1720A92
                ' Vertical-wide angle: 0x1720A7A + 0x18 = 0x1720A92.
                TextBoxAngleVertiWide.Text = Saving.ReadByte

                ' ############### Angle Player
                Saving.BaseStream.Position = &H1720AB6
                TextBoxAnglePlayer.Text = Saving.ReadByte

                ' ############### Angle Blimp
                Saving.BaseStream.Position = &H1720E22
                TextBoxAngleBlimp.Text = Saving.ReadByte

                ' ############### Modulator LiveBroad
                Saving.BaseStream.Position = &H1C05A23
                ' Modulator is base + 0x19, the byte right after the angle: 0x1C05A23.
                TextBoxModulatorLiveBroad.Text = Saving.ReadByte


                ' ############### Modulator Verticalwide
                Saving.BaseStream.Position = &H1720A93
                TextBoxModulatorVertiWide.Text = Saving.ReadByte

                ' ############### Modulator Player
                Saving.BaseStream.Position = &H1720AB7
                TextBoxModulatorPlayer.Text = Saving.ReadByte

                ' ############### Modulator Blimp
                Saving.BaseStream.Position = &H1720E23
                ' Blimp modulator: 0x1720E0A + 0x19 = 0x1720E23. This is the last read before the
                ' executable's stream is closed.
                TextBoxModulatorBlimp.Text = Saving.ReadByte

            End Using

            ' The second dialog opens only after a successful first choice. Cancelling it skips
            ' the decryption, but the menu and group changes below still run.
            Dim OFsystem As New OpenFileDialog
            OFsystem.Filter = "Bin-File (system.bin)|system.bin"
            OFsystem.FileName = "system.bin"
            OFsystem.Title = "Datei Öffnen"
            If OFsystem.ShowDialog = DialogResult.OK Then

                Dim NewPfadSystem As String = OFsystem.FileName
                ' The chosen path is kept in TextBoxPfadSystem, and the next lines read the file
                ' from that path.
                TextBoxPfadSystem.Text = NewPfadSystem

                ' Opens a read-only stream on the chosen file, and the Using keeps it open while
                ' the bytes are read by path. Both are reads, so they can run at the same time.
                Using SavingSystem As New BinaryReader(OFsystem.OpenFile, System.Text.Encoding.Default)

                    ' Loads the whole file into memory at once.
                    Dim FileData As Byte() = System.IO.File.ReadAllBytes(TextBoxPfadSystem.Text)
                    ' BinFile.decryptFile from BinFileUtility turns the raw bytes into the array
                    ' written next.
                    Dim Files As Byte() = BinFile.decryptFile(FileData)

                    ' WriteAllBytes creates or overwrites this file under the application's
                    ' startup folder. The data/temp folder must already exist, or the call throws.
                    System.IO.File.WriteAllBytes(Application.StartupPath & "/data/temp/system.bin.bak", Files)

                End Using

            End If


            ' Marks the loaded state on the form for the rest of the program.
            CheckBoxEXE110cracked.Checked = True

            '   Disable / Enable Buttons and Menus
            ToolStripOpenSkidrow1.Enabled = False
            ' Both open items are disabled after a load.
            ToolStripOpenReloaded1.Enabled = False
            ToolStripSaveRealoaded1.Enabled = False
            ToolStripSaveSkidrow1.Enabled = False
            OpenEXEOriginalToolStripMenuItem.Enabled = False
            OpenEXECrackedToolStripMenuItem.Enabled = False
            ' Among these items, only SaveEXECrackedToolStripMenuItem is enabled.
            ' ToolStripSaveRealoaded1, which runs the save handler above, is set to disabled both
            ' here and on the next line.
            SaveEXECrackedToolStripMenuItem.Enabled = True
            ToolStripSaveRealoaded1.Enabled = False

            ' Disable Save
            RELOADEDToolStripMenuItemSave12.Enabled = False
            RELOADEDToolStripMenuItemSave13.Enabled = False
            RELOADEDToolStripMenuItemSave14.Enabled = False

            ' Enable Settings 
            GroupBoxCameraTye.Enabled = True
            GroupBoxBlur.Enabled = True
            GroupBoxReplay.Enabled = True

            ' Enable     NUMBER
            NumericUpDownCameraAngel.Enabled = True

            ' Menu  Restore aktivieren
            RestorePES2012CameraToolStripMenuItem.Enabled = True
            BackupPES2012exeToolStripMenuItem.Enabled = True

            ' Selects the first blur entry. This throws ArgumentOutOfRangeException if the list is
            ' empty.
            ListBoxBlurAUS.SelectedIndex = 0

            ' Shown after the load, whether or not the second file was chosen.
            lblLoadGame.Text = "pes2014 EXE (RELOADED Version) loaded ..."
        End If

    End Sub
End Class
