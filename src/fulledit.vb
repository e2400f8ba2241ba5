''' <summary>
''' Edits one of four camera presets held as text in text boxes on the CameraSettings form, and the
''' preset is chosen in ComboBoxCamera. Choosing a preset copies its five values into the
''' NumericUpDown boxes, caps every box and trackbar at 255, and points the preview picture on
''' CameraSettings at a matching image. Each trackbar and its NumericUpDown are paired: the Scroll
''' and ValueChanged handlers copy the value one way each, so both always show the same number.
''' ButtonAccept writes the five boxes back into the chosen preset's text boxes, switches which
''' CameraSettings button is enabled, and closes the form. Load picks index 0, which raises the
''' combo handler, so the first preset is shown before the user edits anything.
''' </summary>
Public Class fulledit

    ''' <summary>
    ''' Each index from 0 to 3 loads the same five controls from its own group of CameraSettings
    ''' text boxes; any other index, including -1 for no selection, leaves the controls unchanged.
    ''' The index-to-text-box mapping here must match the one in ButtonAccept_Click, or an accepted
    ''' edit is stored under a different preset than the one it was loaded from.
    ''' </summary>
    Private Sub ComboBoxCamera_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxCamera.SelectedIndexChanged
        If Me.ComboBoxCamera.SelectedIndex = 0 Then
            ' All four branches make these controls visible, so switching presets always shows the
            ' near-side and modulator rows.
            Me.NumericUpDownNearSide.Visible = True
            Me.TrackBarNear.Visible = True
            Me.LabelNear.Visible = True
            Me.NumericUpDownCameraModulator.Visible = True
            Me.TrackBarModulator.Visible = True
            Me.Label1.Visible = True
            ' The preset text is copied as it stands, with no range check at this point; the
            ' maxima below are then set to 255 for the preset.
            Me.NumericUpDownHeight.Text = CameraSettings.TextBoxMidRangeHeight.Text
            Me.NumericUpDownNearSide.Text = CameraSettings.TextBoxMidRangeNear.Text
            Me.NumericUpDownFarSide.Text = CameraSettings.TextBoxMidRangeFar.Text
            Me.NumericUpDownCameraAngel.Text = CameraSettings.TextBoxAngleMidRange.Text
            Me.NumericUpDownCameraModulator.Text = CameraSettings.TextBoxModulatorMidRange.Text
            ' The NumericUpDown and TrackBar maxima are kept equal because each ValueChanged
            ' handler writes its value straight into a TrackBar, and a TrackBar throws if Value is
            ' set above its Maximum; a box allowed 300 against a trackbar capped at 255 would fail
            ' on the first change.
            Me.NumericUpDownHeight.Maximum = 255
            Me.NumericUpDownNearSide.Maximum = 255
            Me.NumericUpDownFarSide.Maximum = 255
            Me.NumericUpDownCameraAngel.Maximum = 255
            Me.NumericUpDownCameraModulator.Maximum = 255
            Me.TrackBarHigh.Maximum = 255
            Me.TrackBarNear.Maximum = 255
            Me.TrackBarFar.Maximum = 255
            Me.TrackBarAngle.Maximum = 255
            Me.TrackBarModulator.Maximum = 255
            ' The preview image is read from the data\pic folder under the application's start
            ' folder, and the file name is chosen by the preset.
            CameraSettings.PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Mid Range.jpg"
        End If
        If Me.ComboBoxCamera.SelectedIndex = 1 Then
            Me.NumericUpDownNearSide.Visible = True
            Me.TrackBarNear.Visible = True
            Me.LabelNear.Visible = True
            Me.NumericUpDownCameraModulator.Visible = True
            Me.TrackBarModulator.Visible = True
            Me.Label1.Visible = True
            Me.NumericUpDownHeight.Text = CameraSettings.TextBoxLongHeight.Text
            Me.NumericUpDownNearSide.Text = CameraSettings.TextBoxLongNear.Text
            Me.NumericUpDownFarSide.Text = CameraSettings.TextBoxLongFar.Text
            Me.NumericUpDownCameraAngel.Text = CameraSettings.TextBoxAnglelLong.Text
            Me.NumericUpDownCameraModulator.Text = CameraSettings.TextBoxModulatorLong.Text
            Me.NumericUpDownHeight.Maximum = 255
            Me.NumericUpDownNearSide.Maximum = 255
            Me.NumericUpDownFarSide.Maximum = 255
            Me.NumericUpDownCameraAngel.Maximum = 255
            Me.NumericUpDownCameraModulator.Maximum = 255
            Me.TrackBarHigh.Maximum = 255
            Me.TrackBarNear.Maximum = 255
            Me.TrackBarFar.Maximum = 255
            Me.TrackBarAngle.Maximum = 255
            Me.TrackBarModulator.Maximum = 255
            CameraSettings.PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Long.jpg"
        End If
        If Me.ComboBoxCamera.SelectedIndex = 2 Then
            Me.NumericUpDownNearSide.Visible = True
            Me.TrackBarNear.Visible = True
            Me.LabelNear.Visible = True
            Me.NumericUpDownCameraModulator.Visible = True
            Me.TrackBarModulator.Visible = True
            Me.Label1.Visible = True
            Me.NumericUpDownHeight.Text = CameraSettings.TextBoxNormalWideHeight.Text
            Me.NumericUpDownNearSide.Text = CameraSettings.TextBoxNormalwideNear.Text
            Me.NumericUpDownFarSide.Text = CameraSettings.TextBoxNormalWideFar.Text
            Me.NumericUpDownCameraAngel.Text = CameraSettings.TextBoxAngleWide.Text
            Me.NumericUpDownCameraModulator.Text = CameraSettings.TextBoxModulatorWide.Text
            Me.NumericUpDownHeight.Maximum = 255
            Me.NumericUpDownNearSide.Maximum = 255
            Me.NumericUpDownFarSide.Maximum = 255
            Me.NumericUpDownCameraAngel.Maximum = 255
            Me.NumericUpDownCameraModulator.Maximum = 255
            Me.TrackBarHigh.Maximum = 255
            Me.TrackBarNear.Maximum = 255
            Me.TrackBarFar.Maximum = 255
            Me.TrackBarAngle.Maximum = 255
            Me.TrackBarModulator.Maximum = 255
            CameraSettings.PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Wide.jpg"
        End If
        If Me.ComboBoxCamera.SelectedIndex = 3 Then
            Me.NumericUpDownNearSide.Visible = True
            Me.TrackBarNear.Visible = True
            Me.LabelNear.Visible = True
            Me.NumericUpDownCameraModulator.Visible = True
            Me.TrackBarModulator.Visible = True
            Me.Label1.Visible = True
            Me.NumericUpDownHeight.Text = CameraSettings.TextBoxPitchHeight.Text
            Me.NumericUpDownNearSide.Text = CameraSettings.TextBoxPitchNear.Text
            Me.NumericUpDownFarSide.Text = CameraSettings.TextBoxPitchFar.Text
            Me.NumericUpDownCameraAngel.Text = CameraSettings.TextBoxAnglePitch.Text
            Me.NumericUpDownCameraModulator.Text = CameraSettings.TextBoxModulatorPitch.Text
            Me.NumericUpDownHeight.Maximum = 255
            Me.NumericUpDownNearSide.Maximum = 255
            Me.NumericUpDownFarSide.Maximum = 255
            Me.NumericUpDownCameraAngel.Maximum = 255
            Me.NumericUpDownCameraModulator.Maximum = 255
            Me.TrackBarHigh.Maximum = 255
            Me.TrackBarNear.Maximum = 255
            Me.TrackBarFar.Maximum = 255
            Me.TrackBarAngle.Maximum = 255
            Me.TrackBarModulator.Maximum = 255
            CameraSettings.PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Pitch Side.jpg"
        End If
    End Sub

    Private Sub fulledit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On a newly opened form the combo starts at -1, so setting 0 raises SelectedIndexChanged
        ' and fills the boxes with the first preset's values.
        Me.ComboBoxCamera.SelectedIndex = 0
        ' Marks the five editable value boxes in yellow.
        Me.NumericUpDownCameraAngel.BackColor = Color.Yellow
        Me.NumericUpDownFarSide.BackColor = Color.Yellow
        Me.NumericUpDownHeight.BackColor = Color.Yellow
        Me.NumericUpDownNearSide.BackColor = Color.Yellow
        Me.NumericUpDownCameraModulator.BackColor = Color.Yellow
    End Sub

    ''' <summary>
    ''' A trackbar only raises Scroll on user input, so this assignment raises
    ''' NumericUpDownHeight_ValueChanged, which writes back the same value; the trackbar does not
    ''' raise Scroll for that, so the update stops after one round.
    ''' </summary>
    Private Sub TrackBarHigh_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarHigh.Scroll
        Me.NumericUpDownHeight.Value = Me.TrackBarHigh.Value
    End Sub

    ''' <summary>
    ''' Convert.ToInt32 rounds the Decimal to the nearest whole number, with ties going to the even
    ''' one: 12.5 becomes 12 and 13.5 becomes 14. If the box shows decimals, the trackbar can
    ''' therefore sit half a step away from the box.
    ''' </summary>
    Private Sub NumericUpDownHeight_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownHeight.ValueChanged
        Me.TrackBarHigh.Value = Convert.ToInt32(Me.NumericUpDownHeight.Value)
    End Sub

    ''' <summary>
    ''' The same two-way pairing as height, for the near-side value.
    ''' </summary>
    Private Sub TrackBarNear_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarNear.Scroll
        Me.NumericUpDownNearSide.Value = Me.TrackBarNear.Value
    End Sub

    Private Sub NumericUpDownNearSide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownNearSide.ValueChanged
        Me.TrackBarNear.Value = Convert.ToInt32(Me.NumericUpDownNearSide.Value)
    End Sub

    ''' <summary>
    ''' The same two-way pairing as height, for the far-side value.
    ''' </summary>
    Private Sub TrackBarFar_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarFar.Scroll
        Me.NumericUpDownFarSide.Value = Me.TrackBarFar.Value
    End Sub

    Private Sub NumericUpDownFarSide_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownFarSide.ValueChanged
        Me.TrackBarFar.Value = Convert.ToInt32(Me.NumericUpDownFarSide.Value)
    End Sub

    ''' <summary>
    ''' Angle pairing: the trackbar drives NumericUpDownCameraAngel, and that box's ValueChanged
    ''' drives the trackbar back.
    ''' </summary>
    Private Sub TrackBarAngle_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarAngle.Scroll
        Me.NumericUpDownCameraAngel.Value = Me.TrackBarAngle.Value
    End Sub

    Private Sub NumericUpDownCameraAngel_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCameraAngel.ValueChanged
        Me.TrackBarAngle.Value = Convert.ToInt32(Me.NumericUpDownCameraAngel.Value)
    End Sub

    ''' <summary>
    ''' The same two-way pairing as height, for the modulator value.
    ''' </summary>
    Private Sub TrackBarModulator_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBarModulator.Scroll
        Me.NumericUpDownCameraModulator.Value = Me.TrackBarModulator.Value
    End Sub

    Private Sub NumericUpDownCameraModulator_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownCameraModulator.ValueChanged
        Me.TrackBarModulator.Value = Convert.ToInt32(Me.NumericUpDownCameraModulator.Value)
    End Sub

    ''' <summary>
    ''' Commits the edit into CameraSettings and closes the form; closing through the window without
    ''' pressing Accept leaves CameraSettings unchanged.
    ''' </summary>
    Private Sub ButtonAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonAccept.Click
        ' After an accepted edit, CameraSettings offers its save button for the full edit and
        ' disables its own accept button.
        CameraSettings.ButtonAccept.Enabled = False
        CameraSettings.ButtonSaveFullEdit.Enabled = True

        ' These branches are the reverse of the load mapping: the Text shown in each box is copied
        ' back into the text box it was loaded from, for the preset still selected in the combo.
        ' If no preset is selected, only the button states change.
        If Me.ComboBoxCamera.SelectedIndex = 0 Then
            ' Text is copied rather than Value, so the stored preset keeps whatever the box
            ' displays, in the same text form it was loaded from.
            CameraSettings.TextBoxMidRangeHeight.Text = Me.NumericUpDownHeight.Text
            CameraSettings.TextBoxMidRangeNear.Text = Me.NumericUpDownNearSide.Text
            CameraSettings.TextBoxMidRangeFar.Text = Me.NumericUpDownFarSide.Text
            CameraSettings.TextBoxAngleMidRange.Text = Me.NumericUpDownCameraAngel.Text
            CameraSettings.TextBoxModulatorMidRange.Text = Me.NumericUpDownCameraModulator.Text
        End If
        If Me.ComboBoxCamera.SelectedIndex = 1 Then
            CameraSettings.TextBoxLongHeight.Text = Me.NumericUpDownHeight.Text
            CameraSettings.TextBoxLongNear.Text = Me.NumericUpDownNearSide.Text
            CameraSettings.TextBoxLongFar.Text = Me.NumericUpDownFarSide.Text
            CameraSettings.TextBoxAnglelLong.Text = Me.NumericUpDownCameraAngel.Text
            CameraSettings.TextBoxModulatorLong.Text = Me.NumericUpDownCameraModulator.Text
        End If
        If Me.ComboBoxCamera.SelectedIndex = 2 Then
            CameraSettings.TextBoxNormalWideHeight.Text = Me.NumericUpDownHeight.Text
            CameraSettings.TextBoxNormalwideNear.Text = Me.NumericUpDownNearSide.Text
            CameraSettings.TextBoxNormalWideFar.Text = Me.NumericUpDownFarSide.Text
            CameraSettings.TextBoxAngleWide.Text = Me.NumericUpDownCameraAngel.Text
            CameraSettings.TextBoxModulatorWide.Text = Me.NumericUpDownCameraModulator.Text
        End If
        If Me.ComboBoxCamera.SelectedIndex = 3 Then
            CameraSettings.TextBoxPitchHeight.Text = Me.NumericUpDownHeight.Text
            CameraSettings.TextBoxPitchNear.Text = Me.NumericUpDownNearSide.Text
            CameraSettings.TextBoxPitchFar.Text = Me.NumericUpDownFarSide.Text
            CameraSettings.TextBoxAnglePitch.Text = Me.NumericUpDownCameraAngel.Text
            CameraSettings.TextBoxModulatorPitch.Text = Me.NumericUpDownCameraModulator.Text
        End If
        ' Closes only this form; the values already written stay in the CameraSettings text boxes.
        Me.Close()
    End Sub
End Class
