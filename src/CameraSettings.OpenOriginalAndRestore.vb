' Reads and patches single bytes at fixed offsets inside an executable chosen by the user, so
' camera height, near, far, angle and modulator values can be edited through text boxes on this
' form. The open handler fills those boxes and records the file path in TextBoxPfad. The save and
' restore handlers later reopen that path and write in place, so the open handler must run first
' or TextBoxPfad must already hold a valid path. Restore writes a listed byte table at a base
' offset chosen by the checked version boxes, and a separate pair of buttons dumps a 76-byte block
' to a text file. Angle and modulator boxes also mirror into shared numeric controls when the
' camera combo box names their camera type.
Imports System.IO

Partial Public Class CameraSettings


    ''' <summary>
    ''' Writes each text box back as one byte at a fixed position in the file named by TextBoxPfad,
    ''' overwriting in place. Every camera record here has the same layout: height at its start,
    ''' near at +8, far at +13, angle at +24 and modulator at +25. For Wide that gives 17890390,
    ''' 17890398, 17890403, 17890414 and 17890415. Record starts are 76 bytes apart for Long
    ''' 17890314, Wide 17890390, Pitch 17890466 and Blimp 17890542, then 152 apart for VertWide,
    ''' LiveBroad and MidRange.
    ''' </summary>
    Private Sub SaveEXECrackedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' FileMode.Open requires the file to exist. The Using block disposes the writer, flushing
        ' and closing the stream even when a conversion below throws.
        Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
            writer.BaseStream.Position = 17890390
            ' Assigning Text to a Byte relies on implicit string conversion. "200" becomes 200,
            ' and "12.6" rounds to 13. Empty, non-numeric or out-of-range text such as "300"
            ' throws, which keeps the bytes already written and skips the confirmation message.
            Dim heightNormalWide As Byte = Me.TextBoxNormalWideHeight.Text
            writer.Write(heightNormalWide)
            writer.BaseStream.Position = 17890398
            Dim nearNormalWide As Byte = Me.TextBoxNormalwideNear.Text
            writer.Write(nearNormalWide)
            writer.BaseStream.Position = 17890403
            Dim farNormalWide As Byte = Me.TextBoxNormalWideFar.Text
            writer.Write(farNormalWide)

            writer.BaseStream.Position = 17890542
            Dim heightNormalBlimp As Byte = Me.TextBoxNormalBlimpHeight.Text
            writer.Write(heightNormalBlimp)
            writer.BaseStream.Position = 17890550
            Dim nearNormalBlimp As Byte = Me.TextBoxNormalBlimpNear.Text
            writer.Write(nearNormalBlimp)
            writer.BaseStream.Position = 17890555
            Dim farNormalBlimp As Byte = Me.TextBoxNormalBlimpFar.Text
            writer.Write(farNormalBlimp)

            ' The pitch-side record is filled from the TextBoxPitch boxes and starts 76 bytes
            ' after Wide.
            writer.BaseStream.Position = 17890466
            Dim heightNormalSide As Byte = Me.TextBoxPitchHeight.Text
            writer.Write(heightNormalSide)
            writer.BaseStream.Position = 17890474
            Dim nearNormalSide As Byte = Me.TextBoxPitchNear.Text
            writer.Write(nearNormalSide)
            writer.BaseStream.Position = 17890479
            Dim farNormalSide As Byte = Me.TextBoxPitchFar.Text
            writer.Write(farNormalSide)


            writer.BaseStream.Position = 17890694
            Dim heightVertWide As Byte = Me.TextBoxVertWideHeight.Text
            writer.Write(heightVertWide)
            writer.BaseStream.Position = 17890702
            Dim nearVertWide As Byte = Me.TextBoxVertWideNear.Text
            writer.Write(nearVertWide)
            writer.BaseStream.Position = 17890707
            Dim farVertWide As Byte = Me.TextBoxVertWideFar.Text
            writer.Write(farVertWide)

            writer.BaseStream.Position = 17890846
            Dim heightLiveBroad As Byte = Me.TextBoxLiveBroadHeight.Text
            writer.Write(heightLiveBroad)
            writer.BaseStream.Position = 17890854
            Dim nearLiveBroad As Byte = Me.TextBoxLiveBroadNear.Text
            writer.Write(nearLiveBroad)
            writer.BaseStream.Position = 17890859
            Dim farLiveBroad As Byte = Me.TextBoxLiveBroadFar.Text
            writer.Write(farLiveBroad)

            writer.BaseStream.Position = 17890998
            Dim heightMidRange As Byte = Me.TextBoxMidRangeHeight.Text
            writer.Write(heightMidRange)
            writer.BaseStream.Position = 17891006
            Dim nearMidRange As Byte = Me.TextBoxMidRangeNear.Text
            writer.Write(nearMidRange)
            writer.BaseStream.Position = 17891011
            Dim farMidRange As Byte = Me.TextBoxMidRangeFar.Text
            writer.Write(farMidRange)

            ' Long starts 76 bytes before Wide, making it the lowest record start written here.
            writer.BaseStream.Position = 17890314
            Dim heightLong As Byte = Me.TextBoxLongHeight.Text
            writer.Write(heightLong)
            writer.BaseStream.Position = 17890322
            Dim nearLong As Byte = Me.TextBoxLongNear.Text
            writer.Write(nearLong)
            writer.BaseStream.Position = 17890327
            Dim farLong As Byte = Me.TextBoxLongFar.Text
            writer.Write(farLong)

            writer.BaseStream.Position = 17890414
            ' Angles sit at +24 in each record. For example, Pitch is at 17890466 + 24 = 17890490
            ' and Long at 17890314 + 24 = 17890338.
            Dim AngleWide As Byte = Me.TextBoxAngleWide.Text
            writer.Write(AngleWide)
            writer.BaseStream.Position = 17890566
            Dim AngleBlimp As Byte = Me.TextBoxAngleBlimp.Text
            writer.Write(AngleBlimp)
            writer.BaseStream.Position = 17890490
            Dim AnglePitch As Byte = Me.TextBoxAnglePitch.Text
            writer.Write(AnglePitch)
            writer.BaseStream.Position = 17890338
            Dim AngleLong As Byte = Me.TextBoxAnglelLong.Text
            writer.Write(AngleLong)


            writer.BaseStream.Position = 17890718
            Dim AngleVertiWide As Byte = Me.TextBoxAngleVertiWide.Text
            writer.Write(AngleVertiWide)
            ' The player's record is not among the heights above; its angle stands apart, with its
            ' modulator in the byte after it.
            writer.BaseStream.Position = 17505274
            Dim AnglePlayer As Byte = Me.TextBoxAnglePlayer.Text
            writer.Write(AnglePlayer)
            writer.BaseStream.Position = 17890870
            Dim AngleLiveBroad As Byte = Me.TextBoxAngleLiveBroad.Text
            writer.Write(AngleLiveBroad)
            writer.BaseStream.Position = 17891022
            Dim AngleMidRange As Byte = Me.TextBoxAngleMidRange.Text
            writer.Write(AngleMidRange)



            'Modulator
            writer.BaseStream.Position = 17890415
            ' Each modulator lands one byte after its angle, so every angle and modulator pair
            ' forms two adjacent bytes, such as 17890414 and 17890415 for Wide.
            Dim ModulatorWide As Byte = Me.TextBoxModulatorWide.Text
            writer.Write(ModulatorWide)
            writer.BaseStream.Position = 17890567
            Dim ModulatorBlimp As Byte = Me.TextBoxModulatorBlimp.Text
            writer.Write(ModulatorBlimp)
            writer.BaseStream.Position = 17890491
            Dim ModulatorPitch As Byte = Me.TextBoxModulatorPitch.Text
            writer.Write(ModulatorPitch)
            writer.BaseStream.Position = 17890339
            Dim ModulatorLong As Byte = Me.TextBoxModulatorLong.Text
            writer.Write(ModulatorLong)


            writer.BaseStream.Position = 17890719
            Dim ModulatorVertiWide As Byte = Me.TextBoxModulatorVertiWide.Text
            writer.Write(ModulatorVertiWide)
            writer.BaseStream.Position = 17505275
            Dim ModulatorPlayer As Byte = Me.TextBoxModulatorPlayer.Text
            writer.Write(ModulatorPlayer)
            writer.BaseStream.Position = 17890871
            Dim ModulatorLiveBroad As Byte = Me.TextBoxModulatorLiveBroad.Text
            writer.Write(ModulatorLiveBroad)
            writer.BaseStream.Position = 17891023
            Dim ModulatorMidRange As Byte = Me.TextBoxModulatorMidRange.Text
            writer.Write(ModulatorMidRange)


        End Using
        ' Reached only when every conversion and write above succeeded.
        MessageBox.Show("Settings saved...", "Done...", MessageBoxButtons.OK)
    End Sub


    ''' <summary>
    ''' Reads 76 consecutive bytes, offsets 17418391 through 17418466, from a user-chosen file and
    ''' appends each as a Byte item to ListBoxCameras. The list is not cleared first, so opening
    ''' twice leaves two runs of 76 items. TextBoxPfad is not changed here.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fd As OpenFileDialog = New OpenFileDialog()

        fd.Filter = "Bin-File (*.exe)|*.exe"
        fd.FileName = "*.exe"
        fd.Title = "Datei Öffnen"

        If fd.ShowDialog() = DialogResult.OK Then

            ' The encoding only affects character reads; ReadByte returns raw bytes regardless.
            Using reader As New BinaryReader(fd.OpenFile(), System.Text.Encoding.Default)

                For b As Integer = 0 To 75
                    ' The factor of 1 gives a one-byte stride: b = 0 reads 17418391 and b = 75
                    ' reads 17418466.
                    reader.BaseStream.Position = 17418391 + b * 1
                    ListBoxCameras.Items.Add(reader.ReadByte)
                Next
            End Using

        End If
    End Sub

    ''' <summary>
    ''' Exports ListBoxCameras to Datei.txt in the user's Documents folder, one item per line via
    ''' ToString. The False argument overwrites any existing file rather than appending. Byte items
    ''' print as decimal, so a byte of 37 becomes the line "37", and an empty list yields an empty
    ''' file.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Using sw As New StreamWriter(Path.Combine(My.Computer.FileSystem.SpecialDirectories.MyDocuments, "Datei.txt"), False)
            For i As Integer = 0 To ListBoxCameras.Items.Count - 1
                sw.WriteLine(ListBoxCameras.Items(i).ToString)
            Next
        End Using

    End Sub

    ''' <summary>
    ''' For each checked version box, every item of ListBoxPES12OriginalCameras is written as one
    ''' byte at that box's base offset plus the item's index. The boxes are tested independently, so
    ''' checking several writes the same table at several bases in one click, opening and closing
    ''' the file each time. The confirmation appears even when no box is checked and nothing was
    ''' written.
    ''' </summary>
    Private Sub RestorePES2012CameraToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestorePES2012CameraToolStripMenuItem.Click

        If CheckBoxEXE100org.Checked = True Then
            ' The open handler checks CheckBoxEXE100org, so after a load this block runs unless
            ' the user changes the boxes.
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ' In a single-selection list box, selecting item j makes SelectedIndex and
                    ' Text refer to it, so the inner loop runs once with i = j. For example, item
                    ' 3 reading "40" puts byte 40 at 17582226 + 3 = 17582229. The last item stays
                    ' selected afterwards.
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17582226 + i * 1
                        ' CByte throws on non-numeric text or values outside 0 to 255, which ends
                        ' the whole handler and keeps the earlier writes.
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If


        'pes2012 100 org
        If CheckBoxEXE110org.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17713626 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If

        'pes2012 110 org

        If CheckBoxEXE120org.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17710554 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If
        'pes2012 120 org

        If CheckBoxEXE130org.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17697938 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If
        'pes2012 130 org

        If CheckBoxEXE140org.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17747114 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If

        'pes2012 140 org
        '''''' pes2012 cracked 100
        If CheckBoxEXE100cracked1.Checked = True Then
            ' Each cracked base sits 3072 below its matching org base, as in 17713626 versus
            ' 17710554 for 110. CheckBoxEXE100cracked1 follows that rule with 17579154.
            ' CheckBoxEXE100cracked reuses the org base 17582226.
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17579154 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If


        'pes2012 100
        If CheckBoxEXE100cracked.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17582226 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If


        'pes2012 110
        If CheckBoxEXE110cracked.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        ' This base, 17710554, equals the one used for CheckBoxEXE120org, so
                        ' either box writes the same bytes.
                        writer.BaseStream.Position = 17710554 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If

        'pes2012 120
        If CheckBoxEXE120cracked.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17707482 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If

        'pes2012 130
        If CheckBoxEXE130cracked.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17694866 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If

        'pes2012 140
        If CheckBoxEXE140cracked.Checked = True Then
            Using writer As New BinaryWriter(File.Open(TextBoxPfad.Text, FileMode.Open))
                Dim i As Integer

                For j As Integer = 0 To ListBoxPES12OriginalCameras.Items.Count - 1
                    ListBoxPES12OriginalCameras.SetSelected(j, True)
                    For i = ListBoxPES12OriginalCameras.SelectedIndex() To ListBoxPES12OriginalCameras.SelectedIndex()
                        writer.BaseStream.Position = 17744042 + i * 1
                        writer.Write(CByte(ListBoxPES12OriginalCameras.Text))
                    Next
                Next
            End Using
        End If


        ' Shown whenever the checked blocks finish without an exception.
        MessageBox.Show("PES 2013 Cameras restored...", "Done...", MessageBoxButtons.OK)

    End Sub

    '---- PES2014 ---

    Private Sub TextBoxAngleWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAngleWide.TextChanged
        ' Copies the Wide angle into the shared angle control only when the combo text matches
        ' this exact string. Edits made while another camera type is shown leave the control
        ' unchanged.
        If ComboBoxCamera.Text = "Camera Type: Wide" Then
            Me.NumericUpDownCameraAngel.Text = Me.TextBoxAngleWide.Text
        End If
    End Sub

    Private Sub TextBoxAngleBlimp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAngleBlimp.TextChanged
        If ComboBoxCamera.Text = "Camera Type: Blimp" Then
            Me.NumericUpDownCameraAngel.Text = Me.TextBoxAngleBlimp.Text
        End If
    End Sub

    Private Sub TextBoxAnglePitch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxAnglePitch.TextChanged
        If ComboBoxCamera.Text = "Camera Type: Pitch Side" Then
            Me.NumericUpDownCameraAngel.Text = Me.TextBoxAnglePitch.Text
        End If
    End Sub

    ''' <summary>
    ''' Modulator boxes follow the same exact-match rule but feed NumericUpDownCameraModulator
    ''' instead.
    ''' </summary>
    Private Sub TextBoxModulatorWide_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxModulatorWide.TextChanged
        If ComboBoxCamera.Text = "Camera Type: Wide" Then
            Me.NumericUpDownCameraModulator.Text = Me.TextBoxModulatorWide.Text
        End If
    End Sub

    Private Sub TextBoxModulatorBlimp_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxModulatorBlimp.TextChanged
        If ComboBoxCamera.Text = "Camera Type: Blimp" Then
            Me.NumericUpDownCameraModulator.Text = Me.TextBoxModulatorBlimp.Text
        End If
    End Sub

    Private Sub TextBoxModulatorPitch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxModulatorPitch.TextChanged
        If ComboBoxCamera.Text = "Camera Type: Pitch Side" Then
            Me.NumericUpDownCameraModulator.Text = Me.TextBoxModulatorPitch.Text
        End If
    End Sub

    ''' <summary>
    ''' Loads a file whose name must match the filter, records its path in TextBoxPfad for the
    ''' writers above, and fills the camera boxes from its offsets. It then asks for system.bin and
    ''' finally enables the editing controls. The menu changes run whenever the first file was
    ''' chosen, whether or not system.bin was.
    ''' </summary>
    Private Sub ToolStripOpen100Original_Click(sender As Object, e As EventArgs) Handles ToolStripOpen100Original.Click

        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd.Filter = "Bin-File (pes2014.exe)|pes2014.exe"
        fd.FileName = "pes2014.exe"

        fd.Title = "Datei Öffnen"


        If fd.ShowDialog() = DialogResult.OK Then
            Dim datei As String = fd.FileName
            TextBoxPfad.Text = datei
            ' Values follow the same record layout as the save handler: height, near +8, far +13,
            ' angle +24 and modulator +25. For example, LiveBroad at 29386250 has its angle at
            ' 29386274 and modulator at 29386275. Assigning a Byte to Text stores its decimal
            ' form.
            Using reader As New BinaryReader(fd.OpenFile(), System.Text.Encoding.Default)

                reader.BaseStream.Position = 29386250
                Me.TextBoxLiveBroadHeight.Text = reader.ReadByte
                reader.BaseStream.Position = 29386258
                Me.TextBoxLiveBroadNear.Text = reader.ReadByte
                reader.BaseStream.Position = 29386263
                Me.TextBoxLiveBroadFar.Text = reader.ReadByte

                reader.BaseStream.Position = 24254074
                Me.TextBoxVertWideHeight.Text = reader.ReadByte
                reader.BaseStream.Position = 24254082
                Me.TextBoxVertWideNear.Text = reader.ReadByte
                reader.BaseStream.Position = 24254087
                Me.TextBoxVertWideFar.Text = reader.ReadByte

                reader.BaseStream.Position = 24254110
                ' The Play record starts 36 bytes after VertWide, at 24254110 versus 24254074.
                Me.TextBoxPlayHeight.Text = reader.ReadByte
                reader.BaseStream.Position = 24254118
                Me.TextBoxPlayNear.Text = reader.ReadByte

                reader.BaseStream.Position = 24254123
                Me.TextBoxPlayFar.Text = reader.ReadByte

                reader.BaseStream.Position = 24254986
                Me.TextBoxNormalBlimpHeight.Text = reader.ReadByte
                reader.BaseStream.Position = 24254994
                Me.TextBoxNormalBlimpNear.Text = reader.ReadByte
                reader.BaseStream.Position = 24254999
                Me.TextBoxNormalBlimpFar.Text = reader.ReadByte

                ' --------------------  Angles  PES '14-----------------------------------

                reader.BaseStream.Position = 29386274
                Me.TextBoxAngleLiveBroad.Text = reader.ReadByte
                reader.BaseStream.Position = 24254098
                Me.TextBoxAngleVertiWide.Text = reader.ReadByte
                reader.BaseStream.Position = 24254134
                Me.TextBoxAnglePlayer.Text = reader.ReadByte
                reader.BaseStream.Position = 24255010
                Me.TextBoxAngleBlimp.Text = reader.ReadByte

                ' --------------------  Modulators  PES '14 -----------------------------------

                reader.BaseStream.Position = 29386275
                Me.TextBoxModulatorLiveBroad.Text = reader.ReadByte
                reader.BaseStream.Position = 24254099
                Me.TextBoxModulatorVertiWide.Text = reader.ReadByte
                reader.BaseStream.Position = 24254135
                Me.TextBoxModulatorPlayer.Text = reader.ReadByte
                reader.BaseStream.Position = 24255011
                Me.TextBoxModulatorBlimp.Text = reader.ReadByte
            End Using

            ' ----------System.bin --------------
            Dim fd2 As OpenFileDialog = New OpenFileDialog()
            fd2.Filter = "Bin-File (system.bin)|system.bin"
            fd2.FileName = "system.bin"
            fd2.Title = "Datei Öffnen"

            If fd2.ShowDialog() = DialogResult.OK Then

                Dim dateiSystem As String = fd2.FileName
                Me.TextBoxPfadSystem.Text = dateiSystem

                ' The bytes are read by path with File.ReadAllBytes and passed to
                ' BinFileUtility.BinFile.decryptFile. The result is written to
                ' data/temp/system.bin.bak under the startup path. WriteAllBytes replaces an
                ' existing file and throws if that folder does not exist.
                Using reader2 As New BinaryReader(fd2.OpenFile(), System.Text.Encoding.Default)
                    Dim asort As Byte()
                    Dim allBytes As Byte()

                    asort = File.ReadAllBytes(TextBoxPfadSystem.Text)
                    allBytes = BinFileUtility.BinFile.decryptFile(asort)
                    File.WriteAllBytes(Application.StartupPath + "/data/temp/system.bin.bak", allBytes)

                End Using
            End If


            'Menü anpassen
            Me.CheckBoxEXE100org.Checked = True
            ' After a load, only the matching save item stays enabled among the save and open menu
            ' items. CheckBoxEXE100org, checked just above, picks the base the restore handler
            ' writes to.
            Me.ToolStripMenuItemSave110.Enabled = False
            Me.OpenEXEOriginalToolStripMenuItem.Enabled = False
            Me.OpenEXECrackedToolStripMenuItem.Enabled = False
            Me.SaveEXEOriginalToolStripMenuItem.Enabled = True
            Me.ToolStripMenuItemSave120.Enabled = False
            Me.ToolStripMenuItemSave130.Enabled = False
            Me.ToolStripMenuItemSave140.Enabled = False
            Me.GroupBoxCameraTye.Enabled = True
            Me.GroupBoxBlur.Enabled = True
            Me.GroupBoxReplay.Enabled = True
            Me.NumericUpDownCameraAngel.Enabled = True

            Me.RestorePES2012CameraToolStripMenuItem.Enabled = True
            Me.BackupPES2012exeToolStripMenuItem.Enabled = True

            ' Setting index 0 throws if ListBoxBlurAUS has no items.
            Me.ListBoxBlurAUS.SelectedIndex = 0
            Me.lblLoadGame.Text = "pes2014 EXE loaded ..."
        End If
    End Sub

    Private Sub ToolStripOpenReloaded1_Click(sender As Object, e As EventArgs) Handles ToolStripOpenReloaded1.Click

    End Sub
End Class
