Imports BinFileUtility
Imports System.IO

Partial Public Class CameraSettings

    ''' <summary>
    ''' Saves in three steps: it patches the data file in place, patches the temp system copy for
    ''' the chosen camera, then encrypts that copy to TextBoxPfadSystem and deletes it. The temp
    ''' copy must already exist, because FileMode.Open throws FileNotFoundException if it is
    ''' missing. It is deleted at the end, so a second save fails until the copy is back.
    ''' </summary>
    Private Sub ToolStripSave100Org_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSave100Org.Click
        Dim liveBHigh_test As Byte
        Dim liveBNear_test As Byte
        Dim liveBFar_test As Byte
        Dim playH_test As Byte
        Dim playNear_test As Byte
        Dim playFar_test As Byte
        Dim vertWH_test As Byte
        Dim vertWNear_test As Byte
        Dim vertWFar_test As Byte
        Dim blimpH_test As Byte
        Dim blimpNear_test As Byte
        Dim blimpFar_test As Byte

        Using Binaryout As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
            ' Each camera group keeps five bytes at fixed gaps from its height byte: near +8, far +13,
            ' angle +24, modulator +25. For example, live broadcast is 29386250, 29386258, 29386263,
            ' 29386274 and 29386275. Keep the gaps when moving a group.
            Binaryout.BaseStream.Position = 29386250
            ' CByte throws OverflowException for values outside 0 to 255 and InvalidCastException for
            ' text that is not numeric. It rounds fractions to the nearest even number, so "2.5"
            ' becomes 2. If it throws, the bytes written before it stay in the file.
            liveBHigh_test = CByte(TextBoxLiveBroadHeight.Text)
            Binaryout.Write(liveBHigh_test)

            Binaryout.BaseStream.Position = 29386258
            liveBNear_test = CByte(TextBoxLiveBroadNear.Text)
            Binaryout.Write(liveBNear_test)

            Binaryout.BaseStream.Position = 29386263
            liveBFar_test = CByte(TextBoxLiveBroadFar.Text)
            Binaryout.Write(liveBFar_test)

            ' The vertical-wide group starts at 24254074 and the player group at 24254110, 36 bytes
            ' later, with the same internal gaps.
            Binaryout.BaseStream.Position = 24254074
            vertWH_test = CByte(TextBoxVertWideHeight.Text)
            Binaryout.Write(vertWH_test)

            Binaryout.BaseStream.Position = 24254082
            vertWNear_test = CByte(TextBoxVertWideNear.Text)
            Binaryout.Write(vertWNear_test)

            Binaryout.BaseStream.Position = 24254087
            vertWFar_test = CByte(TextBoxVertWideFar.Text)
            Binaryout.Write(vertWFar_test)

            Binaryout.BaseStream.Position = 24254110
            playH_test = CByte(TextBoxPlayHeight.Text)
            Binaryout.Write(playH_test)

            Binaryout.BaseStream.Position = 24254118
            playNear_test = CByte(TextBoxPlayNear.Text)
            Binaryout.Write(playNear_test)

            Binaryout.BaseStream.Position = 24254123
            playFar_test = CByte(TextBoxPlayFar.Text)
            Binaryout.Write(playFar_test)

            ' The blimp group starts 876 bytes after the player group: 24254986 minus 24254110.
            Binaryout.BaseStream.Position = 24254986
            blimpH_test = CByte(TextBoxNormalBlimpHeight.Text)
            Binaryout.Write(blimpH_test)

            Binaryout.BaseStream.Position = 24254994
            blimpNear_test = CByte(TextBoxNormalBlimpNear.Text)
            Binaryout.Write(blimpNear_test)

            Binaryout.BaseStream.Position = 24254999
            blimpFar_test = CByte(TextBoxNormalBlimpFar.Text)
            Binaryout.Write(blimpFar_test)

            ' Despite the variable name, this is the live-broadcast angle, at 29386250 + 24.
            Dim blimpAngle_test As Byte
            Binaryout.BaseStream.Position = 29386274
            blimpAngle_test = CByte(TextBoxAngleLiveBroad.Text)
            Binaryout.Write(blimpAngle_test)

            Dim vertWAngle_test As Byte
            Binaryout.BaseStream.Position = 24254098
            vertWAngle_test = CByte(TextBoxAngleVertiWide.Text)
            Binaryout.Write(vertWAngle_test)

            Dim playAngle_test As Byte
            Binaryout.BaseStream.Position = 24254134
            playAngle_test = CByte(TextBoxAnglePlayer.Text)
            Binaryout.Write(playAngle_test)

            Dim blimpAngle1_test As Byte
            Binaryout.BaseStream.Position = 24255010
            blimpAngle1_test = CByte(TextBoxAngleBlimp.Text)
            Binaryout.Write(blimpAngle1_test)

            ' Despite the variable name, this is the live-broadcast modulator, at 29386250 + 25.
            Dim blimpModu_test As Byte
            Binaryout.BaseStream.Position = 29386275
            blimpModu_test = CByte(TextBoxModulatorLiveBroad.Text)
            Binaryout.Write(blimpModu_test)

            Dim vertWModu_test As Byte
            Binaryout.BaseStream.Position = 24254099
            vertWModu_test = CByte(TextBoxModulatorVertiWide.Text)
            Binaryout.Write(vertWModu_test)

            Dim playModu_test As Byte
            Binaryout.BaseStream.Position = 24254135
            playModu_test = CByte(TextBoxModulatorPlayer.Text)
            Binaryout.Write(playModu_test)

            Dim blimpModu1_test As Byte
            Binaryout.BaseStream.Position = 24255011
            blimpModu1_test = CByte(TextBoxModulatorBlimp.Text)
            Binaryout.Write(blimpModu1_test)
            ' Closing flushes the buffered bytes to disk before the system file is handled.
        End Using

        ' Only one camera slot exists here, bytes 196270 to 196274. The combo selection decides
        ' whose values go into it. Byte 196271 is never written. If nothing is selected or the
        ' index is above 7, no byte changes, but the copy is still encrypted and saved.
        Using Binaryout1 As New BinaryWriter(File.Open(Application.StartupPath & "/data/temp/system.bin.bak", FileMode.Open))

            'Midrange
            If ComboBoxCamera.SelectedIndex = 0 Then
                Dim midrange_test As Byte
                Dim midFar_test As Byte
                Dim midHigh_test As Byte
                Dim midAngle_test As Byte

                ' The order is 196270 for the SYS value, 196272 for far, 196273 for height and 196274
                ' for angle. Indices 0 to 3 all use this same layout.
                Binaryout1.BaseStream.Position = 196270
                midrange_test = CByte(TextBoxSYSMidRange.Text)
                Binaryout1.Write(midrange_test)

                Binaryout1.BaseStream.Position = 196272
                midFar_test = CByte(TextBoxMidRangeFar.Text)
                Binaryout1.Write(midFar_test)

                Binaryout1.BaseStream.Position = 196273
                midHigh_test = CByte(TextBoxMidRangeHeight.Text)
                Binaryout1.Write(midHigh_test)

                Binaryout1.BaseStream.Position = 196274
                midAngle_test = CByte(TextBoxAngleMidRange.Text)
                Binaryout1.Write(midAngle_test)
            End If
            'Long
            If ComboBoxCamera.SelectedIndex = 1 Then
                Dim long_test As Byte
                Dim longFar_test As Byte
                Dim longHigh_test As Byte
                Dim longAngle_test As Byte
                Binaryout1.BaseStream.Position = 196270
                long_test = CByte(TextBoxSYSLong.Text)
                Binaryout1.Write(long_test)
                Binaryout1.BaseStream.Position = 196272
                longFar_test = CByte(TextBoxLongFar.Text)
                Binaryout1.Write(longFar_test)
                Binaryout1.BaseStream.Position = 196273
                longHigh_test = CByte(TextBoxLongHeight.Text)
                Binaryout1.Write(longHigh_test)
                Binaryout1.BaseStream.Position = 196274
                longAngle_test = CByte(TextBoxAnglelLong.Text)
                Binaryout1.Write(longAngle_test)
            End If
            'Wide
            If ComboBoxCamera.SelectedIndex = 2 Then
                Dim wide_test As Byte
                Dim wideFar_test As Byte
                Dim wideHigh_test As Byte
                Dim wideAngle_test As Byte
                Binaryout1.BaseStream.Position = 196270
                wide_test = CByte(TextBoxSYSWide.Text)
                Binaryout1.Write(wide_test)
                Binaryout1.BaseStream.Position = 196272
                wideFar_test = CByte(TextBoxNormalWideFar.Text)
                Binaryout1.Write(wideFar_test)
                Binaryout1.BaseStream.Position = 196273
                wideHigh_test = CByte(TextBoxNormalWideHeight.Text)
                Binaryout1.Write(wideHigh_test)
                Binaryout1.BaseStream.Position = 196274
                wideAngle_test = CByte(TextBoxAngleWide.Text)
                Binaryout1.Write(wideAngle_test)
            End If
            'Pitch Side
            If ComboBoxCamera.SelectedIndex = 3 Then
                Dim pitch_test As Byte
                Dim pitchFar_test As Byte
                Dim pitchHigh_test As Byte
                Dim pitchAngle_test As Byte
                Binaryout1.BaseStream.Position = 196270
                pitch_test = CByte(TextBoxSYSPitchSide.Text)
                Binaryout1.Write(pitch_test)
                Binaryout1.BaseStream.Position = 196272
                pitchFar_test = CByte(TextBoxPitchFar.Text)
                Binaryout1.Write(pitchFar_test)
                Binaryout1.BaseStream.Position = 196273
                pitchHigh_test = CByte(TextBoxPitchHeight.Text)
                Binaryout1.Write(pitchHigh_test)
                Binaryout1.BaseStream.Position = 196274
                pitchAngle_test = CByte(TextBoxAnglePitch.Text)
                Binaryout1.Write(pitchAngle_test)
            End If
            'Live Broadcast
            If ComboBoxCamera.SelectedIndex = 4 Then
                ' Indices 4 to 7 write only 196270. Far, height and angle keep whatever the temp copy
                ' already holds.
                Dim liveBroad_test As Byte
                Binaryout1.BaseStream.Position = 196270
                liveBroad_test = CByte(TextBoxSYSLiveBroad.Text)
                Binaryout1.Write(liveBroad_test)

            End If

            'Verti Wide
            If ComboBoxCamera.SelectedIndex = 5 Then
                Dim VertiWide_test As Byte
                Binaryout1.BaseStream.Position = 196270
                VertiWide_test = CByte(TextBoxSYSVertical.Text)
                Binaryout1.Write(VertiWide_test)
            End If

            'Player
            If ComboBoxCamera.SelectedIndex = 6 Then
                Dim play_test1 As Byte
                Binaryout1.BaseStream.Position = 196270
                play_test1 = CByte(TextBoxSYSPlayer.Text)
                Binaryout1.Write(play_test1)
            End If

            'Live Broadcast1
            If ComboBoxCamera.SelectedIndex = 7 Then
                ' This writes the blimp SYS value, whatever the comment above says.
                Dim liveB_test1 As Byte
                Binaryout1.BaseStream.Position = 196270
                liveB_test1 = CByte(TextBoxSYSBlimp.Text)
                Binaryout1.Write(liveB_test1)
            End If

        End Using

        ' The file is read back only after Binaryout1 is closed, so the encrypted bytes include
        ' the patch. WriteAllBytes replaces the whole target file.
        Dim bData() As Byte = System.IO.File.ReadAllBytes(Application.StartupPath & "/data/temp/system.bin.bak")
        Dim bout() As Byte = BinFileUtility.BinFile.encryptFile(bData)
        System.IO.File.WriteAllBytes(TextBoxPfadSystem.Text, bout)
        My.Computer.FileSystem.DeleteFile(Application.StartupPath & "/data/temp/system.bin.bak")
        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)
    End Sub

    Private Sub ToolStripSaveSkidrow1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripSaveSkidrow1.Click
        ' skidrow

    End Sub
    Private Sub TextBoxGeneralSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxGeneralSettings.TextChanged
        ' Val converts the text to a number first. "1.0" counts as 1, and text that is not
        ' numeric counts as 0. When the value is 1 the box is checked and the label reads
        ' "locked".
        If Val(TextBoxGeneralSettings.Text) = 1 Then
            CheckBoxGeneralunlocked.Checked = True
            LabelGeneral.Text = "locked"
        Else
            CheckBoxGeneralunlocked.Checked = False
            LabelGeneral.Text = "unlocked"
        End If
    End Sub

    Private Sub TextBoxTrainingsSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTrainingsSettings.TextChanged
        If Val(TextBoxTrainingsSettings.Text) = 1 Then
            CheckBoxTrainingunlocked.Checked = True
            LabelTraining.Text = "locked"
        Else
            CheckBoxTrainingunlocked.Checked = False
            LabelTraining.Text = "unlocked"
        End If
    End Sub

    ''' <summary>
    ''' This handler and the TextChanged handler feed each other. The loop stops because setting
    ''' Checked to the value it already has raises no CheckedChanged.
    ''' </summary>
    Private Sub CheckBoxGeneralunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGeneralunlocked.CheckedChanged
        If CheckBoxGeneralunlocked.Checked = True Then
            TextBoxGeneralSettings.Text = 1
            ' TextBoxGeneralSettings1 always mirrors TextBoxGeneralSettings when the box changes.
            ' Nothing here updates it when the other text box is edited by hand.
            TextBoxGeneralSettings1.Text = 1
        Else
            TextBoxGeneralSettings.Text = 0
            TextBoxGeneralSettings1.Text = 0
        End If
    End Sub

    Private Sub CheckBoxTrainingunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTrainingunlocked.CheckedChanged
        If CheckBoxTrainingunlocked.Checked = True Then
            TextBoxTrainingsSettings.Text = 1
        Else
            TextBoxTrainingsSettings.Text = 0
        End If

    End Sub
    Private Sub TextBoxStadiumSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxStadiumSettings.TextChanged
        ' Only 142 counts as checked. If the text becomes 150 while the box is checked, the box
        ' clears, and its handler then writes 134 and 1. If the box was already clear, no event
        ' fires and 150 stays.
        If Val(TextBoxStadiumSettings.Text) = 142 Then
            CheckBoxStadiumunlocked.Checked = True
            LabelStadium.Text = "locked"
        Else
            CheckBoxStadiumunlocked.Checked = False
            LabelStadium.Text = "unlocked"
        End If
    End Sub

    Private Sub CheckBoxStadiumunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxStadiumunlocked.CheckedChanged
        If CheckBoxStadiumunlocked.Checked = True Then
            ' Checked writes the pair 142 and 2, unchecked writes 134 and 1. The two text boxes
            ' always change together from here.
            TextBoxStadiumSettings.Text = 142
            TextBoxStadiumSettings1.Text = 2
        Else
            TextBoxStadiumSettings.Text = 134
            TextBoxStadiumSettings1.Text = 1
        End If
    End Sub

    Private Sub TextBoxBallSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBallSettings.TextChanged
        If Val(TextBoxBallSettings.Text) = 1 Then
            CheckBoxBallumunlocked.Checked = True
            LabelBalls.Text = "locked"
        Else
            CheckBoxBallumunlocked.Checked = False
            LabelBalls.Text = "unlocked"
        End If
    End Sub

    Private Sub CheckBoxBallumunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxBallumunlocked.CheckedChanged
        If CheckBoxBallumunlocked.Checked = True Then
            TextBoxBallSettings.Text = 1
        Else
            TextBoxBallSettings.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' This opens the dialog modally on every change, including unchecking. It blocks until the
    ''' dialog closes. CheckBoxHiddenCameras does the same.
    ''' </summary>
    Private Sub CheckBoxImportPES2013Hidden_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxImportPES2013Hidden.CheckedChanged
        pes2013_hidden_Cameras.ShowDialog()

    End Sub

    ''' <summary>
    ''' Each slider is mirrored by a NumericUpDown and the other way round. The loop ends because
    ''' NumericUpDown raises ValueChanged only when the value actually changes. TrackBar Scroll
    ''' fires only on user input.
    ''' </summary>
    Private Sub TrackBarHigh_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHigh.Scroll
        NumericUpDownHeight.Value = TrackBarHigh.Value
    End Sub

    Private Sub NumericUpDownHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHeight.ValueChanged
        ' The Decimal is converted to Integer, with rounding. TrackBar.Value throws
        ' ArgumentOutOfRangeException outside its Minimum and Maximum, so both controls need the
        ' same range.
        TrackBarHigh.Value = NumericUpDownHeight.Value
    End Sub

    Private Sub TrackBarNear_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarNear.Scroll
        NumericUpDownNearSide.Value = TrackBarNear.Value
    End Sub

    Private Sub NumericUpDownNearSide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownNearSide.ValueChanged
        TrackBarNear.Value = NumericUpDownNearSide.Value
    End Sub

    Private Sub TrackBarFar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarFar.Scroll
        NumericUpDownFarSide.Value = TrackBarFar.Value
    End Sub

    Private Sub NumericUpDownFarSide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFarSide.ValueChanged
        TrackBarFar.Value = NumericUpDownFarSide.Value
    End Sub

    Private Sub TrackBarAngle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarAngle.Scroll
        NumericUpDownCameraAngel.Value = TrackBarAngle.Value
    End Sub

    Private Sub NumericUpDownCameraAngel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCameraAngel.ValueChanged
        TrackBarAngle.Value = NumericUpDownCameraAngel.Value
    End Sub

    Private Sub TrackBarModulator_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarModulator.Scroll
        NumericUpDownCameraModulator.Value = TrackBarModulator.Value
    End Sub

    Private Sub NumericUpDownCameraModulator_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCameraModulator.ValueChanged
        TrackBarModulator.Value = NumericUpDownCameraModulator.Value
    End Sub

    Private Sub CheckBoxHiddenCameras_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxHiddenCameras.CheckedChanged
        pes2013_hidden_Cameras.ShowDialog()

    End Sub

End Class
