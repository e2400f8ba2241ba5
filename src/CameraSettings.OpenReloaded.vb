Imports System.IO
Imports BinFileUtility

Partial Public Class CameraSettings


    ''' <summary>
    ''' Every camera type uses the same layout from its Height offset. Near is at +8, Far at
    ''' +&amp;HD, Angle at +&amp;H18 and Modulator at +&amp;H19. For example, Normal Height is at
    ''' &amp;H10C497E, so its Angle is at &amp;H10C497E + &amp;H18 = &amp;H10C4996. Any new offset
    ''' should keep this spacing.
    ''' </summary>
    Private Sub ToolStripSaveRealoaded1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSaveRealoaded1.Click


        ' This opens the existing file for read and write, and only changes single bytes in place,
        ' so the file length never changes. Each field's text must convert to a whole value from 0
        ' to 255, or CByte throws and the writes after it do not happen. Bytes written before the
        ' failing field are already in the file. CByte rounds fractional text, and halves go to
        ' the even number: "12.5" is saved as 12.
        Using output As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))

            '##########################################################################################################################################
            ' NORMAL 
            '##########################################################################################################################################
            ' Height  
            output.BaseStream.Position = &H10C497E
            Dim Saver10 As Byte = CByte(TextBoxNormalWideHeight.Text)
            output.Write(Saver10)

            output.BaseStream.Position = &H10C4986
            Dim Saver2 As Byte = CByte(TextBoxNormalwideNear.Text)
            output.Write(Saver2)

            output.BaseStream.Position = &H10C498B
            Dim Saver3 As Byte = CByte(TextBoxNormalWideFar.Text)
            output.Write(Saver3)

            '##########################################################################################################################################
            ' BLIMP 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4A16
            ' The Blimp block follows the same spacing: Height at &H10C4A16, Near at &H10C4A1E, Far at
            ' &H10C4A23.
            Dim Saver44 As Byte = CByte(TextBoxNormalBlimpHeight.Text)
            output.Write(Saver44)
            ' Near
            output.BaseStream.Position = &H10C4A1E
            Dim Saver45 As Byte = CByte(TextBoxNormalBlimpNear.Text)
            output.Write(Saver45)
            ' Far
            output.BaseStream.Position = &H10C4A23
            Dim Saver46 As Byte = CByte(TextBoxNormalBlimpFar.Text)
            output.Write(Saver46)

            '##########################################################################################################################################
            ' Pitch 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C49CA
            Dim Saver19 As Byte = CByte(TextBoxPitchHeight.Text)
            output.Write(Saver19)
            ' Near
            output.BaseStream.Position = &H10C49D2
            Dim Saver17 As Byte = CByte(TextBoxPitchNear.Text)
            output.Write(Saver17)
            ' Far
            output.BaseStream.Position = &H10C49D7
            Dim Saver18 As Byte = CByte(TextBoxPitchFar.Text)
            output.Write(Saver18)

            '##########################################################################################################################################
            ' VERTICALWIDE 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4C76
            Dim Saver29 As Byte = CByte(TextBoxVertWideHeight.Text)
            output.Write(Saver29)
            ' Near
            output.BaseStream.Position = &H10C4C7E
            Dim Saver30 As Byte = CByte(TextBoxVertWideNear.Text)
            output.Write(Saver30)
            ' Far
            output.BaseStream.Position = &H10C4C83
            Dim Saver31 As Byte = CByte(TextBoxVertWideFar.Text)
            output.Write(Saver31)

            '##########################################################################################################################################
            ' PLAB 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4CC2
            Dim Saver23 As Byte = CByte(TextBoxPlayHeight.Text)
            output.Write(Saver23)
            ' Near
            output.BaseStream.Position = &H10C4CCA
            Dim Saver24 As Byte = CByte(TextBoxPlayNear.Text)
            output.Write(Saver24)
            ' Far
            output.BaseStream.Position = &H10C4CCF
            Dim Saver25 As Byte = CByte(TextBoxPlayFar.Text)
            output.Write(Saver25)

            '##########################################################################################################################################
            ' LIVEBROAD 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4AFA
            Dim Saver1 As Byte = CByte(TextBoxLiveBroadHeight.Text)
            output.Write(Saver1)
            ' Near
            output.BaseStream.Position = &H10C4B02
            Dim Saver13 As Byte = CByte(TextBoxLiveBroadNear.Text)
            output.Write(Saver13)
            ' Far
            output.BaseStream.Position = &H10C4B07
            Dim Saver14 As Byte = CByte(TextBoxLiveBroadFar.Text)
            output.Write(Saver14)

            '##########################################################################################################################################
            ' MIDRANGE 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C48E6
            Dim Saver4 As Byte = CByte(TextBoxMidRangeHeight.Text)
            output.Write(Saver4)
            ' Near
            output.BaseStream.Position = &H10C48EE
            Dim Saver5 As Byte = CByte(TextBoxMidRangeNear.Text)
            output.Write(Saver5)
            ' Far
            output.BaseStream.Position = &H10C48F3
            Dim Saver6 As Byte = CByte(TextBoxMidRangeFar.Text)
            output.Write(Saver6)

            '##########################################################################################################################################
            ' Long 
            '##########################################################################################################################################

            ' Height 
            output.BaseStream.Position = &H10C4932
            Dim Saver7 As Byte = CByte(TextBoxLongHeight.Text)
            output.Write(Saver7)
            ' Near
            output.BaseStream.Position = &H10C493A
            Dim Saver8 As Byte = CByte(TextBoxLongNear.Text)
            output.Write(Saver8)
            ' Far
            output.BaseStream.Position = &H10C493F
            Dim Saver9 As Byte = CByte(TextBoxLongFar.Text)
            output.Write(Saver9)

            '##########################################################################################################################################
            ' Angle Pitch 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C49E2
            ' Angle is one byte at Height + &H18, so Pitch Angle is at &H10C49CA + &H18 = &H10C49E2.
            Dim Saver11 As Byte = CByte(TextBoxAnglePitch.Text)
            output.Write(Saver11)

            '##########################################################################################################################################
            ' Angle Wide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4996
            Dim Saver21 As Byte = CByte(TextBoxAngleWide.Text)
            output.Write(Saver21)

            '##########################################################################################################################################
            ' Angle Long 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C494A
            Dim Saver33 As Byte = CByte(TextBoxAnglelLong.Text)
            output.Write(Saver33)

            '##########################################################################################################################################
            ' Angle Midrange 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C48FE
            Dim Saver41 As Byte = CByte(TextBoxAngleMidRange.Text)
            output.Write(Saver41)

            '##########################################################################################################################################
            ' Angle LiveBroad 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4B12
            Dim Saver51 As Byte = CByte(TextBoxAngleLiveBroad.Text)
            output.Write(Saver51)

            '##########################################################################################################################################
            ' Angle Blimp 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4A2E
            Dim Saver61 As Byte = CByte(TextBoxAngleBlimp.Text)
            output.Write(Saver61)

            '##########################################################################################################################################
            ' Angle Vertiwide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4C8E
            Dim Saver71 As Byte = CByte(TextBoxAngleVertiWide.Text)
            output.Write(Saver71)

            '##########################################################################################################################################
            ' Angle Player 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4CDA
            Dim Saver81 As Byte = CByte(TextBoxAnglePlayer.Text)
            output.Write(Saver81)

            '##########################################################################################################################################
            ' Modulator Pitch 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C49E3
            ' Modulator is the byte right after Angle, so Pitch Modulator is at &H10C49E2 + 1 =
            ' &H10C49E3.
            Dim Saver12 As Byte = CByte(TextBoxModulatorPitch.Text)
            output.Write(Saver12)

            '##########################################################################################################################################
            ' Modulator Wide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4997
            Dim Saver22 As Byte = CByte(TextBoxModulatorWide.Text)
            output.Write(Saver22)

            '##########################################################################################################################################
            ' Modulator Long 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C494B
            Dim Saver32 As Byte = CByte(TextBoxModulatorLong.Text)
            output.Write(Saver32)

            '##########################################################################################################################################
            ' Modulator Midrange 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C48FF
            Dim Saver42 As Byte = CByte(TextBoxModulatorMidRange.Text)
            output.Write(Saver42)

            '##########################################################################################################################################
            ' Modulator LiveBroad 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4B13
            Dim Saver52 As Byte = CByte(TextBoxModulatorLiveBroad.Text)
            output.Write(Saver52)

            '##########################################################################################################################################
            ' Modulator Blimp 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4A2F
            Dim Saver62 As Byte = CByte(TextBoxModulatorBlimp.Text)
            output.Write(Saver62)

            '##########################################################################################################################################
            ' Modulator Vertiwide 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4C8F
            Dim Saver72 As Byte = CByte(TextBoxModulatorVertiWide.Text)
            output.Write(Saver72)

            '##########################################################################################################################################
            ' Modulator Player 
            '##########################################################################################################################################

            output.BaseStream.Position = &H10C4CDB
            Dim Saver82 As Byte = CByte(TextBoxModulatorPlayer.Text)
            output.Write(Saver82)

            ' File.Open with only a mode opens the file with no sharing. This writer must be closed
            ' before any of the blocks below call File.Open on the same path again, or that second
            ' open fails.
        End Using

        '##########################################################################################################################################
        ' Broadcasting Hidden
        '##########################################################################################################################################

        ' Close

        If CheckBoxPES2013HiddenClose.Checked Then

            ' Each item j is selected before reading Text, because with single selection that
            ' moves SelectedIndex and Text to item j. The inner loop then runs once with i = j, so
            ' list item k goes to the byte at base + k. For example, item 3 goes to &H10C492C + 3
            ' = &H10C492F. Selecting every item leaves the last one selected afterwards.
            Using output4 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                ' With an empty list the loop does not run, and the file is opened and closed
                ' unchanged.
                For j As Integer = 0 To ListBoxPES2013HiddenClose.Items.Count - 1
                    ListBoxPES2013HiddenClose.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenClose.SelectedIndex To ListBoxPES2013HiddenClose.SelectedIndex
                        Dim Saver As Byte
                        ' The Close list starts at &H10C492C. This is &H6 bytes below the Long Height
                        ' offset at &H10C4932, so a list of 7 or more items reaches that Height byte.
                        output4.BaseStream.Position = &H10C492C + i * 1
                        Saver = CByte(ListBoxPES2013HiddenClose.Text)
                        output4.Write(Saver)
                    Next
                Next

            End Using

        End If

        ' Wide

        If CheckBoxPES2013HiddenBroadcastingWide.Checked Then

            ' Wide, Long and BroadcastingClose all write from the same base, &H10C4AF4. When more
            ' than one is checked, the block that runs later overwrites the shared indexes. The
            ' order is Wide, then Long, then BroadcastingClose, so the last checked one wins.
            Using output3 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingWide.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingWide.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingWide.SelectedIndex To ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
                        Dim Saver As Byte
                        ' Item k is written to &H10C4AF4 + k. This is &H6 bytes below the LiveBroad
                        ' Height offset at &H10C4AFA, so a list of 7 or more items reaches that Height
                        ' byte.
                        output3.BaseStream.Position = &H10C4AF4 + i * 1
                        Saver = CByte(ListBoxPES2013HiddenBroadcastingWide.Text)
                        output3.Write(Saver)
                    Next
                Next

            End Using

        End If

        '################

        If CheckBoxPES2013HiddenBroadcastingLong.Checked Then

            ' This uses the same per-item rule as the Close list: item k is written to &H10C4AF4 +
            ' k, and the byte range is shared with Wide and BroadcastingClose.
            Using output2 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingLong.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingLong.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingLong.SelectedIndex To ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
                        Dim Saver As Byte
                        output2.BaseStream.Position = &H10C4AF4 + i * 1
                        Saver = CByte(ListBoxPES2013HiddenBroadcastingLong.Text)
                        output2.Write(Saver)
                    Next
                Next

            End Using

        End If

        '################

        If CheckBoxPES2013HiddenBroadcastingClose.Checked Then

            ' This block runs last of the three that share &H10C4AF4. When it is checked, its
            ' values win at every index its list covers.
            Using output24 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For j As Integer = 0 To ListBoxPES2013HiddenBroadcastingClose.Items.Count - 1
                    ListBoxPES2013HiddenBroadcastingClose.SetSelected(j, True)
                    For i As Integer = ListBoxPES2013HiddenBroadcastingClose.SelectedIndex To ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
                        Dim Saver As Byte
                        output24.BaseStream.Position = &H10C4AF4 + i * 1
                        Saver = CByte(ListBoxPES2013HiddenBroadcastingClose.Text)
                        output24.Write(Saver)
                    Next
                Next

            End Using

        End If

        '################

        ' Front

        If CheckBoxPES2013HiddenFront.Checked Then

            ' Item k is written to &H10C4CBC + k. This is &H6 bytes below the Player Height offset
            ' at &H10C4CC2, so a list of 7 or more items reaches that Height byte.
            Using output5 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For z As Integer = 0 To ListBoxPES2013HiddenFront.Items.Count - 1
                    ListBoxPES2013HiddenFront.SetSelected(z, True)
                    For v As Integer = ListBoxPES2013HiddenFront.SelectedIndex To ListBoxPES2013HiddenFront.SelectedIndex
                        Dim Saver As Byte
                        output5.BaseStream.Position = &H10C4CBC + v * 1
                        Saver = CByte(ListBoxPES2013HiddenFront.Text)
                        output5.Write(Saver)
                    Next
                Next

            End Using

        End If

        '################

        ' VERTICALFAR

        If CheckBoxPES2013HiddenVerticalFar.Checked Then

            ' Item k is written to &H10C4C70 + k. This is &H6 bytes below the VerticalWide Height
            ' offset at &H10C4C76, so a list of 7 or more items reaches that Height byte.
            Using output11 As New System.IO.BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                For z As Integer = 0 To ListBoxPES2013HiddenVerticalFar.Items.Count - 1
                    ListBoxPES2013HiddenVerticalFar.SetSelected(z, True)
                    For v As Integer = ListBoxPES2013HiddenVerticalFar.SelectedIndex To ListBoxPES2013HiddenVerticalFar.SelectedIndex
                        Dim Saver As Byte
                        output11.BaseStream.Position = &H10C4C70 + v * 1
                        Saver = CByte(ListBoxPES2013HiddenVerticalFar.Text)
                        output11.Write(Saver)
                    Next
                Next

            End Using

        End If

        ' This message appears only if every conversion and write above succeeded, because any
        ' exception leaves the handler before reaching it.
        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)
    End Sub 'Save

    Private Sub ToolStripOpenSkidrow1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripOpenSkidrow1.Click

    End Sub

    Private Sub ToolStripMenuItemOpen110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemOpen110.Click

    End Sub

    Private Sub ToolStripMenuItemSave110_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItemSave110.Click

    End Sub

    ''' <summary>
    ''' This loads the camera bytes from the chosen program file into the text boxes. It then
    ''' optionally decrypts system.bin into a backup copy and switches the menus into the state for
    ''' an edited program file.
    ''' </summary>
    Private Sub RELOADEDToolStripMenuItemRELOADED11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RELOADEDToolStripMenuItemRELOADED11.Click
        Dim [OF] As New OpenFileDialog
        [OF].Filter = "Bin-File (pes2014.exe)|pes2014.exe"
        [OF].FileName = "pes2014.exe"
        [OF].Title = "Datei Öffnen"
        If [OF].ShowDialog = DialogResult.OK Then
            Dim NewPfad As String = [OF].FileName
            TextBoxPfad.Text = NewPfad
            ' OpenFile gives a read-only stream, so loading never changes the program file. The
            ' encoding has no effect, because only ReadByte is used.
            Using Saving As New BinaryReader([OF].OpenFile, System.Text.Encoding.Default)

                ' ############### LiveBroad

                ' Height
                Saving.BaseStream.Position = &H1C05A0A
                ' ReadByte returns a Byte, and assigning it to Text shows it in decimal, so a byte of
                ' &H1E appears as "30". The save handlers turn this text back into a byte with CByte.
                ' ReadByte throws if a position is past the end of the file, and the text boxes filled
                ' before that keep their new values.
                TextBoxLiveBroadHeight.Text = Saving.ReadByte
                ' Near
                Saving.BaseStream.Position = &H1C05A12
                TextBoxLiveBroadNear.Text = Saving.ReadByte
                ' Far
                Saving.BaseStream.Position = &H1C05A17
                TextBoxLiveBroadFar.Text = Saving.ReadByte

                ' ############### Verticalwide

                ' Height
                Saving.BaseStream.Position = &H1720A7A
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
                TextBoxAngleLiveBroad.Text = Saving.ReadByte


                ' ############### Angle Verticalwide
                Saving.BaseStream.Position = &H1720A92
                TextBoxAngleVertiWide.Text = Saving.ReadByte

                ' ############### Angle Player
                Saving.BaseStream.Position = &H1720AB6
                TextBoxAnglePlayer.Text = Saving.ReadByte

                ' ############### Angle Blimp
                Saving.BaseStream.Position = &H1720E22
                TextBoxAngleBlimp.Text = Saving.ReadByte

                ' ############### Modulator LiveBroad
                Saving.BaseStream.Position = &H1C05A23
                TextBoxModulatorLiveBroad.Text = Saving.ReadByte


                ' ############### Modulator Verticalwide
                Saving.BaseStream.Position = &H1720A93
                TextBoxModulatorVertiWide.Text = Saving.ReadByte

                ' ############### Modulator Player
                Saving.BaseStream.Position = &H1720AB7
                TextBoxModulatorPlayer.Text = Saving.ReadByte

                ' ############### Modulator Blimp
                Saving.BaseStream.Position = &H1720E23
                TextBoxModulatorBlimp.Text = Saving.ReadByte

            End Using

            ' This second dialog is optional. Cancelling it still leaves the camera values loaded
            ' above.
            Dim OFsystem As New OpenFileDialog
            OFsystem.Filter = "Bin-File (system.bin)|system.bin"
            OFsystem.FileName = "system.bin"
            OFsystem.Title = "Datei Öffnen"
            If OFsystem.ShowDialog = DialogResult.OK Then

                Dim NewPfadSystem As String = OFsystem.FileName
                TextBoxPfadSystem.Text = NewPfadSystem

                ' OpenFile gives a read-only stream on the chosen file, while ReadAllBytes reads
                ' the same file by its path.
                Using SavingSystem As New BinaryReader(OFsystem.OpenFile, System.Text.Encoding.Default)

                    ' Decryption works on the whole file in memory. The system.bin that was chosen is
                    ' only read, never written back.
                    Dim FileData As Byte() = System.IO.File.ReadAllBytes(TextBoxPfadSystem.Text)
                    Dim Files As Byte() = BinFile.decryptFile(FileData)

                    ' WriteAllBytes replaces any earlier backup at this path. It does not create
                    ' folders, so data\temp must already exist under the startup folder, or the write
                    ' throws.
                    System.IO.File.WriteAllBytes(Application.StartupPath & "/data/temp/system.bin.bak", Files)

                End Using

            End If


        CheckBoxEXE110cracked.Checked = True

        '   Disable / Enable Buttons and Menus
        ToolStripOpenSkidrow1.Enabled = False
        ToolStripOpenReloaded1.Enabled = False
        ToolStripSaveRealoaded1.Enabled = False
        ToolStripSaveSkidrow1.Enabled = False
        OpenEXEOriginalToolStripMenuItem.Enabled = False
        OpenEXECrackedToolStripMenuItem.Enabled = False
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

        ' The list must hold at least one item, or setting index 0 throws.
        ListBoxBlurAUS.SelectedIndex = 0

        lblLoadGame.Text = "pes2014 EXE (RELOADED Version) loaded ..."
        End If

    End Sub
End Class
