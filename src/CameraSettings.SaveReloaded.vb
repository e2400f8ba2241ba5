Imports System.IO

Partial Public Class CameraSettings

    ''' <summary>
    ''' Patches the game data file in place, then patches the temp system copy for the selected
    ''' camera, encrypts it into the system path and deletes the copy. The success message only
    ''' shows if every step before it completes.
    ''' </summary>
    Private Sub RELOADEDToolStripMenuItemSAVE11_Click(sender As Object, e As EventArgs) Handles RELOADEDToolStripMenuItemSAVE11.Click

        ' FileMode.Open requires the file to exist and never truncates it, so only the single
        ' bytes written below change.
        Using Wr As New BinaryWriter(System.IO.File.Open(TextBoxPfad.Text, FileMode.Open))

            ' Each camera block follows one layout: near at height+8, far at height+&H0D. For example,
            ' &H1C05A0A+8 = &H1C05A12 and &H1C05A0A+&H0D = &H1C05A17.
            Wr.BaseStream.Position = &H1C05A0A
            ' CByte accepts only 0 to 255. Text that is not a number throws InvalidCastException, and
            ' a value outside that range throws OverflowException. Either one ends the handler at that
            ' field. Fractions round to even, so "2.5" becomes 2 and "3.5" becomes 4.
            Dim zHeight1 = CByte(TextBoxLiveBroadHeight.Text)
            Wr.Write(zHeight1)

            Wr.BaseStream.Position = &H1C05A12
            Dim zNear1 = CByte(TextBoxLiveBroadNear.Text)
            Wr.Write(zNear1)

            Wr.BaseStream.Position = &H1C05A17
            Dim zFar1 = CByte(TextBoxLiveBroadFar.Text)
            Wr.Write(zFar1)

            ' The same layout applies here: &H1720A7A+8 = &H1720A82 and &H1720A7A+&H0D = &H1720A87.
            Wr.BaseStream.Position = &H1720A7A
            Dim zHeight2 = CByte(TextBoxVertWideHeight.Text)
            Wr.Write(zHeight2)

            Wr.BaseStream.Position = &H1720A82
            Dim zNear2 = CByte(TextBoxVertWideNear.Text)
            Wr.Write(zNear2)

            Wr.BaseStream.Position = &H1720A87
            Dim zFar2 = CByte(TextBoxVertWideFar.Text)
            Wr.Write(zFar2)

            Wr.BaseStream.Position = &H1720A9E
            Dim zHeight3 = CByte(TextBoxPlayHeight.Text)
            Wr.Write(zHeight3)

            Wr.BaseStream.Position = &H1720AA6
            Dim zNear3 = CByte(TextBoxPlayNear.Text)
            Wr.Write(zNear3)

            Wr.BaseStream.Position = &H1720AAB
            Dim zFar3 = CByte(TextBoxPlayFar.Text)
            Wr.Write(zFar3)

            Wr.BaseStream.Position = &H1720E0A
            Dim zHeight4 = CByte(TextBoxNormalBlimpHeight.Text)
            Wr.Write(zHeight4)

            Wr.BaseStream.Position = &H1720E12
            Dim zNear4 = CByte(TextBoxNormalBlimpNear.Text)
            Wr.Write(zNear4)

            Wr.BaseStream.Position = &H1720E17
            Dim zFar4 = CByte(TextBoxNormalBlimpFar.Text)
            Wr.Write(zFar4)


            ' The angle sits at height+&H18, for example &H1C05A0A+&H18 = &H1C05A22. The modulator is
            ' the byte right after the angle.
            Wr.BaseStream.Position = &H1C05A22                'Angle
            Dim aAngle1 = CByte(TextBoxAngleLiveBroad.Text)
            Wr.Write(aAngle1)

            Wr.BaseStream.Position = &H1720A92
            Dim aAngle2 = CByte(TextBoxAngleVertiWide.Text)
            Wr.Write(aAngle2)

            Wr.BaseStream.Position = &H1720AB6
            Dim aAngle3 = CByte(TextBoxAnglePlayer.Text)
            Wr.Write(aAngle3)

            Wr.BaseStream.Position = &H1720E22
            Dim aAngle4 = CByte(TextBoxAngleBlimp.Text)
            Wr.Write(aAngle4)


            'Modulator 2014

            Wr.BaseStream.Position = &H1C05A23
            ' The modulator is written one byte after the angle, at &H1C05A22+1.
            Dim m2 = CByte(TextBoxModulatorLiveBroad.Text)
            Wr.Write(m2)
            '-----------------'


            Wr.BaseStream.Position = &H1720A93
            Dim m4 = CByte(TextBoxModulatorVertiWide.Text)
            Wr.Write(m4)

            Wr.BaseStream.Position = &H1720AB7
            Dim m5 = CByte(TextBoxModulatorPlayer.Text)
            Wr.Write(m5)

            Wr.BaseStream.Position = &H1720E23
            Dim m3 = CByte(TextBoxModulatorBlimp.Text)
            Wr.Write(m3)
            '-----------------'

        End Using


        'SystemFile
        Using Wr7 As New BinaryWriter(System.IO.File.Open(Application.StartupPath + "/data/temp/system.bin.bak", FileMode.Open))
            ' The system copy must already exist at the temp path, because FileMode.Open throws
            ' otherwise. Only the branch that matches the selected index runs. With no selection (-1)
            ' or an index above 7, nothing is patched, but the copy is still encrypted and saved.
            If ComboBoxCamera.SelectedIndex = 0 Then
                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB01 = CByte(TextBoxSYSMidRange.Text)
                Wr7.Write(zSYSB01)

                ' Far, height and angle sit at &H2FEB0 to &H2FEB2. &H2FEAF is never written.
                Wr7.BaseStream.Position = &H2FEB0
                Dim zZAR1 = CByte(TextBoxMidRangeFar.Text)
                Wr7.Write(zZAR1)

                Wr7.BaseStream.Position = &H2FEB1
                Dim zHZAR1 = CByte(TextBoxMidRangeHeight.Text)
                Wr7.Write(zHZAR1)


                Wr7.BaseStream.Position = &H2FEB2
                Dim zAZAR1 = CByte(TextBoxAngleMidRange.Text)
                Wr7.Write(zAZAR1)
            End If

            If ComboBoxCamera.SelectedIndex = 1 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB02 = CByte(TextBoxSYSLong.Text)
                Wr7.Write(zSYSB02)

                Wr7.BaseStream.Position = &H2FEB0
                Dim zZAR2 = CByte(TextBoxLongFar.Text)
                Wr7.Write(zZAR2)

                Wr7.BaseStream.Position = &H2FEB1
                Dim zHZAR2 = CByte(TextBoxLongHeight.Text)
                Wr7.Write(zHZAR2)

                Wr7.BaseStream.Position = &H2FEB2
                Dim zAZAR2 = CByte(TextBoxAnglelLong.Text)
                Wr7.Write(zAZAR2)

            End If

            If ComboBoxCamera.SelectedIndex = 2 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB03 = CByte(TextBoxSYSWide.Text)
                Wr7.Write(zSYSB03)

                Wr7.BaseStream.Position = &H2FEB0
                Dim zZAR3 = CByte(TextBoxNormalWideFar.Text)
                Wr7.Write(zZAR3)

                Wr7.BaseStream.Position = &H2FEB1
                Dim zHZAR3 = CByte(TextBoxNormalWideHeight.Text)
                Wr7.Write(zHZAR3)

                Wr7.BaseStream.Position = &H2FEB2
                Dim zAZAR3 = CByte(TextBoxAngleWide.Text)
                Wr7.Write(zAZAR3)

            End If

            If ComboBoxCamera.SelectedIndex = 3 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB04 = CByte(TextBoxSYSPitchSide.Text)
                Wr7.Write(zSYSB04)

                Wr7.BaseStream.Position = &H2FEB0
                Dim zZAR4 = CByte(TextBoxPitchFar.Text)
                Wr7.Write(zZAR4)

                Wr7.BaseStream.Position = &H2FEB1
                Dim zHZAR4 = CByte(TextBoxPitchHeight.Text)
                Wr7.Write(zHZAR4)


                Wr7.BaseStream.Position = &H2FEB2
                Dim zAZAR4 = CByte(TextBoxAnglePitch.Text)
                Wr7.Write(zAZAR4)


            End If

            ' Indexes 4 to 7 patch only &H2FEAE. Bytes &H2FEB0 to &H2FEB2 keep whatever the copy
            ' already holds.
            If ComboBoxCamera.SelectedIndex = 4 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB05 = CByte(TextBoxSYSLiveBroad.Text)
                Wr7.Write(zSYSB05)


            End If
            If ComboBoxCamera.SelectedIndex = 5 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB06 = CByte(TextBoxSYSVertical.Text)
                Wr7.Write(zSYSB06)


            End If

            If ComboBoxCamera.SelectedIndex = 6 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB07 = CByte(TextBoxSYSPlayer.Text)
                Wr7.Write(zSYSB07)


            End If

            If ComboBoxCamera.SelectedIndex = 7 Then

                Wr7.BaseStream.Position = &H2FEAE
                Dim zSYSB08 = CByte(TextBoxSYSBlimp.Text)
                Wr7.Write(zSYSB08)


            End If

            ' Close must come before ReadAllBytes. File.Open opens with no sharing, so reading while
            ' the writer is still open would fail. Closing also flushes the buffered bytes, so the
            ' read sees them.
        End Using

        Dim SystemFileToCode As Byte() = System.IO.File.ReadAllBytes(Application.StartupPath + "/data/temp/system.bin.bak")
        Dim EnCodedCnv As Byte() = BinFileUtility.BinFile.encryptFile(SystemFileToCode)
        ' WriteAllBytes creates or overwrites the target, replacing its whole content with the
        ' encrypted bytes.
        System.IO.File.WriteAllBytes(TextBoxPfadSystem.Text, EnCodedCnv)

        ' Removing the copy means the next save needs a fresh one at this path. If an earlier step
        ' throws, this line is not reached and the copy stays.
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
