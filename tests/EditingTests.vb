Imports PES2014CameraSettings

''' <summary>Camera editing on the main window: the camera type switch and accept.</summary>
Public Class EditingTests

    <Fact>
    Sub PresetTypesHideNearAndModulatorAndStoredTypesLoadTheirBoxes()
        Ui.Reset()
        Dim form = Ui.Main()
        ' Each Player box gets a distinct value so every editor can be matched to its source box.
        form.TextBoxPlayHeight.Text = "200"
        form.TextBoxPlayNear.Text = "30"
        form.TextBoxPlayFar.Text = "40"
        form.TextBoxAnglePlayer.Text = "50"
        form.TextBoxModulatorPlayer.Text = "60"

        ' Index 6 is Player, the same index the RELOADED save maps to TextBoxSYSPlayer.
        form.ComboBoxCamera.SelectedIndex = 6
        Assert.Equal({"200", "30", "40", "50", "60"}, Shown(form))
        Assert.True(form.NumericUpDownNearSide.Visible AndAlso form.TrackBarModulator.Visible)
        ' Stored types allow the full byte range, 0 to 255, on both the height editor and its
        ' slider, the same range CByte accepts on save.
        Assert.Equal(255D, form.NumericUpDownHeight.Maximum)
        Assert.Equal(255, form.TrackBarHigh.Maximum)
        Assert.EndsWith("\data\pic\Player.jpg", form.PictureBox1.ImageLocation)

        ' Index 1 is Long, whose save branch writes only SYS, far, height and angle, so the
        ' editors for near and modulator are expected hidden.
        form.ComboBoxCamera.SelectedIndex = 1
        Assert.Equal({"10", "8", "8"}, {form.NumericUpDownHeight.Text, form.NumericUpDownFarSide.Text, form.NumericUpDownCameraAngel.Text})
        Assert.False(form.NumericUpDownNearSide.Visible OrElse form.TrackBarNear.Visible OrElse form.NumericUpDownCameraModulator.Visible)
        Assert.EndsWith("\data\pic\Long.jpg", form.PictureBox1.ImageLocation)
    End Sub

    <Fact>
    Sub AcceptStoresTheEditorValuesForTheSelectedTypeOnly()
        Ui.Reset()
        Dim form = Ui.Main()
        ' Player's boxes are captured first to prove that accepting another type leaves them
        ' alone.
        Dim player = {form.TextBoxPlayHeight.Text, form.TextBoxPlayNear.Text, form.TextBoxPlayFar.Text}

        ' The values after the index are height, near, far, angle and modulator, the order the
        ' assertion below reads them back.
        Ui.Edit(form, 5, 101, 102, 103, 104, 105)

        ' The far slider follows the accepted far value, 103.
        Assert.Equal(103, form.TrackBarFar.Value)
        Assert.Equal({"101", "102", "103", "104", "105"},
                     {form.TextBoxVertWideHeight.Text, form.TextBoxVertWideNear.Text, form.TextBoxVertWideFar.Text, form.TextBoxAngleVertiWide.Text, form.TextBoxModulatorVertiWide.Text})
        Assert.Equal(player, {form.TextBoxPlayHeight.Text, form.TextBoxPlayNear.Text, form.TextBoxPlayFar.Text})
    End Sub

    <Fact>
    Sub ClearedSwitchBoxesTurnTheirSwitchOff()
        Ui.Reset()
        Dim form = Ui.Main()
        ' Each pair is a text box and the check box it switches.
        Dim switches = {
            Tuple.Create(form.TextBoxReplayShot, form.CheckBoxReplayShot), Tuple.Create(form.TextBoxReplayGoal, form.CheckBoxReplayGoal),
            Tuple.Create(form.TextBoxReplayFoul, form.CheckBoxReplayFoul), Tuple.Create(form.TextBoxReplayOffside, form.CheckBoxReplayOffside),
            Tuple.Create(form.TextBoxBlurEffect, form.CheckBoxBlurEffect), Tuple.Create(form.TextBoxGeneralSettings, form.CheckBoxGeneralunlocked),
            Tuple.Create(form.TextBoxTrainingsSettings, form.CheckBoxTrainingunlocked), Tuple.Create(form.TextBoxStadiumSettings, form.CheckBoxStadiumunlocked),
            Tuple.Create(form.TextBoxBallSettings, form.CheckBoxBallumunlocked)}

        For Each switch In switches
            ' Ticking first means the box can only be off afterwards because its text was cleared.
            switch.Item2.Checked = True
            switch.Item1.Text = ""
            ' The text box name is the failure message, so a failing case names its box.
            Assert.False(switch.Item2.Checked, switch.Item1.Name)
        Next
    End Sub

    ''' <summary>
    ''' Height, near, far, angle and modulator, matching the order of the expected arrays above.
    ''' </summary>
    Private Function Shown(form As CameraSettings) As String()
        Return {form.NumericUpDownHeight.Text, form.NumericUpDownNearSide.Text, form.NumericUpDownFarSide.Text, form.NumericUpDownCameraAngel.Text, form.NumericUpDownCameraModulator.Text}
    End Function
End Class
