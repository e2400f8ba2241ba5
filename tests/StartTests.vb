Imports PES2014CameraSettings

Public Class StartTests

    <Fact>
    Sub ProgramStartsOnTheCameraTabWithTheMidRangePreset()
        ' Drops any earlier main window, so Application.Run below builds a new one through the
        ' program's own startup.
        Ui.Reset()
        Dim state As String = Nothing
        Dim timer As New Timer With {.Interval = 100}
        ' The tick runs inside the message loop that Application.Run starts; stopping the timer
        ' first keeps it to a single read of the window.
        AddHandler timer.Tick,
            Sub()
                timer.Stop()
                Dim shown = Application.OpenForms.OfType(Of CameraSettings).Single()
                state = String.Join("|", shown.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text)) &
                    "; " & shown.ComboBoxCamera.Text &
                    " " & shown.NumericUpDownHeight.Text & "/" & shown.NumericUpDownFarSide.Text & "/" & shown.NumericUpDownCameraAngel.Text &
                    "; save " & shown.SaveEXEOriginalToolStripMenuItem.Enabled & " " & shown.SaveEXECrackedToolStripMenuItem.Enabled &
                    "; tools " & shown.RestorePES2012CameraToolStripMenuItem.Enabled & " " & shown.BackupPES2012exeToolStripMenuItem.Enabled
                ' Closing the main window ends Application.Run, which is what lets the test go on
                ' to its assertion.
                shown.Close()
            End Sub
        timer.Start()
        Global.PES2014CameraSettings.My.MyProject.Application.Run(New String() {})
        timer.Dispose()

        ' One tab, the Mid Range preset at 10/9/9, and both save entries and both tool entries
        ' disabled before any exe is opened.
        Assert.Equal("Camera Settings; Camera Type: Mid Range 10/9/9; save False False; tools False False", state)
    End Sub

    <Fact>
    Sub CloseEndsTheProgram()
        Ui.Reset()
        Ui.Main().CloseToolStripMenuItem.PerformClick()

        Assert.Empty(Application.OpenForms)
    End Sub
End Class
