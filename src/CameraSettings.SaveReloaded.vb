' Saves camera values typed into the form as single bytes at fixed offsets in two binary files.
' The first writer patches the file named in TextBoxPfad in place, covering height, near, far,
' angle and modulator for four camera groups. The second patches a temporary copy of the system
' file, taking its text boxes from ComboBoxCamera's index. That copy is then read back whole,
' passed through BinFileUtility.BinFile.encryptFile, written to the path in TextBoxPfadSystem and
' deleted.
Imports System.IO

Partial Public Class CameraSettings

    ''' <summary>
    ''' Nothing is rolled back on failure. CByte throws on text that is empty, not numeric or
    ''' outside 0 to 255 (e.g. "256"). Bytes written before that point stay in the file, and all
    ''' later steps, including the system file, are skipped.
    ''' </summary>
    Private Sub RELOADEDToolStripMenuItemSAVE11_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemSAVE11.Click

        ' FileMode.Open requires the file to exist and keeps its length. Each Write overwrites one
        ' byte at the set position, so only the patched bytes change.
        Using Wr As New BinaryWriter(System.IO.File.Open(TextBoxPfad.Text, FileMode.Open))

            ' Each group stores height, near and far at its base, base + 8 and base + 13. Here
            ' 0x1C05A0A + 8 = 0x1C05A12 and 0x1C05A0A + 13 = 0x1C05A17. The same spacing holds for
            ' the bases 0x1720A7A, 0x1720A9E and 0x1720E0A.
            Wr.BaseStream.Position = &H1C05A0A
            Wr.Write(CByte(TextBoxLiveBroadHeight.Text))

            Wr.BaseStream.Position = &H1C05A12
            Wr.Write(CByte(TextBoxLiveBroadNear.Text))

            Wr.BaseStream.Position = &H1C05A17
            Wr.Write(CByte(TextBoxLiveBroadFar.Text))

            Wr.BaseStream.Position = &H1720A7A
            Wr.Write(CByte(TextBoxVertWideHeight.Text))

            Wr.BaseStream.Position = &H1720A82
            Wr.Write(CByte(TextBoxVertWideNear.Text))

            Wr.BaseStream.Position = &H1720A87
            Wr.Write(CByte(TextBoxVertWideFar.Text))

            Wr.BaseStream.Position = &H1720A9E
            Wr.Write(CByte(TextBoxPlayHeight.Text))

            Wr.BaseStream.Position = &H1720AA6
            Wr.Write(CByte(TextBoxPlayNear.Text))

            Wr.BaseStream.Position = &H1720AAB
            Wr.Write(CByte(TextBoxPlayFar.Text))

            Wr.BaseStream.Position = &H1720E0A
            Wr.Write(CByte(TextBoxNormalBlimpHeight.Text))

            Wr.BaseStream.Position = &H1720E12
            Wr.Write(CByte(TextBoxNormalBlimpNear.Text))

            Wr.BaseStream.Position = &H1720E17
            Wr.Write(CByte(TextBoxNormalBlimpFar.Text))


            ' Each angle sits 0x18 past its group's height offset. For example 0x1C05A0A + 0x18 =
            ' 0x1C05A22, and 0x1720E0A + 0x18 = 0x1720E22.
            Wr.BaseStream.Position = &H1C05A22                'Angle
            Wr.Write(CByte(TextBoxAngleLiveBroad.Text))

            Wr.BaseStream.Position = &H1720A92
            Wr.Write(CByte(TextBoxAngleVertiWide.Text))

            Wr.BaseStream.Position = &H1720AB6
            Wr.Write(CByte(TextBoxAnglePlayer.Text))

            Wr.BaseStream.Position = &H1720E22
            Wr.Write(CByte(TextBoxAngleBlimp.Text))


            'Modulator 2014

            Wr.BaseStream.Position = &H1C05A23
            ' Each modulator is the byte right after its group's angle, e.g. 0x1C05A22 + 1 =
            ' 0x1C05A23.
            Wr.Write(CByte(TextBoxModulatorLiveBroad.Text))
            '-----------------'


            Wr.BaseStream.Position = &H1720A93
            Wr.Write(CByte(TextBoxModulatorVertiWide.Text))

            Wr.BaseStream.Position = &H1720AB7
            Wr.Write(CByte(TextBoxModulatorPlayer.Text))

            Wr.BaseStream.Position = &H1720E23
            Wr.Write(CByte(TextBoxModulatorBlimp.Text))
            '-----------------'

        End Using


        'SystemFile
        Using Wr7 As New BinaryWriter(System.IO.File.Open(Application.StartupPath + "/data/temp/system.bin.bak", FileMode.Open))
            ' Every choice writes to the same offsets 0x2FEAE, 0x2FEB0, 0x2FEB1 and 0x2FEB2, so
            ' saving one camera overwrites the values of the camera saved before it. Index -1 or
            ' above 7 writes nothing, yet the copy is still encrypted and saved.
            If ComboBoxCamera.SelectedIndex = 0 Then
                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSMidRange.Text))

                Wr7.BaseStream.Position = &H2FEB0
                Wr7.Write(CByte(TextBoxMidRangeFar.Text))

                Wr7.BaseStream.Position = &H2FEB1
                Wr7.Write(CByte(TextBoxMidRangeHeight.Text))


                Wr7.BaseStream.Position = &H2FEB2
                Wr7.Write(CByte(TextBoxAngleMidRange.Text))
            End If

            If ComboBoxCamera.SelectedIndex = 1 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSLong.Text))

                Wr7.BaseStream.Position = &H2FEB0
                Wr7.Write(CByte(TextBoxLongFar.Text))

                Wr7.BaseStream.Position = &H2FEB1
                Wr7.Write(CByte(TextBoxLongHeight.Text))

                Wr7.BaseStream.Position = &H2FEB2
                Wr7.Write(CByte(TextBoxAnglelLong.Text))

            End If

            If ComboBoxCamera.SelectedIndex = 2 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSWide.Text))

                Wr7.BaseStream.Position = &H2FEB0
                Wr7.Write(CByte(TextBoxNormalWideFar.Text))

                Wr7.BaseStream.Position = &H2FEB1
                Wr7.Write(CByte(TextBoxNormalWideHeight.Text))

                Wr7.BaseStream.Position = &H2FEB2
                Wr7.Write(CByte(TextBoxAngleWide.Text))

            End If

            If ComboBoxCamera.SelectedIndex = 3 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSPitchSide.Text))

                Wr7.BaseStream.Position = &H2FEB0
                Wr7.Write(CByte(TextBoxPitchFar.Text))

                Wr7.BaseStream.Position = &H2FEB1
                Wr7.Write(CByte(TextBoxPitchHeight.Text))


                Wr7.BaseStream.Position = &H2FEB2
                Wr7.Write(CByte(TextBoxAnglePitch.Text))


            End If

            ' Indices 4 to 7 set only the byte at 0x2FEAE. The other three system bytes keep
            ' whatever the copy already held.
            If ComboBoxCamera.SelectedIndex = 4 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSLiveBroad.Text))


            End If
            If ComboBoxCamera.SelectedIndex = 5 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSVertical.Text))


            End If

            If ComboBoxCamera.SelectedIndex = 6 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSPlayer.Text))


            End If

            If ComboBoxCamera.SelectedIndex = 7 Then

                Wr7.BaseStream.Position = &H2FEAE
                Wr7.Write(CByte(TextBoxSYSBlimp.Text))


            End If

        End Using

        ' This read comes after End Using because File.Open locks the copy, so reading it while
        ' the writer is still open would fail. Closing the writer also flushes the patched bytes
        ' to disk.
        Dim SystemFileToCode As Byte() = System.IO.File.ReadAllBytes(Application.StartupPath + "/data/temp/system.bin.bak")
        Dim EnCodedCnv As Byte() = BinFileUtility.BinFile.encryptFile(SystemFileToCode)
        ' WriteAllBytes creates or wholly replaces the target, unlike the in-place patching above.
        System.IO.File.WriteAllBytes(TextBoxPfadSystem.Text, EnCodedCnv)

        ' The copy is deleted only after the encoded file is written. If encryption or writing
        ' throws, the patched copy stays in data/temp.
        My.Computer.FileSystem.DeleteFile(Application.StartupPath + "/data/temp/system.bin.bak")

        'MessageBox
        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)

    End Sub

    Private Sub ToolStripMenuItemOpen120_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemOpen120.Click

    End Sub

    Private Sub ToolStripMenuItemSave120_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemSave120.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemRELOADED12_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemRELOADED12.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemSave12_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemSave12.Click

    End Sub

    Private Sub ToolStripMenuItemOpen130_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemOpen130.Click

    End Sub

    Private Sub ToolStripMenuItemSave130_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemSave130.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemRELOADED13_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemRELOADED13.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemSave13_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemSave13.Click

    End Sub

    Private Sub ToolStripMenuItemOpen140_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemOpen140.Click

    End Sub

    Private Sub ToolStripMenuItemSave140_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItemSave140.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemRELOADED14_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemRELOADED14.Click

    End Sub

    Private Sub RELOADEDToolStripMenuItemSave14_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemSave14.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Process.Start("http://www.fan-portal.example")
    End Sub
End Class
