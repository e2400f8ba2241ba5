' Saves camera values from the form into two binary files and keeps paired controls in step. The
' save handler writes each text box as one byte at a fixed offset into the file named in
' TextBoxPfad. It then patches a temporary copy at data/temp/system.bin.bak for the camera picked
' in ComboBoxCamera, encrypts that copy with BinFile.encryptFile, writes the result to the path in
' TextBoxPfadSystem and deletes the copy. The other handlers mirror a numeric text box into a
' check box and label and back, and each track bar into its NumericUpDown and back; equal values
' end each round trip.
Imports BinFileUtility
Imports System.IO

Partial Public Class CameraSettings

    Private Sub ToolStripSave100Org_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripSave100Org.Click

        ' FileMode.Open needs the file to exist already and keeps its length, so each write
        ' replaces one byte in place. CByte throws on text that is not a number or lies outside 0
        ' to 255; bytes written before the failing box stay in the file, and Using still closes
        ' it. CByte rounds halves to even, so "12.5" writes 12.
        Using Binaryout As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
            ' Each camera has a block laid out from a base offset: height at base, near at +8, far
            ' at +13, angle at +24 and modulator at +25. For the vertical wide camera the base is
            ' 24254074, which gives near 24254082, far 24254087, angle 24254098 and modulator
            ' 24254099.
            Binaryout.BaseStream.Position = 29386250
            Binaryout.Write(CByte(TextBoxLiveBroadHeight.Text))

            Binaryout.BaseStream.Position = 29386258
            Binaryout.Write(CByte(TextBoxLiveBroadNear.Text))

            Binaryout.BaseStream.Position = 29386263
            Binaryout.Write(CByte(TextBoxLiveBroadFar.Text))

            Binaryout.BaseStream.Position = 24254074
            Binaryout.Write(CByte(TextBoxVertWideHeight.Text))

            Binaryout.BaseStream.Position = 24254082
            Binaryout.Write(CByte(TextBoxVertWideNear.Text))

            Binaryout.BaseStream.Position = 24254087
            Binaryout.Write(CByte(TextBoxVertWideFar.Text))

            Binaryout.BaseStream.Position = 24254110
            ' Player block: its base is 24254110, so near 24254118 and far 24254123 follow the +8
            ' and +13 steps, and its angle and modulator come later at 24254134 and 24254135.
            Binaryout.Write(CByte(TextBoxPlayHeight.Text))

            Binaryout.BaseStream.Position = 24254118
            Binaryout.Write(CByte(TextBoxPlayNear.Text))

            Binaryout.BaseStream.Position = 24254123
            Binaryout.Write(CByte(TextBoxPlayFar.Text))

            Binaryout.BaseStream.Position = 24254986
            ' Blimp block: its base is 24254986, so the angle at 24255010 is base +24.
            Binaryout.Write(CByte(TextBoxNormalBlimpHeight.Text))

            Binaryout.BaseStream.Position = 24254994
            Binaryout.Write(CByte(TextBoxNormalBlimpNear.Text))

            Binaryout.BaseStream.Position = 24254999
            Binaryout.Write(CByte(TextBoxNormalBlimpFar.Text))

            ' The live-broadcast angle is at 29386250 + 24.
            Binaryout.BaseStream.Position = 29386274
            Binaryout.Write(CByte(TextBoxAngleLiveBroad.Text))

            Binaryout.BaseStream.Position = 24254098
            Binaryout.Write(CByte(TextBoxAngleVertiWide.Text))

            Binaryout.BaseStream.Position = 24254134
            Binaryout.Write(CByte(TextBoxAnglePlayer.Text))

            Binaryout.BaseStream.Position = 24255010
            Binaryout.Write(CByte(TextBoxAngleBlimp.Text))

            ' The live-broadcast modulator is at 29386250 + 25.
            Binaryout.BaseStream.Position = 29386275
            Binaryout.Write(CByte(TextBoxModulatorLiveBroad.Text))

            Binaryout.BaseStream.Position = 24254099
            Binaryout.Write(CByte(TextBoxModulatorVertiWide.Text))

            Binaryout.BaseStream.Position = 24254135
            Binaryout.Write(CByte(TextBoxModulatorPlayer.Text))

            Binaryout.BaseStream.Position = 24255011
            Binaryout.Write(CByte(TextBoxModulatorBlimp.Text))
        End Using

        ' The temporary copy must already exist at this path for FileMode.Open. It is edited here
        ' and then read back whole below. All four camera slots share the offsets 196270, 196272,
        ' 196273 and 196274, so only the camera chosen in ComboBoxCamera is stored, and 196271 is
        ' never touched.
        Using Binaryout1 As New BinaryWriter(File.Open(Application.StartupPath & "/data/temp/system.bin.bak", FileMode.Open))

            'Midrange
            If ComboBoxCamera.SelectedIndex = 0 Then

                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSMidRange.Text))

                Binaryout1.BaseStream.Position = 196272
                Binaryout1.Write(CByte(TextBoxMidRangeFar.Text))

                Binaryout1.BaseStream.Position = 196273
                Binaryout1.Write(CByte(TextBoxMidRangeHeight.Text))

                Binaryout1.BaseStream.Position = 196274
                Binaryout1.Write(CByte(TextBoxAngleMidRange.Text))
            End If
            'Long
            If ComboBoxCamera.SelectedIndex = 1 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSLong.Text))
                Binaryout1.BaseStream.Position = 196272
                Binaryout1.Write(CByte(TextBoxLongFar.Text))
                Binaryout1.BaseStream.Position = 196273
                Binaryout1.Write(CByte(TextBoxLongHeight.Text))
                Binaryout1.BaseStream.Position = 196274
                Binaryout1.Write(CByte(TextBoxAnglelLong.Text))
            End If
            'Wide
            If ComboBoxCamera.SelectedIndex = 2 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSWide.Text))
                Binaryout1.BaseStream.Position = 196272
                Binaryout1.Write(CByte(TextBoxNormalWideFar.Text))
                Binaryout1.BaseStream.Position = 196273
                Binaryout1.Write(CByte(TextBoxNormalWideHeight.Text))
                Binaryout1.BaseStream.Position = 196274
                Binaryout1.Write(CByte(TextBoxAngleWide.Text))
            End If
            'Pitch Side
            If ComboBoxCamera.SelectedIndex = 3 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSPitchSide.Text))
                Binaryout1.BaseStream.Position = 196272
                Binaryout1.Write(CByte(TextBoxPitchFar.Text))
                Binaryout1.BaseStream.Position = 196273
                Binaryout1.Write(CByte(TextBoxPitchHeight.Text))
                Binaryout1.BaseStream.Position = 196274
                Binaryout1.Write(CByte(TextBoxAnglePitch.Text))
            End If
            'Live Broadcast
            If ComboBoxCamera.SelectedIndex = 4 Then
                ' Indexes 4 to 7 write only the byte at 196270; the far, height and angle bytes of
                ' the copy keep their old values. An index of -1 or above 7 writes nothing, yet
                ' the copy is still encrypted and saved below.
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSLiveBroad.Text))

            End If

            'Verti Wide
            If ComboBoxCamera.SelectedIndex = 5 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSVertical.Text))
            End If

            'Player
            If ComboBoxCamera.SelectedIndex = 6 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSPlayer.Text))
            End If

            'Blimp
            If ComboBoxCamera.SelectedIndex = 7 Then
                Binaryout1.BaseStream.Position = 196270
                Binaryout1.Write(CByte(TextBoxSYSBlimp.Text))
            End If

        End Using

        ' The copy is read after the Using block has closed it, so all patched bytes are on disk.
        ' The encrypted result overwrites the file at TextBoxPfadSystem. Deleting the copy means
        ' the next save needs a fresh one; if encryption or the write throws, the copy is left in
        ' place.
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
            ' Setting Checked raises CheckedChanged only when the state changes. That handler then
            ' writes "1" back here, which runs this handler again but changes nothing more. Text
            ' "1.0" on a box that is already checked stays as typed.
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

    Private Sub CheckBoxGeneralunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxGeneralunlocked.CheckedChanged
        If CheckBoxGeneralunlocked.Checked = True Then
            ' The Integer 1 becomes the string "1" on assignment. TextBoxGeneralSettings1 follows
            ' the same 1 or 0 but is not read anywhere in this file.
            TextBoxGeneralSettings.Text = 1
            TextBoxGeneralSettings1.Text = 1
        Else
            TextBoxGeneralSettings.Text = 0
            TextBoxGeneralSettings1.Text = 0
        End If
    End Sub

    Private Sub CheckBoxTrainingunlocked_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxTrainingunlocked.CheckedChanged
        If CheckBoxTrainingunlocked.Checked = True Then
            ' Training has only this one text box, with the same 1 or 0 rule as General.
            TextBoxTrainingsSettings.Text = 1
        Else
            TextBoxTrainingsSettings.Text = 0
        End If

    End Sub
    Private Sub TextBoxStadiumSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxStadiumSettings.TextChanged
        ' Here the checked state is tied to 142 instead of 1. Typing 135 into a box that was
        ' checked clears the check, and CheckedChanged then rewrites the text to 134. If the box
        ' was already clear, no event fires and the 135 stays.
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
            ' Checking writes 142 here and 2 to TextBoxStadiumSettings1; clearing writes 134 and
            ' 1. The values written here are the ones TextBoxStadiumSettings_TextChanged tests, so
            ' the pair settles after one round.
            TextBoxStadiumSettings.Text = 142
            TextBoxStadiumSettings1.Text = 2
        Else
            TextBoxStadiumSettings.Text = 134
            TextBoxStadiumSettings1.Text = 1
        End If
    End Sub

    Private Sub TextBoxBallSettings_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxBallSettings.TextChanged
        ' Balls uses the same 1 or 0 rule and round trip as General and Training.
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

    Private Sub CheckBoxImportPES2013Hidden_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxImportPES2013Hidden.CheckedChanged
        ' The dialog opens on every change of the check box, whether it is being checked or
        ' cleared. This handler waits until the dialog closes.
        pes2013_hidden_Cameras.ShowDialog()

    End Sub

    ''' <summary>
    ''' Scroll fires only when the user moves the track bar. Assigning a Value that is already
    ''' current raises no ValueChanged, so each pair of handlers stops after one round. A value
    ''' outside the other control's Minimum to Maximum range throws ArgumentOutOfRangeException.
    ''' </summary>
    Private Sub TrackBarHigh_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHigh.Scroll
        NumericUpDownHeight.Value = TrackBarHigh.Value
    End Sub

    Private Sub NumericUpDownHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHeight.ValueChanged
        ' The Decimal Value is converted to Integer on assignment, rounding halves to even, so 2.5
        ' becomes 2. The same conversion applies to the near, far, angle and modulator pairs
        ' below.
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
        ' Opens the same dialog as CheckBoxImportPES2013Hidden, again on both checking and
        ' clearing.
        pes2013_hidden_Cameras.ShowDialog()

    End Sub

End Class
