' Drives a form for editing camera settings: choosing a camera type in the combo box loads that
' type's height, near, far, angle and modulator values into one shared set of NumericUpDown and
' TrackBar controls, and the Accept button copies the edited values back into the per-type text
' boxes that store them. For the types at indices 0 to 3 the loaded values are fixed numbers
' written in the selection handler, while indices 4 to 7 read them from their stored text boxes.
' Replay and blur options are pairs of a check box and a text box whose handlers mirror each
' other, each check state mapped to one fixed number. A menu command copies the file named in
' TextBoxPfad to a .bak file beside it, and other menu items open dialogs or web sites.
Partial Public Class CameraSettings
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Application.Exit ends the whole application's message loop and closes every open form, not
    ''' only this one.
    ''' </summary>
    Private Sub CloseToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        System.Windows.Forms.Application.Exit()
    End Sub

    Private Sub CameraSettings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Removes the page at index 1, so every later page moves down one index; this throws if
        ' the control has fewer than two pages.
        TabControl1.Controls.Remove(TabControl1.TabPages(1))
        ' Changing SelectedIndex from its initial -1 to 0 raises
        ' ComboBoxCamera_SelectedIndexChanged, so the Mid Range values and picture are loaded
        ' before the form is first shown.
        ComboBoxCamera.SelectedIndex = 0
        ' These groups start disabled, so none of their controls accept input until something sets
        ' Enabled back to True.
        GroupBoxCameraTye.Enabled = False
        GroupBoxBlur.Enabled = False
        GroupBoxReplay.Enabled = False

        ' These save and backup items start disabled, so their Click handlers can run only after
        ' an item is enabled again.
        SaveEXEOriginalToolStripMenuItem.Enabled = False
        SaveEXECrackedToolStripMenuItem.Enabled = False

        NumericUpDownCameraAngel.BackColor = Color.Yellow
        NumericUpDownFarSide.BackColor = Color.Yellow
        NumericUpDownHeight.BackColor = Color.Yellow
        NumericUpDownNearSide.BackColor = Color.Yellow
        NumericUpDownCameraModulator.BackColor = Color.Yellow

        RestorePES2012CameraToolStripMenuItem.Enabled = False
        BackupPES2012exeToolStripMenuItem.Enabled = False
    End Sub

    Private Sub PesonlinedeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PesonlinedeToolStripMenuItem.Click
        ' Process.Start given a web address hands it to the shell, which opens it in the default
        ' browser.
        System.Diagnostics.Process.Start("http://www.pes-online.de")

    End Sub

    Private Sub PescornernetToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PescornernetToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://pescorner.net")
    End Sub

    Private Sub ModdingwaycomToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ModdingwaycomToolStripMenuItem.Click
        System.Diagnostics.Process.Start("http://moddingway.com")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' ShowDialog is modal: this handler, and input to this form, wait until the dialog is
        ' closed.
        about.ShowDialog()
    End Sub
    Private Sub ReadmeToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ReadmeToolStripMenuItem.Click
        readme.ShowDialog()
    End Sub
    ''' <summary>
    ''' Each branch is a separate If rather than ElseIf, but the indices differ, so at most one
    ''' runs; with no selection (-1) none runs and the controls keep their previous values.
    ''' </summary>
    Private Sub ComboBoxCamera_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles ComboBoxCamera.SelectedIndexChanged
        If ComboBoxCamera.SelectedIndex = 0 Then                                                            'Mid Range
            ' Integers assigned to Text are turned into strings by Visual Basic's implicit
            ' conversion, which needs Option Strict Off.
            NumericUpDownHeight.Text = 10
            ' The fixed-value types at indices 0 to 3 hide the near and modulator controls, and
            ' their values are not touched here, so whatever was last loaded stays in them.
            NumericUpDownNearSide.Visible = False
            TrackBarNear.Visible = False
            LabelNear.Visible = False
            NumericUpDownFarSide.Text = 9
            NumericUpDownCameraAngel.Text = 9
            NumericUpDownCameraModulator.Visible = False
            TrackBarModulator.Visible = False
            Label1.Visible = False
            ' The picture path is built from the program's start folder, so the image files must
            ' sit in data\pic beneath it; ImageLocation loads the file by that path.
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Mid Range.jpg"
        End If
        If ComboBoxCamera.SelectedIndex = 1 Then                                                            'Long
            NumericUpDownHeight.Text = 10
            NumericUpDownNearSide.Visible = False
            TrackBarNear.Visible = False
            LabelNear.Visible = False
            NumericUpDownFarSide.Text = 8
            NumericUpDownCameraAngel.Text = 8
            NumericUpDownCameraModulator.Visible = False
            TrackBarModulator.Visible = False
            Label1.Visible = False
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Long.jpg"
        End If
        If ComboBoxCamera.SelectedIndex = 2 Then                                                            'wide 
            NumericUpDownHeight.Text = 10
            NumericUpDownNearSide.Visible = False
            TrackBarNear.Visible = False
            LabelNear.Visible = False
            NumericUpDownFarSide.Text = 1
            NumericUpDownCameraAngel.Text = 7
            NumericUpDownCameraModulator.Visible = False
            TrackBarModulator.Visible = False
            Label1.Visible = False
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Wide.jpg"
        End If
        If ComboBoxCamera.SelectedIndex = 3 Then                                                            'Pitch Side
            NumericUpDownHeight.Text = 2
            NumericUpDownNearSide.Visible = False
            TrackBarNear.Visible = False
            LabelNear.Visible = False
            NumericUpDownFarSide.Text = 2
            NumericUpDownCameraAngel.Text = 4
            NumericUpDownCameraModulator.Visible = False
            TrackBarModulator.Visible = False
            Label1.Visible = False
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Pitch Side.jpg"
        End If
        ' Indices 4 to 7 share one pattern: show the near and modulator controls, widen the
        ' ranges, then load the values stored in that type's text boxes.
        If ComboBoxCamera.SelectedIndex = 4 Then                                                            'Live Broadcasting

            NumericUpDownNearSide.Visible = True
            TrackBarNear.Visible = True
            LabelNear.Visible = True
            NumericUpDownCameraModulator.Visible = True
            TrackBarModulator.Visible = True
            Label1.Visible = True

            ' The limits are raised before the stored text is assigned, so a value up to 255 falls
            ' inside the range when it is read; the limits are not lowered again when a type at
            ' index 0 to 3 is chosen later.
            NumericUpDownHeight.Maximum = 255
            NumericUpDownNearSide.Maximum = 255
            NumericUpDownFarSide.Maximum = 255
            NumericUpDownCameraAngel.Maximum = 255
            NumericUpDownCameraModulator.Maximum = 255

            TrackBarHigh.Maximum = 255
            TrackBarNear.Maximum = 255
            TrackBarFar.Maximum = 255
            TrackBarAngle.Maximum = 255
            TrackBarModulator.Maximum = 255

            ' These text boxes are the same ones ButtonAccept_Click writes, so values accepted for
            ' this type come back when it is chosen again.
            NumericUpDownHeight.Text = TextBoxLiveBroadHeight.Text
            NumericUpDownNearSide.Text = TextBoxLiveBroadNear.Text
            NumericUpDownFarSide.Text = TextBoxLiveBroadFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleLiveBroad.Text
            NumericUpDownCameraModulator.Text = TextBoxModulatorLiveBroad.Text
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Live Broadcasting.jpg"
        End If

        ' Same steps as the index 4 branch, but reading the Vertical Wide text boxes.
        If ComboBoxCamera.SelectedIndex = 5 Then                                                            'Vertical Wide
            NumericUpDownNearSide.Visible = True
            TrackBarNear.Visible = True
            LabelNear.Visible = True
            NumericUpDownCameraModulator.Visible = True
            TrackBarModulator.Visible = True
            Label1.Visible = True

            NumericUpDownHeight.Maximum = 255
            NumericUpDownNearSide.Maximum = 255
            NumericUpDownFarSide.Maximum = 255
            NumericUpDownCameraAngel.Maximum = 255
            NumericUpDownCameraModulator.Maximum = 255

            TrackBarHigh.Maximum = 255
            TrackBarNear.Maximum = 255
            TrackBarFar.Maximum = 255
            TrackBarAngle.Maximum = 255
            TrackBarModulator.Maximum = 255

            NumericUpDownHeight.Text = TextBoxVertWideHeight.Text
            NumericUpDownNearSide.Text = TextBoxVertWideNear.Text
            NumericUpDownFarSide.Text = TextBoxVertWideFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleVertiWide.Text
            NumericUpDownCameraModulator.Text = TextBoxModulatorVertiWide.Text
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Vertical Wide.jpg"
        End If
        ' Same steps again, reading the Player text boxes.
        If ComboBoxCamera.SelectedIndex = 6 Then                                                            'Player
            NumericUpDownNearSide.Visible = True
            TrackBarNear.Visible = True
            LabelNear.Visible = True
            NumericUpDownCameraModulator.Visible = True
            TrackBarModulator.Visible = True
            Label1.Visible = True

            NumericUpDownHeight.Maximum = 255
            NumericUpDownNearSide.Maximum = 255
            NumericUpDownFarSide.Maximum = 255
            NumericUpDownCameraAngel.Maximum = 255
            NumericUpDownCameraModulator.Maximum = 255

            TrackBarHigh.Maximum = 255
            TrackBarNear.Maximum = 255
            TrackBarFar.Maximum = 255
            TrackBarAngle.Maximum = 255
            TrackBarModulator.Maximum = 255

            NumericUpDownHeight.Text = TextBoxPlayHeight.Text
            NumericUpDownNearSide.Text = TextBoxPlayNear.Text
            NumericUpDownFarSide.Text = TextBoxPlayFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAnglePlayer.Text
            NumericUpDownCameraModulator.Text = TextBoxModulatorPlayer.Text
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Player.jpg"
        End If
        ' Same steps again, reading the Blimp text boxes.
        If ComboBoxCamera.SelectedIndex = 7 Then                                                            'Blimp
            NumericUpDownNearSide.Visible = True
            TrackBarNear.Visible = True
            LabelNear.Visible = True
            NumericUpDownCameraModulator.Visible = True
            TrackBarModulator.Visible = True
            Label1.Visible = True

            NumericUpDownHeight.Maximum = 255
            NumericUpDownNearSide.Maximum = 255
            NumericUpDownFarSide.Maximum = 255
            NumericUpDownCameraAngel.Maximum = 255
            NumericUpDownCameraModulator.Maximum = 255

            TrackBarHigh.Maximum = 255
            TrackBarNear.Maximum = 255
            TrackBarFar.Maximum = 255
            TrackBarAngle.Maximum = 255
            TrackBarModulator.Maximum = 255

            NumericUpDownHeight.Text = TextBoxNormalBlimpHeight.Text
            NumericUpDownNearSide.Text = TextBoxNormalBlimpNear.Text
            NumericUpDownFarSide.Text = TextBoxNormalBlimpFar.Text
            NumericUpDownCameraAngel.Text = TextBoxAngleBlimp.Text
            NumericUpDownCameraModulator.Text = TextBoxModulatorBlimp.Text
            PictureBox1.ImageLocation = Application.StartupPath + "\data\pic\Blimp.jpg"
        End If
    End Sub


    Private Sub TextBoxNormalWideHeight_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxNormalWideHeight.TextChanged
        ' Matches on the displayed item text rather than the index, so the mirror only works while
        ' the combo box shows exactly this string; a reworded item silently stops it.
        If ComboBoxCamera.Text = "Camera Type: Wide" Then NumericUpDownHeight.Text = TextBoxNormalWideHeight.Text
    End Sub

    Private Sub TextBoxNormalwideNear_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxNormalwideNear.TextChanged
        ' Same exact-text test as the height handler, here mirroring the near value.
        If ComboBoxCamera.Text = "Camera Type: Wide" Then NumericUpDownNearSide.Text = TextBoxNormalwideNear.Text
    End Sub

    Private Sub TextBoxNormalWideFar_TextChanged(sender As Object, e As System.EventArgs) Handles TextBoxNormalWideFar.TextChanged
        ' Same exact-text test again, mirroring the far value.
        If ComboBoxCamera.Text = "Camera Type: Wide" Then NumericUpDownFarSide.Text = TextBoxNormalWideFar.Text
    End Sub

    Private Sub CheckBoximportPES10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoximportPES10.CheckedChanged
        ' CheckedChanged fires on both checking and unchecking, so the dialog opens on every
        ' toggle of the box.
        pes2010_Cameras.ShowDialog()
    End Sub
    Private Sub CheckBoximportPES11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoximportPES11.CheckedChanged
        ' Same as the handler above: every toggle opens this dialog.
        pes2011_Cameras.ShowDialog()
    End Sub

    Private Sub ButtonAccept_Click(sender As Object, e As EventArgs) Handles ButtonAccept.Click

        ' Stores the shared controls' current text into the text boxes of whichever type the combo
        ' box shows, again matched by exact item text; writing the Wide boxes raises their
        ' TextChanged handlers, which copy the same values back into the shared controls.
        If ComboBoxCamera.Text = "Camera Type: Wide" Then

            TextBoxNormalWideHeight.Text = NumericUpDownHeight.Text
            TextBoxNormalwideNear.Text = NumericUpDownNearSide.Text
            TextBoxNormalWideFar.Text = NumericUpDownFarSide.Text
            TextBoxAngleWide.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorWide.Text = NumericUpDownCameraModulator.Text
        End If

        ' Each type has its own If; since the tested strings all differ, at most one block runs
        ' per click.
        If ComboBoxCamera.Text = "Camera Type: Blimp" Then
            TextBoxNormalBlimpHeight.Text = NumericUpDownHeight.Text
            TextBoxNormalBlimpNear.Text = NumericUpDownNearSide.Text
            TextBoxNormalBlimpFar.Text = NumericUpDownFarSide.Text
            TextBoxAngleBlimp.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorBlimp.Text = NumericUpDownCameraModulator.Text
        End If

        If ComboBoxCamera.Text = "Camera Type: Pitch Side" Then
            TextBoxPitchHeight.Text = NumericUpDownHeight.Text
            TextBoxPitchNear.Text = NumericUpDownNearSide.Text
            TextBoxPitchFar.Text = NumericUpDownFarSide.Text
            TextBoxAnglePitch.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorPitch.Text = NumericUpDownCameraModulator.Text
        End If

        ' This test expects the item text "Camera Type: Vertical", so the boxes are written only
        ' when the displayed text is exactly that.
        If ComboBoxCamera.Text = "Camera Type: Vertical" Then
            TextBoxVertWideHeight.Text = NumericUpDownHeight.Text
            TextBoxVertWideNear.Text = NumericUpDownNearSide.Text
            TextBoxVertWideFar.Text = NumericUpDownFarSide.Text
            TextBoxAngleVertiWide.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorVertiWide.Text = NumericUpDownCameraModulator.Text
        End If

        If ComboBoxCamera.Text = "Camera Type: Player" Then
            TextBoxPlayHeight.Text = NumericUpDownHeight.Text
            TextBoxPlayNear.Text = NumericUpDownNearSide.Text
            TextBoxPlayFar.Text = NumericUpDownFarSide.Text
            TextBoxAnglePlayer.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorPlayer.Text = NumericUpDownCameraModulator.Text
        End If

        If ComboBoxCamera.Text = "Camera Type: Live Broadcasting" Then
            TextBoxLiveBroadHeight.Text = NumericUpDownHeight.Text
            TextBoxLiveBroadNear.Text = NumericUpDownNearSide.Text
            TextBoxLiveBroadFar.Text = NumericUpDownFarSide.Text
            TextBoxAngleLiveBroad.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorLiveBroad.Text = NumericUpDownCameraModulator.Text
        End If

        If ComboBoxCamera.Text = "Camera Type: Mid Range" Then
            TextBoxMidRangeHeight.Text = NumericUpDownHeight.Text
            TextBoxMidRangeNear.Text = NumericUpDownNearSide.Text
            TextBoxMidRangeFar.Text = NumericUpDownFarSide.Text
            TextBoxAngleMidRange.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorMidRange.Text = NumericUpDownCameraModulator.Text
        End If

        If ComboBoxCamera.Text = "Camera Type: Long" Then
            TextBoxLongHeight.Text = NumericUpDownHeight.Text
            TextBoxLongNear.Text = NumericUpDownNearSide.Text
            TextBoxLongFar.Text = NumericUpDownFarSide.Text
            TextBoxAnglelLong.Text = NumericUpDownCameraAngel.Text
            TextBoxModulatorLong.Text = NumericUpDownCameraModulator.Text
        End If


        ' The message appears whether or not any block above matched, so it does not confirm that
        ' a value was stored.
        MessageBox.Show("Camera Settings changed..." & vbLf & "Do not forget to save your EXE to apply the change !", "Done...", MessageBoxButtons.OK)

    End Sub

    Private Sub BackupPES2012exeToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BackupPES2012exeToolStripMenuItem.Click
        ' The path comes straight from the text box; an empty or missing path makes CopyFile
        ' throw, and nothing here catches it.
        Dim strFile As String = TextBoxPfad.Text
        ' The True argument overwrites any existing .bak file, so only the latest copy is kept.
        My.Computer.FileSystem.CopyFile(strFile, strFile & ".bak", True)

        MessageBox.Show("PES2014.exe Backup generated ( pes2014.exe.bak )" & vbLf & "You find the Backup in the Game Folder" & vbLf & "Restore: rename pes2014.exe.bak to pes2014.exe", "Done...", MessageBoxButtons.OK)
    End Sub

    Private Sub TextBoxReplayShot_TextChanged(sender As Object, e As EventArgs) Handles TextBoxReplayShot.TextChanged
        ' Val reads the text as a number, so text that is not numeric, including an empty box,
        ' reads as 0 and falls through to "no Replay".
        If Val(TextBoxReplayShot.Text) = 23 Then
            ' When the box is already checked, setting Checked to True raises no CheckedChanged,
            ' so the two handlers do not call each other endlessly.
            CheckBoxReplayShot.Checked = True
            LabelReplayShot.Text = "show Replay"
            Exit Sub
        End If
        ' Unchecking a checked box raises CheckBoxReplayShot_CheckedChanged, which writes 34 here;
        ' for example, with the box checked, typing 5 gives Val 5, the box is unchecked, the text
        ' becomes 34, this handler runs again nested, finds 34 and leaves the box unchecked, so
        ' the typed 5 is replaced by 34.
        CheckBoxReplayShot.Checked = False
        LabelReplayShot.Text = "no Replay"
    End Sub

    Private Sub CheckBoxReplayShot_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxReplayShot.CheckedChanged
        ' Checking writes 23, whose TextChanged handler finds 23 and sets Checked to True again
        ' with no new event; unchecking writes 34 and ends the same way with the box unchecked.
        If CheckBoxReplayShot.Checked Then
            TextBoxReplayShot.Text = 23
        Else
            TextBoxReplayShot.Text = 34
        End If
    End Sub


    ''' <summary>
    ''' Goal replay follows the shot pattern with 79 for checked and 90 for unchecked;
    ''' TextBoxReplayGoal_TextChanged treats only 79 as checked.
    ''' </summary>
    Private Sub CheckBoxReplayGoal_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxReplayGoal.CheckedChanged
        If CheckBoxReplayGoal.Checked Then
            TextBoxReplayGoal.Text = 79
        Else
            TextBoxReplayGoal.Text = 90
        End If
    End Sub

    ''' <summary>
    ''' Foul replay follows the same pattern with 51 and 62, read back by
    ''' TextBoxReplayFoul_TextChanged.
    ''' </summary>
    Private Sub CheckBoxReplayFoul_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxReplayFoul.CheckedChanged
        If CheckBoxReplayFoul.Checked Then
            TextBoxReplayFoul.Text = 51
        Else
            TextBoxReplayFoul.Text = 62
        End If
    End Sub

    ''' <summary>
    ''' Offside sets three text boxes at once, but only TextBoxReplayOffside is read back by a
    ''' handler here, so the other two change only through this check box.
    ''' </summary>
    Private Sub CheckBoxReplayOffside_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxReplayOffside.CheckedChanged
        If CheckBoxReplayOffside.Checked Then
            TextBoxReplayOffside.Text = 139
            TextBoxReplayOffside1.Text = 111
            TextBoxReplayOffside2.Text = 60
        Else
            TextBoxReplayOffside.Text = 150
            TextBoxReplayOffside1.Text = 122
            TextBoxReplayOffside2.Text = 71
        End If
    End Sub

    Private Sub TextBoxReplayGoal_TextChanged(sender As Object, e As EventArgs) Handles TextBoxReplayGoal.TextChanged
        ' Any value other than 79, typed while the box is checked, unchecks it and is then
        ' replaced by 90 through the check box handler.
        If Val(TextBoxReplayGoal.Text) = 79 Then
            CheckBoxReplayGoal.Checked = True
            LabelGoalReplay.Text = "show Replay"
            Exit Sub
        End If
        CheckBoxReplayGoal.Checked = False
        LabelGoalReplay.Text = "no Replay"
    End Sub

    Private Sub TextBoxReplayFoul_TextChanged(sender As Object, e As EventArgs) Handles TextBoxReplayFoul.TextChanged
        ' Only 51 counts as checked; any other value ends up as 62 once the check box handler
        ' writes back.
        If Val(TextBoxReplayFoul.Text) = 51 Then
            CheckBoxReplayFoul.Checked = True
            LabelFoulReplay.Text = "show Replay"
            Exit Sub
        End If
        CheckBoxReplayFoul.Checked = False
        LabelFoulReplay.Text = "no Replay"
    End Sub

    Private Sub TextBoxReplayOffside_TextChanged(sender As Object, e As EventArgs) Handles TextBoxReplayOffside.TextChanged
        ' Only the first of the three offside boxes is tested, so edits to TextBoxReplayOffside1
        ' or TextBoxReplayOffside2 do not change the check box.
        If Val(TextBoxReplayOffside.Text) = 139 Then
            CheckBoxReplayOffside.Checked = True
            LabelOffsideReplay.Text = "show Replay"
            Exit Sub
        End If
        CheckBoxReplayOffside.Checked = False
        LabelOffsideReplay.Text = "no Replay"
    End Sub

    Private Sub TextBoxBlurEffect_TextChanged(sender As Object, e As EventArgs) Handles TextBoxBlurEffect.TextChanged
        ' Same mirroring as the replay pairs: only 15 counts as checked, and other text typed
        ' while checked is replaced by 233 when the check box handler runs.
        If Val(TextBoxBlurEffect.Text) = 15 Then
            CheckBoxBlurEffect.Checked = True
            LabelBlur.Text = "show during Effect"
            Exit Sub
        End If
        CheckBoxBlurEffect.Checked = False
        LabelBlur.Text = "no during Effect"
    End Sub

    Private Sub CheckBoxBlurEffect_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxBlurEffect.CheckedChanged
        ' Writing 15 or 233 raises TextBoxBlurEffect_TextChanged, which sets the label text and
        ' finds the box already in the matching state, so no further event follows.
        If CheckBoxBlurEffect.Checked Then
            TextBoxBlurEffect.Text = 15
        Else
            TextBoxBlurEffect.Text = 233
        End If
    End Sub

End Class
