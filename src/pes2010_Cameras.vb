Imports System.IO

''' <summary>
''' Dialog for choosing which PES 2010 camera lists from CameraSettings are copied into the
''' executable. TextBoxCamera is display only: the import reads the check boxes and the
''' CameraSettings lists, never this text box.
''' </summary>
Public Class pes2010_Cameras

    ''' <summary>
    ''' Patches the executable named in CameraSettings.TextBoxPfad.Text. Each build check box on
    ''' CameraSettings is tested on its own, not as a choice of one. Every ticked build writes its
    ''' own offset set into the same file, in the order the blocks appear. Within a build, each
    ''' ticked camera opens, writes and closes the file separately. If a later step throws, cameras
    ''' already closed stay written.
    ''' </summary>
    Private Sub ButtonImportPES2010_Click(sender As Object, e As EventArgs) Handles ButtonImportPES2010.Click

        ' Every build uses the same layout of 76-byte slots, measured from the Broad1 (TV1) base.
        ' Medium is at +76, Wide +152, Long +228 and Close +304. Broad2 is at +532, VerticalWide
        ' +912 and Player +988. In this build Broad1 starts at 17582303, so Player is at 17582303
        ' + 988 = 17583291. Lists of up to 76 items keep every camera's range apart.
        If CameraSettings.CheckBoxEXE100org.Checked = True Then


            ' When Close is ticked, ListBoxPES10Close is copied to the Close slot, 304 bytes past
            ' this build's Broad1 base: 17582303 + 304 = 17582607.
            If CheckBoxPES2010Close.Checked = True Then


                ' FileMode.Open requires the file at TextBoxPfad.Text to exist and never truncates
                ' it, so every byte outside the written positions keeps its value. File.Open with
                ' only a mode opens for reading and writing with no sharing.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' A list with n items writes n consecutive bytes, from base to base + n - 1. An
                ' empty list writes nothing, but the file is still opened, so the path must still
                ' exist.
                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    ' Visual Basic keeps a local declared inside a loop body without an
                    ' initializer alive across iterations, so value still holds the previous
                    ' item's byte when the next pass starts. The assignment inside the inner loop
                    ' replaces it before every write, so no byte carries over from one item to the
                    ' next.
                    Dim value As Byte
                    ' offset is the inner loop's counter and holds a list index, never a file
                    ' position. The file position is always the slot base plus offset, so an index
                    ' of 0 writes the slot's first byte and index 75 its last.
                    Dim offset As Integer

                    ' Selecting item y is how the loop reaches that item's Text and index. Reading
                    ' SelectedIndex back as y assumes the CameraSettings list box allows only one
                    ' selected item at a time. Each call also moves the visible selection on that
                    ' form, so the last item stays selected after the loop.
                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    ' This inner For runs exactly once, with offset equal to the index just
                    ' selected. The byte for item y therefore goes to base + y. For example, item
                    ' 3 of ListBoxPES10Close in this build lands at 17582607 + 3 = 17582610. The
                    ' "* 1" keeps the stride at one byte per list item.
                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582607 + (offset * 1)
                        ' The list item's text becomes a Byte through Visual Basic's implicit
                        ' String-to-Byte conversion. Text that does not parse as a number throws
                        ' InvalidCastException. A number outside 0 to 255 throws
                        ' OverflowException. Either one leaves the handler before the closing
                        ' message.
                        value = CameraSettings.ListBoxPES10Close.Text
                        ' Writes exactly one byte at the position set above. Position is assigned
                        ' again before every write, so the advance after writing is never relied
                        ' on.
                        writer.Write(value)

                    Next
                Next
                ' Closing here flushes this camera's bytes and releases the file. The next ticked
                ' camera opens the same path again, and that open needs the handle to be free.
                writer.Close()

            End If

            ' The Medium slot is the first one after Broad1: 17582303 + 76 = 17582379.
            If CheckBoxPES2010Medium.Checked = True Then


                ' Any writer opened above for the Close camera has been closed by now, so the
                ' exclusive share it held is gone and this second open of the same path can
                ' succeed. If the path names no existing file, File.Open throws
                ' FileNotFoundException here and nothing after it in the handler runs.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' The For bounds are evaluated once, when the loop starts, so Items.Count is fixed
                ' for the whole run. A three-item Medium list makes y take 0, 1 and 2 and writes
                ' 17582379, 17582380 and 17582381.
                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    ' y stays between 0 and Items.Count - 1, so SetSelected never receives an
                    ' index outside the list. An empty list skips this call entirely and leaves
                    ' the CameraSettings selection as it was.
                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    ' Both bounds are the index just selected, so the body runs once with offset
                    ' equal to y. Item 5 of the Medium list lands at 17582379 + 5 = 17582384, one
                    ' byte after item 4.
                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582379 + (offset * 1)
                        ' For a list box, Text is the displayed text of the selected item.
                        ' Whatever the CameraSettings list shows for item y, for example "40", is
                        ' the string that gets converted into the stored byte.
                        value = CameraSettings.ListBoxPES10Medium.Text
                        ' BinaryWriter.Write(Byte) puts out a single byte with no length prefix or
                        ' padding, so one list item always occupies exactly one byte of the slot.
                        writer.Write(value)

                    Next
                Next
                ' BinaryWriter.Close also closes the FileStream it wraps, so this writer cannot be
                ' reused; each camera below builds its own writer from a fresh File.Open.
                writer.Close()

            End If

            ' The Long slot is three slots past Broad1: 17582303 + 228 = 17582531. It lies after
            ' Wide in the file, even though it is written before Wide here.
            If CheckBoxPES2010Long.Checked = True Then


                ' Long is opened and written after Medium and before Wide. While each list holds
                ' at most 76 items the three slots share no byte, so this order does not change
                ' the result in the file.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' An empty ListBoxPES10Long makes this loop run zero times. The file is still
                ' opened and closed, and the Long slot keeps whatever bytes it held before.
                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    ' SetSelected throws ArgumentException when a list box's SelectionMode is
                    ' None, so every CameraSettings list used here must allow selecting an item
                    ' for the import to get past this call.
                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    ' Item 0 of the Long list goes to 17582531 and item 75, the last one that fits
                    ' the slot, to 17582531 + 75 = 17582606, one byte before Close's first byte at
                    ' 17582607.
                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582531 + (offset * 1)
                        ' A list text such as "300" is past the Byte range and throws here. No
                        ' camera after Long in this build, and no later build block, is then
                        ' written, because the exception leaves the whole handler.
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' The Wide slot is two slots past Broad1: 17582303 + 152 = 17582455.
            If CheckBoxPES2010Wide.Checked = True Then


                ' The Wide slot at 17582455 sits between Medium at 17582379 and Long at 17582531.
                ' With 76 items per slot each range ends one byte before the next begins, for
                ' example 17582455 + 75 = 17582530.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' The write order inside every build is Close, Medium, Long, Wide, Broad1, Broad2,
                ' VerticalWide, Player. If a list ever runs past 76 items, the camera written
                ' later wins at any byte where two ranges meet.
                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    ' Item 10 of the Wide list lands at 17582455 + 10 = 17582465 in this build.
                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582455 + (offset * 1)
                        ' The same ListBoxPES10Wide supplies the Wide bytes for every ticked
                        ' build; only the base changes between blocks, so one list is copied to
                        ' several places when several build boxes are ticked.
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 is the lowest offset of the eight in every build. The other seven are
            ' measured from it.
            If CheckBoxPES2010TV1.Checked = True Then


                ' Broad1 is written fifth although it has the lowest offset in the build. The
                ' order only matters where ranges overlap, which they do not while every list
                ' stays within 76 items.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' A Broad1 list longer than 76 items reaches into the Medium slot: item 76 lands
                ' at 17582303 + 76 = 17582379, Medium's first byte, and because Broad1 is written
                ' after Medium that byte ends up holding Broad1's value.
                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582303 + (offset * 1)
                        ' The TV1 check box decides whether this runs, but the bytes come from
                        ' ListBoxPES10Broad1; both names lead to the slot that starts at the
                        ' build's base.
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 is written when its box is ticked, directly or by CheckBoxImportAllPES2010.
            If CheckBoxPES2010TV2.Checked = True Then


                ' Broad2 starts 532 bytes past Broad1. Close ends at +379, so the two 76-byte
                ' slots at +380 and +456 are not written by any camera here while lists stay
                ' within 76 items.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' For a Broad2 list of 76 items the last write lands at 17582835 + 75 = 17582910.
                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582835 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide is 380 bytes past Broad2: 17582835 + 380 = 17583215.
            If CheckBoxPES2010VWide.Checked = True Then


                ' VerticalWide at 17583215 is 912 past Broad1 (17582303 + 912). The four slots
                ' between Broad2's end at +608 and +912 are not written by any camera in this
                ' handler while lists stay within 76 items.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' A 10-item VerticalWide list writes the ten bytes 17583215 through 17583224.
                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17583215 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player is the last slot, 76 bytes past VerticalWide: 17583215 + 76 = 17583291.
            If CheckBoxPES2010Player.Checked = True Then


                ' Player is the last and highest slot of the build. With 76 items its last byte is
                ' 17583291 + 75 = 17583366, which is base + 1063, the far end of everything one
                ' build writes.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' When this loop ends the CheckBoxEXE100org writes are complete. If
                ' CheckBoxEXE110org is also ticked, the next block reopens the same file and
                ' writes the same eight lists again at its own offsets.
                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17583291 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If



        End If

        ' This build's Broad1 base is 131400 bytes above CheckBoxEXE100org's: 17582303 + 131400 =
        ' 17713703. The 76-byte slot pattern is unchanged.
        If CameraSettings.CheckBoxEXE110org.Checked = True Then


            ' Close slot here: 17713703 + 304 = 17714007.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close here starts at 17714007, which is 131400 above the 17582607 used in the
                ' first block; the same list gives the same bytes at both places when both builds
                ' are ticked.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                ' Item 2 of the Close list lands at 17714007 + 2 = 17714009 in this build.
                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17714007 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17713703 + 76 = 17713779, so item y of ListBoxPES10Medium goes to
            ' 17713779 + y.
            If CheckBoxPES2010Medium.Checked = True Then


                ' Each camera still opens the file afresh, so a build block with all eight camera
                ' boxes ticked opens and closes the file eight times in a row.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17713779 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17713703 + 228 = 17713931. A full 76-item list ends at 17714006, one byte
            ' before this build's Close slot.
            If CheckBoxPES2010Long.Checked = True Then


                ' File.Open with no access argument asks for read and write access, so a read-only
                ' file at the path makes this throw UnauthorizedAccessException and stops the
                ' handler.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17713931 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17713703 + 152 = 17713855, so item 0 of ListBoxPES10Wide lands at
            ' 17713855.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17713855 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here is the base itself, 17713703, so item y of ListBoxPES10Broad1 lands at
            ' 17713703 + y.
            If CheckBoxPES2010TV1.Checked = True Then


                ' If another process holds the file open, the no-sharing request fails with
                ' IOException here and none of the remaining cameras or builds are written.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17713703 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 uses the same list in every build block, so ticking several builds copies
            ' ListBoxPES10Broad2 to each build's base + 532.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    ' Broad2 here: 17713703 + 532 = 17714235.
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17714235 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17713703 + 912 = 17714615; item 4 lands at 17714619.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17714615 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17713703 + 988 = 17714691, so a full 76-item list ends at 17714766, the
            ' last byte this build can write.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17714691 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If



        End If

        ' This build's Broad1 base is 128328 bytes above CheckBoxEXE100org's: 17582303 + 128328 =
        ' 17710631. CheckBoxEXE110cracked writes to exactly these offsets.
        If CameraSettings.CheckBoxEXE120org.Checked = True Then


            ' Close slot here: 17710631 + 304 = 17710935.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item 0 goes to 17710935 here, and a 76-item list ends at 17710935 + 75 =
                ' 17711010.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710935 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17710631 + 76 = 17710707, so item 9 of the Medium list lands at
            ' 17710716.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710707 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17710631 + 228 = 17710859; the slot ends at 17710934, one byte before
            ' Close at 17710935.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710859 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17710631 + 152 = 17710783, directly after Medium's slot, which ends at
            ' 17710782.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710783 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here writes from 17710631 upward, 3072 bytes below CheckBoxEXE110org's Broad1
            ' at 17713703.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710631 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17710631 + 532 = 17711163, so item 1 of ListBoxPES10Broad2 lands at
            ' 17711164.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711163 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17710631 + 912 = 17711543; a 76-item list ends at 17711618, one
            ' byte before Player.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711543 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player slot here: 17710631 + 988 = 17711619.
            If CheckBoxPES2010Player.Checked = True Then


                ' This is the last write of this block; a 76-item Player list ends at 17711619 +
                ' 75 = 17711694.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711619 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If



        End If


        ' This build's Broad1 base is 115712 bytes above CheckBoxEXE100org's: 17582303 + 115712 =
        ' 17698015.
        If CameraSettings.CheckBoxEXE130org.Checked = True Then


            ' Close slot here: 17698015 + 304 = 17698319.
            If CheckBoxPES2010Close.Checked = True Then


                ' The Close slot is opened first in this build, as in every block, even though
                ' Broad1 lies lowest in the file.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698319 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17698015 + 76 = 17698091, so item 2 of the Medium list lands at
            ' 17698093.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698091 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17698015 + 228 = 17698243; item 75 lands at 17698318, just below Close at
            ' 17698319.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698243 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17698015 + 152 = 17698167, so item y of ListBoxPES10Wide goes to 17698167
            ' + y.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698167 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here starts at the base, 17698015, so item 3 of ListBoxPES10Broad1 goes to
            ' 17698018.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698015 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17698015 + 532 = 17698547; a 76-item list ends at 17698622.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698547 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17698015 + 912 = 17698927.
            If CheckBoxPES2010VWide.Checked = True Then


                ' VerticalWide item 0 goes to 17698927 and item 75 to 17699002, one byte before
                ' this build's Player slot at 17699003.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17698927 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17698015 + 988 = 17699003, so a full list ends at 17699078.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17699003 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If



        End If


        ' This build's Broad1 base is 164888 bytes above CheckBoxEXE100org's: 17582303 + 164888 =
        ' 17747191. It is the highest base of all the builds.
        If CameraSettings.CheckBoxEXE140org.Checked = True Then


            ' Close slot here: 17747191 + 304 = 17747495.
            If CheckBoxPES2010Close.Checked = True Then


                ' Every offset in this block is above every other build's, so its range from
                ' 17747191 to 17748254 never meets another block's writes while lists stay within
                ' 76 items.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747495 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17747191 + 76 = 17747267, so item y of ListBoxPES10Medium goes to
            ' 17747267 + y.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747267 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17747191 + 228 = 17747419; item 75 lands at 17747494, just below Close at
            ' 17747495.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747419 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17747191 + 152 = 17747343, so item 6 of the Wide list lands at 17747349.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747343 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here: item 0 at 17747191 and item 75 at 17747266, one byte before Medium at
            ' 17747267.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747191 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17747191 + 532 = 17747723.
            If CheckBoxPES2010TV2.Checked = True Then


                ' FileStream lets Position go past the end of the file, and a write there makes
                ' the file longer, so a path to a shorter file does not fail at these offsets but
                ' grows that file to reach them.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17747723 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17747191 + 912 = 17748103, so item 1 of ListBoxPES10VerticalWide
            ' lands at 17748104.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17748103 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17747191 + 988 = 17748179; a 76-item list ends at 17748254, the highest
            ' byte any block in this handler writes.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17748179 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If

        ' Every offset in this block is 3072 below CheckBoxEXE100org's. For Broad1 that is
        ' 17582303 - 3072 = 17579231.
        If CameraSettings.CheckBoxEXE100cracked1.Checked = True Then


            ' Close slot here: 17579231 + 304 = 17579535.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item 0 goes to 17579535 here, and a 76-item list ends at 17579535 + 75 =
                ' 17579610.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579535 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17579231 + 76 = 17579307, so item y of the Medium list goes to 17579307
            ' + y.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579307 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17579231 + 228 = 17579459; item 75 lands at 17579534, one byte below
            ' Close.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579459 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17579231 + 152 = 17579383, so item 2 of ListBoxPES10Wide lands at
            ' 17579385.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579383 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here starts at 17579231, the lowest offset that any block in this handler
            ' writes to.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579231 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17579231 + 532 = 17579763; a 76-item list ends at 17579838.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17579763 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17579231 + 912 = 17580143, so item 5 lands at 17580148.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17580143 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player slot here: 17579231 + 988 = 17580219.
            If CheckBoxPES2010Player.Checked = True Then


                ' This whole block ends at most at 17580219 + 75 = 17580294, which is 2009 bytes
                ' below CheckBoxEXE100org's Broad1 at 17582303, so the writes of the two builds
                ' stay apart.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17580219 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If


        ' These offsets are identical to the CheckBoxEXE100org block. If both boxes are ticked,
        ' the same bytes are written twice from the same lists, with the same result.
        If CameraSettings.CheckBoxEXE100cracked.Checked = True Then


            ' Close here: 17582303 + 304 = 17582607, the same position the CheckBoxEXE100org block
            ' uses for its Close list.
            If CheckBoxPES2010Close.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582607 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here starts at 17582379, exactly as in the CheckBoxEXE100org block, and reads
            ' the same ListBoxPES10Medium.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582379 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here starts at 17582531, the same bytes the CheckBoxEXE100org block writes for
            ' Long.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582531 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here starts at 17582455, matching CheckBoxEXE100org; item 10 again lands at
            ' 17582465.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582455 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here starts at 17582303, the shared base of this block and the
            ' CheckBoxEXE100org block.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582303 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here starts at 17582835, which is 17582303 + 532, as in the CheckBoxEXE100org
            ' block.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17582835 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here starts at 17583215, which is 17582303 + 912, matching
            ' CheckBoxEXE100org.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17583215 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here starts at 17583291. With both this box and CheckBoxEXE100org ticked and
            ' all cameras chosen, these eight ranges are opened and written sixteen times in
            ' total.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17583291 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If



        End If

        ' This block starts 3072 bytes below CheckBoxEXE110org: 17713703 - 3072 = 17710631. That
        ' is the same base as CheckBoxEXE120org, so every offset here equals that block's.
        If CameraSettings.CheckBoxEXE110cracked.Checked = True Then


            ' Close slot here: 17710631 + 304 = 17710935, the same byte the CheckBoxEXE120org
            ' block writes.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item y here goes to 17710935 + y; a 76-item list ends at 17711010, exactly
                ' as in the CheckBoxEXE120org block.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710935 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17710631 + 76 = 17710707, the same position the CheckBoxEXE120org block
            ' uses.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710707 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17710631 + 228 = 17710859, so item 75 lands at 17710934.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710859 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17710631 + 152 = 17710783, so item 3 of the Wide list lands at 17710786.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710783 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here: 17710631, which is 3072 below CheckBoxEXE110org's 17713703.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17710631 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17710631 + 532 = 17711163; a 76-item list ends at 17711238.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711163 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17710631 + 912 = 17711543, so item y goes to 17711543 + y.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711543 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17710631 + 988 = 17711619, again matching CheckBoxEXE120org, so ticking
            ' both writes these bytes twice from the same list.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17711619 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If

        ' Every offset in this block is 3072 below CheckBoxEXE120org's. For Broad1 that is
        ' 17710631 - 3072 = 17707559.
        If CameraSettings.CheckBoxEXE120cracked.Checked = True Then


            ' Close slot here: 17707559 + 304 = 17707863.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item y here goes to 17707863 + y; a 76-item list ends at 17707938.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17707863 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17707559 + 76 = 17707635, so item 4 of the Medium list lands at
            ' 17707639.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17707635 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17707559 + 228 = 17707787; item 75 lands at 17707862, one byte below
            ' Close.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17707787 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17707559 + 152 = 17707711, directly after Medium's slot, which ends at
            ' 17707710.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17707711 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here: 17707559. This block's range ends at 17707559 + 1063 = 17708622, below
            ' the 17710631 base shared by CheckBoxEXE120org and CheckBoxEXE110cracked.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17707559 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17707559 + 532 = 17708091, so item 1 lands at 17708092.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17708091 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17707559 + 912 = 17708471; a 76-item list ends at 17708546, one
            ' byte below Player.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17708471 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17707559 + 988 = 17708547, and a 76-item list ends at 17708622.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17708547 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If

        ' Every offset in this block is 3072 below CheckBoxEXE130org's. For Broad1 that is
        ' 17698015 - 3072 = 17694943.
        If CameraSettings.CheckBoxEXE130cracked.Checked = True Then


            ' Close slot here: 17694943 + 304 = 17695247.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item y here goes to 17695247 + y; a 76-item list ends at 17695322.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695247 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17694943 + 76 = 17695019, so item 2 of the Medium list lands at
            ' 17695021.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695019 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17694943 + 228 = 17695171; item 75 lands at 17695246, one byte below
            ' Close.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695171 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17694943 + 152 = 17695095, so item y of ListBoxPES10Wide goes to 17695095
            ' + y.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695095 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here: 17694943, and this block's range ends at 17696006, well below
            ' CheckBoxEXE130org's base at 17698015.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17694943 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17694943 + 532 = 17695475; a 76-item list ends at 17695550.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695475 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17694943 + 912 = 17695855, so item 7 lands at 17695862.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695855 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player here: 17694943 + 988 = 17695931, so a full list ends at 17696006.
            If CheckBoxPES2010Player.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17695931 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If

        ' Every offset in this block is 3072 below CheckBoxEXE140org's. For Broad1 that is
        ' 17747191 - 3072 = 17744119.
        If CameraSettings.CheckBoxEXE140cracked.Checked = True Then


            ' Close slot here: 17744119 + 304 = 17744423.
            If CheckBoxPES2010Close.Checked = True Then


                ' Close item y here goes to 17744423 + y. This is the first camera of the last
                ' build block the handler checks.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Close.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Close.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Close.SelectedIndex To CameraSettings.ListBoxPES10Close.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744423 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Close.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Medium here: 17744119 + 76 = 17744195, so item 3 of the Medium list lands at
            ' 17744198.
            If CheckBoxPES2010Medium.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Medium.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Medium.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Medium.SelectedIndex To CameraSettings.ListBoxPES10Medium.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744195 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Medium.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Long here: 17744119 + 228 = 17744347; item 75 lands at 17744422, one byte below
            ' Close.
            If CheckBoxPES2010Long.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Long.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Long.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Long.SelectedIndex To CameraSettings.ListBoxPES10Long.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744347 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Long.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Wide here: 17744119 + 152 = 17744271, so item y of ListBoxPES10Wide goes to 17744271
            ' + y.
            If CheckBoxPES2010Wide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Wide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Wide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Wide.SelectedIndex To CameraSettings.ListBoxPES10Wide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744271 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Wide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Broad1 here: 17744119. The eleven build blocks use nine distinct bases, each at
            ' least 3072 from the next, more than the 1064 bytes one build's slots span, so
            ' different builds' writes never meet while lists stay within 76 items.
            If CheckBoxPES2010TV1.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad1.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad1.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad1.SelectedIndex To CameraSettings.ListBoxPES10Broad1.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744119 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad1.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' Broad2 here: 17744119 + 532 = 17744651; a 76-item list ends at 17744726.
            If CheckBoxPES2010TV2.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Broad2.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Broad2.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Broad2.SelectedIndex To CameraSettings.ListBoxPES10Broad2.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17744651 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Broad2.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If


            ' VerticalWide here: 17744119 + 912 = 17745031, so item 2 lands at 17745033.
            If CheckBoxPES2010VWide.Checked = True Then


                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10VerticalWide.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10VerticalWide.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10VerticalWide.SelectedIndex To CameraSettings.ListBoxPES10VerticalWide.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17745031 + (offset * 1)
                        value = CameraSettings.ListBoxPES10VerticalWide.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

            ' Player slot here: 17744119 + 988 = 17745107.
            If CheckBoxPES2010Player.Checked = True Then


                ' This is the last write the handler can make. Once this writer closes, only the
                ' message box and Application.Exit remain.
                Dim writer As New System.IO.BinaryWriter(File.Open(CameraSettings.TextBoxPfad.Text, FileMode.Open))

                For y = 0 To CameraSettings.ListBoxPES10Player.Items.Count - 1
                    Dim value As Byte
                    Dim offset As Integer

                    CameraSettings.ListBoxPES10Player.SetSelected(y, True)

                    For offset = CameraSettings.ListBoxPES10Player.SelectedIndex To CameraSettings.ListBoxPES10Player.SelectedIndex
                        '2010
                        writer.BaseStream.Position = 17745107 + (offset * 1)
                        value = CameraSettings.ListBoxPES10Player.Text
                        writer.Write(value)

                    Next
                Next
                writer.Close()

            End If

        End If

        ' This message is reached only if every open, conversion and write above finished. It is
        ' also shown when no build box or no camera box was ticked, in which case the file was not
        ' opened.
        MessageBox.Show("PES 2010 Camera imported..." & vbLf & "Caution: The Tool now automatically closes !", "Done...", MessageBoxButtons.OK)

        ' Exiting closes every open form of the application, CameraSettings included, so the build
        ' and list state is not kept for a second import.
        Application.Exit()

    End Sub

    ''' <summary>
    ''' Ticking or unticking this box sets all eight camera boxes to the same state.
    ''' Assigning Checked raises CheckedChanged only when the value actually changes, so boxes
    ''' already in that state do not update TextBoxCamera.
    ''' </summary>
    Private Sub CheckBoxImportAllPES2010_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxImportAllPES2010.CheckedChanged

        ' CheckedChanged runs after the new state is stored, so Checked here already tells which
        ' way the box was just clicked. No camera handler ever sets this box, so it can stay
        ' ticked after a single camera has been unticked by hand.
        If CheckBoxImportAllPES2010.Checked = True Then

            ' Each of these assignments runs that box's own CheckedChanged handler, which sets
            ' TextBoxCamera to that camera's name before the next line runs.
            CheckBoxPES2010Close.Checked = True
            ' If Medium was not already ticked, its handler now replaces "Blimp Camera" with "Long
            ' Camera"; each following line overwrites the previous camera's name the same way.
            CheckBoxPES2010Medium.Checked = True
            ' The import reads these Checked values directly, so this assignment alone is enough
            ' for ListBoxPES10Long to be written at every ticked build's base + 228.
            CheckBoxPES2010Long.Checked = True
            CheckBoxPES2010Wide.Checked = True
            ' TV1 is the box the import tests before writing ListBoxPES10Broad1 starting at each
            ' ticked build's base.
            CheckBoxPES2010TV1.Checked = True
            ' Broad2 is included here as well, so with this box ticked the import writes
            ' ListBoxPES10Broad2 at each ticked build's base + 532.
            CheckBoxPES2010TV2.Checked = True
            CheckBoxPES2010VWide.Checked = True
            ' Player is the last box set, so its handler is the last one to write TextBoxCamera
            ' before the assignment below.
            CheckBoxPES2010Player.Checked = True

            ' This line must follow the eight assignments above. Each assignment fires that box's
            ' CheckedChanged handler, which overwrites TextBoxCamera. Set earlier, this text would
            ' be replaced by "Player Camera".
            TextBoxCamera.Text = "all PES 2013 Cameras"

        Else

            ' Unticking fires each handler in turn, and each one clears TextBoxCamera.
            CheckBoxPES2010Close.Checked = False
            ' A box that is already unticked raises no CheckedChanged here, so only the boxes that
            ' were ticked run their handlers, each of them clearing TextBoxCamera.
            CheckBoxPES2010Medium.Checked = False
            CheckBoxPES2010Long.Checked = False
            CheckBoxPES2010Wide.Checked = False
            CheckBoxPES2010TV1.Checked = False
            CheckBoxPES2010TV2.Checked = False
            CheckBoxPES2010VWide.Checked = False
            ' After this line none of the eight cameras is ticked, so pressing ButtonImportPES2010
            ' writes no camera bytes in any build and opens no file before the message and exit.
            CheckBoxPES2010Player.Checked = False

            ' Also clears the text when none of the eight boxes changed state, because then no
            ' camera handler ran.
            TextBoxCamera.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' The red background stays for the life of the form. No handler here changes it.
    ''' </summary>
    Private Sub pes2010_Cameras_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' Load runs once, before the form is first shown, so the red background is already in
        ' place at the first paint.
        TextBoxCamera.BackColor = Color.Red

    End Sub

    ''' <summary>
    ''' TextBoxCamera shows only the name for the most recently toggled box. Unticking any box
    ''' clears it, even while other camera boxes are still ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010Close_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010Close.CheckedChanged

        ' Ticking this box makes the import write ListBoxPES10Close at base + 304 of every ticked
        ' build, for example 17582607 for CheckBoxEXE100org.
        If CheckBoxPES2010Close.Checked = True Then

            ' This is the name shown for the camera that the Close list replaces.
            TextBoxCamera.Text = "Blimp Camera"

        Else

            TextBoxCamera.Text = ""

        End If


    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Medium list replaces. Unticking clears the text
    ''' whatever else is ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010Medium_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010Medium.CheckedChanged
        ' This box gates ListBoxPES10Medium, written at each ticked build's base + 76, for example
        ' 17713779 for CheckBoxEXE110org.
        If CheckBoxPES2010Medium.Checked = True Then

            TextBoxCamera.Text = "Long Camera"

        Else

            TextBoxCamera.Text = ""

        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Long list replaces. Unticking clears the text whatever
    ''' else is ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010Long_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010Long.CheckedChanged
        ' This box gates ListBoxPES10Long, written at each ticked build's base + 228, for example
        ' 17710859 for CheckBoxEXE120org.
        If CheckBoxPES2010Long.Checked = True Then

            TextBoxCamera.Text = "Pitch Side Camera"

        Else

            TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Wide list replaces. Unticking clears the text whatever
    ''' else is ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010Wide_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010Wide.CheckedChanged
        ' This box gates ListBoxPES10Wide, written at each ticked build's base + 152, for example
        ' 17698167 for CheckBoxEXE130org.
        If CheckBoxPES2010Wide.Checked = True Then

            TextBoxCamera.Text = "Wide Camera"

        Else

            TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Broad1 list replaces. Unticking clears the text
    ''' whatever else is ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010TV1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010TV1.CheckedChanged
        ' This box gates ListBoxPES10Broad1, written from each ticked build's base itself, for
        ' example 17747191 for CheckBoxEXE140org.
        If CheckBoxPES2010TV1.Checked = True Then

            TextBoxCamera.Text = "Mid Range Camera"

        Else

            TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Broad2 list replaces. This box is the only one left
    ''' untouched by CheckBoxImportAllPES2010, so this text appears only when it is toggled
    ''' directly.
    ''' </summary>
    Private Sub CheckBoxPES2010TV2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010TV2.CheckedChanged
        ' This box gates ListBoxPES10Broad2 at base + 532. CheckBoxImportAllPES2010 sets it sixth
        ' in both branches, after TV1 and before VWide, so this text is replaced two assignments
        ' later when all are ticked at once.
        If CheckBoxPES2010TV2.Checked = True Then

            TextBoxCamera.Text = "Live Broadcast Camera"

        Else

            TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the VerticalWide list replaces. Unticking clears the text
    ''' whatever else is ticked.
    ''' </summary>
    Private Sub CheckBoxPES2010VWide_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010VWide.CheckedChanged
        ' This box gates ListBoxPES10VerticalWide at base + 912, for example 17580143 for
        ' CheckBoxEXE100cracked1.
        If CheckBoxPES2010VWide.Checked = True Then

            TextBoxCamera.Text = "Vertical Wide Camera"

        Else

            TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Shows the name of the camera that the Player list replaces. CheckBoxImportAllPES2010 sets
    ''' this box last, so its text is the one the import-all line then overwrites.
    ''' </summary>
    Private Sub CheckBoxPES2010Player_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxPES2010Player.CheckedChanged
        ' This box gates ListBoxPES10Player at base + 988, for example 17745107 for
        ' CheckBoxEXE140cracked.
        If CheckBoxPES2010Player.Checked = True Then

            TextBoxCamera.Text = "Player Camera"

        Else

            ' When run from the import-all Else branch, this clear happens just before that branch
            ' clears the text once more.
            TextBoxCamera.Text = ""
        End If

    End Sub
End Class
