''' <summary>
''' This form chooses which camera value lists from CameraSettings get written into the file named
''' in CameraSettings.TextBoxPfad.Text, then shows a message and ends the whole application.
''' </summary>
Public Class pes2011_Cameras

#Region "Form Load"

    ''' <summary>
    ''' The red background is set only here, and no other code in this class changes it, so it stays
    ''' red while the form is open.
    ''' </summary>
    Private Sub pes2011_Cameras_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load runs before the form is first shown, so the text box is already red when the user
        ' can first tick a box. Only its background is set here. Its text is left alone, and from
        ' then on only the CheckedChanged handlers below write it.
        Me.TextBoxCamera.BackColor = Color.Red
    End Sub

#End Region

#Region "Camera Check"

    ''' <summary>
    ''' Setting a box's Checked raises its CheckedChanged only when the value actually changes, so
    ''' each of the seven lines below can also run that box's own handler.
    ''' </summary>
    Private Sub CheckBoxImportAllPES2011_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxImportAllPES2011.CheckedChanged

        ' No line in this class sets CheckBoxImportAllPES2011.Checked. Unticking single camera
        ' boxes by hand therefore leaves this box ticked, and ticking all seven by hand does not
        ' tick it, so its state can disagree with the seven boxes it drives.
        If Me.CheckBoxImportAllPES2011.Checked = True Then
            ' Each of these assignments may run the matching handler below, which overwrites
            ' TextBoxCamera.Text, so the text box briefly shows each camera name in turn.
            Me.CheckBoxPES2011Close.Checked = True
            ' When Medium is already ticked, this assignment changes nothing and raises no event.
            ' The text box then keeps whatever the Close handler has just written, or its earlier
            ' text if Close was already ticked too.
            Me.CheckBoxPES2011Medium.Checked = True
            Me.CheckBoxPES2011Long.Checked = True
            Me.CheckBoxPES2011Wide.Checked = True
            ' CheckBoxPES2011TV2 is left untouched in both branches, so the "all" box never ticks
            ' it; it also starts disabled in the designer.
            Me.CheckBoxPES2011TV1.Checked = True
            ' When both start unticked, Vertical Wide is assigned right after TV1. Mid Range
            ' Camera is then replaced by Vertical Wide Camera a moment later, and that in turn by
            ' the Player handler on the next assignment.
            Me.CheckBoxPES2011VWide.Checked = True
            Me.CheckBoxPES2011Player.Checked = True

            ' This runs after the seven assignments, so it replaces whatever the individual
            ' handlers wrote; moving it above them would leave "Player Camera" showing instead.
            Me.TextBoxCamera.Text = "all PES 2013 Cameras"
        Else
            ' Unticking the "all" box clears all seven boxes, including ones the user ticked by
            ' hand before ticking "all".
            Me.CheckBoxPES2011Close.Checked = False
            ' Only boxes that were ticked raise CheckedChanged here, and each such handler writes
            ' an empty string. The order of these seven lines therefore makes no difference to the
            ' final text, whichever subset was ticked.
            Me.CheckBoxPES2011Medium.Checked = False
            Me.CheckBoxPES2011Long.Checked = False
            Me.CheckBoxPES2011Wide.Checked = False
            Me.CheckBoxPES2011TV1.Checked = False
            Me.CheckBoxPES2011VWide.Checked = False
            ' CheckBoxPES2011TV2 is not among these seven lines. Unticking the all box leaves that
            ' box exactly as it was, so its import block still runs afterwards if it was ticked.
            Me.CheckBoxPES2011Player.Checked = False

            ' This runs after the handlers have already cleared the text, so the box ends up empty
            ' either way.
            Me.TextBoxCamera.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' All the per-camera handlers share one text box, so it shows only the most recent change;
    ''' unticking any single box empties it even while other boxes stay ticked.
    ''' </summary>
    Private Sub CheckBoxPES2011Close_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011Close.CheckedChanged
        ' The label shown for this box is Blimp Camera. On import the same box selects
        ' ListBoxPES11Close, written at TV1 + 304 in each version block. The text here and the
        ' list written are linked only through this one check box.
        If Me.CheckBoxPES2011Close.Checked = True Then
            Me.TextBoxCamera.Text = "Blimp Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Long Camera. On import it selects ListBoxPES11Medium, which is
    ''' written at TV1 + 76 in each version block, so the label and the list name differ for this
    ''' box.
    ''' </summary>
    Private Sub CheckBoxPES2011Medium_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011Medium.CheckedChanged
        If Me.CheckBoxPES2011Medium.Checked = True Then
            Me.TextBoxCamera.Text = "Long Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Pitch Side Camera. On import it selects ListBoxPES11Long, written at
    ''' TV1 + 228 in each version block, 76 bytes below that block's Close base.
    ''' </summary>
    Private Sub CheckBoxPES2011Long_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011Long.CheckedChanged
        If Me.CheckBoxPES2011Long.Checked = True Then
            Me.TextBoxCamera.Text = "Pitch Side Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Wide Camera. On import it selects ListBoxPES11Wide, written at TV1 +
    ''' 152 in each version block, between Medium and Long.
    ''' </summary>
    Private Sub CheckBoxPES2011Wide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011Wide.CheckedChanged
        If Me.CheckBoxPES2011Wide.Checked = True Then
            Me.TextBoxCamera.Text = "Wide Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Mid Range Camera. On import it selects ListBoxPES11Broad1, written at
    ''' the TV1 base of each version block with no added spacing.
    ''' </summary>
    Private Sub CheckBoxPES2011TV1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011TV1.CheckedChanged
        If Me.CheckBoxPES2011TV1.Checked = True Then
            Me.TextBoxCamera.Text = "Mid Range Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' This handler only runs when CheckBoxPES2011TV2.Checked changes, and nothing in this class
    ''' ever sets it.
    ''' </summary>
    Private Sub CheckBoxPES2011TV2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011TV2.CheckedChanged
        ' Checked is read here whether or not the box is enabled. On import this box selects
        ' ListBoxPES11Broad2, written at TV1 + 532 in each version block.
        If Me.CheckBoxPES2011TV2.Checked = True Then
            Me.TextBoxCamera.Text = "Live Broadcast Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Vertical Wide Camera. On import it selects ListBoxPES11VerticalWide,
    ''' written at TV1 + 912 in each version block, 76 bytes below Player.
    ''' </summary>
    Private Sub CheckBoxPES2011VWide_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011VWide.CheckedChanged
        If Me.CheckBoxPES2011VWide.Checked = True Then
            Me.TextBoxCamera.Text = "Vertical Wide Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' Ticking this box shows Player Camera. On import it selects ListBoxPES11Player, written at
    ''' TV1 + 988 in each version block, the highest of the eight camera bases.
    ''' </summary>
    Private Sub CheckBoxPES2011Player_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPES2011Player.CheckedChanged
        If Me.CheckBoxPES2011Player.Checked = True Then
            Me.TextBoxCamera.Text = "Player Camera"
        Else
            Me.TextBoxCamera.Text = ""
        End If
    End Sub

#End Region

#Region "Import PES 2011 Camera Type"

    ''' <summary>
    ''' This walks every executable version box on CameraSettings and, inside each, every ticked
    ''' camera box. For each ticked camera, list item i is written as one byte at that version's
    ''' base offset plus i.
    ''' </summary>
    Private Sub ButtonImportPES2011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonImportPES2011.Click

        ' WriterMemory is reused: each camera block creates a new writer and closes it before the
        ' next block opens one.
        Dim WriterMemory As System.IO.BinaryWriter
        ' offset is declared here rather than in the loops, so it keeps the last index written
        ' after each loop ends.
        Dim offset As Integer

#Region "Import PES 2013 Close Camera"

        ' The version checks are separate Ifs, not ElseIf. If several version boxes are ticked,
        ' every ticked version writes its own offsets into the same file. If none is ticked,
        ' nothing is written, but the message and the exit below still happen.
        If CameraSettings.CheckBoxEXE100org.Checked = True Then

            ' If no camera box is ticked, this version block opens no file at all.
            If CheckBoxPES2011Close.Checked = True Then
                ' FileMode.Open never creates a file; a missing path throws FileNotFoundException.
                ' File.Open with only a mode opens for read/write with no sharing, so a second
                ' open of the same path fails while this writer is still open.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                ' An empty list skips the loop entirely, so the file is opened and closed again
                ' without any change.
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    ' This changes the selection in the list on the main form. After the loop, the
                    ' last item stays selected there.
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    ' Both bounds are the same SelectedIndex, so this loop runs exactly once. In a
                    ' single-selection list, SelectedIndex equals tmp right after SetSelected(tmp,
                    ' True).
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' &H1 is a one-byte stride, so entries are packed back to back. With three
                        ' entries, the bytes go to 17582607, 17582608 and 17582609. A position
                        ' past the end of the file makes the write extend the file rather than
                        ' fail.
                        WriterMemory.BaseStream.Position = 17582607 + offset * &H1
                        ' Text is the selected item's text. CByte throws InvalidCastException on
                        ' an empty or non-numeric string and OverflowException below 0 or above
                        ' 255. A fractional value rounds half to even, so "12.5" becomes 12.
                        ' Write(Byte) puts out exactly one byte. The next iteration sets Position
                        ' again, so the advance after writing is never relied on.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                ' Closing here releases the unshared handle. Without it, the File.Open for the
                ' next ticked camera would throw IOException.
                WriterMemory.Close()
            End If

            ' Medium sits 76 bytes after TV1 in every version. A Medium list longer than 76
            ' entries therefore reaches the first Wide byte.
            If CheckBoxPES2011Medium.Checked = True Then
                ' TextBoxPfad.Text is read again at each File.Open, so every camera block in every
                ' version targets the path CameraSettings shows at click time. File.Open with only
                ' a mode asks for read and write access, so a read-only file makes this throw
                ' UnauthorizedAccessException.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    ' SetSelected moves the visible selection in CameraSettings' Medium list and
                    ' raises that list's SelectedIndexChanged whenever the selection actually
                    ' moves. Any handler wired to that event therefore runs once per item during
                    ' the import.
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    ' For the first item SelectedIndex is 0, so offset is 0 and the single pass
                    ' writes at the Medium base 17582379 itself.
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' Base 17582379 is 17582303 (TV1) + 76; item 10 of the Medium list lands
                        ' at 17582389.
                        WriterMemory.BaseStream.Position = 17582379 + offset * &H1
                        ' For a Medium list whose items read 10, 20 and 30, the bytes 10, 20 and
                        ' 30 land at 17582379, 17582380 and 17582381, in that order.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                ' Close also flushes whatever the FileStream still holds in its buffer. Only after
                ' this call are the Medium bytes certain to be in the file, rather than pending in
                ' memory.
                WriterMemory.Close()
            End If


            ' Long sits between Wide and Close, 76 bytes from each.
            If CheckBoxPES2011Long.Checked = True Then
                ' With two version boxes ticked and all seven camera boxes ticked, one click opens
                ' and closes the file fourteen times, once for each camera in each version.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    ' Long item 5 gives offset 5 and a position of 17582531 + 5 = 17582536.
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' Base 17582531 is TV1 + 228, and 76 bytes below this version's Close base
                        ' of 17582607.
                        WriterMemory.BaseStream.Position = 17582531 + offset * &H1
                        ' CByte on a string also accepts the hexadecimal form with the &H prefix,
                        ' so an item reading &H1F writes the byte 31 rather than throwing.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                ' An exception anywhere in the loop above skips this Close and every later
                ' statement of the method, so neither the completion message nor Application.Exit
                ' is reached.
                WriterMemory.Close()
            End If

            ' Wide is written after Long even though its offset is lower. The blocks touch
            ' separate ranges while each list stays within 76 entries, so their order does not
            ' change the result.
            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    ' Wide item 75 lands at 17582455 + 75 = 17582530, one byte below Long's base
                    ' 17582531. Item 76 would land on Long's first byte.
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' Base 17582455 is TV1 + 152.
                        WriterMemory.BaseStream.Position = 17582455 + offset * &H1
                        ' The Long block has already run by this point. If a Wide list ran past 76
                        ' entries into Long's range, the Wide bytes written later would be the
                        ' ones left in the file.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            ' TV1 has the lowest offset of the eight camera types in every version block. The
            ' other seven are placed relative to it.
            If CheckBoxPES2011TV1.Checked = True Then
                ' TV1 is the fifth of the eight camera blocks to run here, after three cameras
                ' with higher offsets. The writes follow the order of the If statements, not the
                ' layout of the file.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    ' offset is the item index, so TV1 item 0 goes to 17582303 exactly and item 1
                    ' to 17582304.
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' 17582303 is this version's TV1 base; every other offset in this block is
                        ' this value plus the spacing listed at the top of the method.
                        WriterMemory.BaseStream.Position = 17582303 + offset * &H1
                        ' TV1 item 75 lands at 17582378, one byte below Medium's base 17582379. A
                        ' TV1 list of 76 items fills its range exactly.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            ' This block runs only when CheckBoxPES2011TV2 is ticked, which the form's own
            ' handlers never do.
            If CheckBoxPES2011TV2.Checked = True Then
                ' Checked does not depend on Enabled, so a box that is disabled but ticked still
                ' lets this block open the file and write ListBoxPES11Broad2.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' Base 17582835 is TV1 + 532, so there are 228 bytes between Close's base
                        ' and this one.
                        WriterMemory.BaseStream.Position = 17582835 + offset * &H1
                        ' TV2 item 379 would land at 17582835 + 379 = 17583214, one byte below
                        ' Vertical Wide's base. Of the seven cameras below Player, this list has
                        ' the most room before it reaches the next camera.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            ' Vertical Wide is 380 bytes after TV2 and 76 bytes before Player.
            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    ' Vertical Wide item 0 lands at 17583215 and item 75 at 17583290, the byte
                    ' just below Player's base 17583291.
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' Base 17583215 is TV1 + 912.
                        WriterMemory.BaseStream.Position = 17583215 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            ' Player has the highest base in each version block, so a long Player list is the only
            ' one whose writes go above every other camera's range.
            If CheckBoxPES2011Player.Checked = True Then
                ' Player is the last camera block for this version. After its Close the file is
                ' opened again only if a later version box on CameraSettings is ticked.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' Base 17583291 is TV1 + 988, the last of the eight offsets in this block.
                        WriterMemory.BaseStream.Position = 17583291 + offset * &H1
                        ' Player item 10 lands at 17583291 + 10 = 17583301.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.10)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 131400. For
        ' example, Close is 17582607 + 131400 = 17714007, and TV1 is 17582303 + 131400 = 17713703.
        If CameraSettings.CheckBoxEXE110org.Checked = True Then

            ' Only the base numbers differ from the CheckBoxEXE100org block. The same seven camera
            ' boxes on this form choose which lists are written, in the same order.
            If CheckBoxPES2011Close.Checked = True Then
                ' If CheckBoxEXE100org was ticked too, this reopens the same file after the
                ' earlier block closed it. Every write here then lands 131400 bytes above the
                ' matching earlier one.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17713703 + 304.
                        WriterMemory.BaseStream.Position = 17714007 + offset * &H1
                        ' Close item 2 lands at 17714007 + 2 = 17714009.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                ' tmp runs from 0 up to Items.Count - 1 in order, so the bytes for each list are
                ' written from the lowest address upward.
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    ' SetSelected throws ArgumentException on a list whose SelectionMode is None.
                    ' Such a list on CameraSettings would stop the method at its first item.
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    ' After Next, offset holds one past the index just written, for example 4
                    ' after item 3. The next For assigns it again before anything reads it.
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17713779 is this block's TV1 base 17713703 + 76. The sum is Integer
                        ' arithmetic near 17.7 million, far below 2147483647, and is widened to
                        ' the Long Position without loss.
                        WriterMemory.BaseStream.Position = 17713779 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17713931 is TV1 + 228. Long item 0 lands there and item 75 at 17714006,
                        ' one byte below Close's 17714007.
                        WriterMemory.BaseStream.Position = 17713931 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17713855 is TV1 + 152, so Wide item 3 lands at 17713858.
                        WriterMemory.BaseStream.Position = 17713855 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Medium's 17713779 is 76 above it.
                        WriterMemory.BaseStream.Position = 17713703 + offset * &H1
                        ' For a TV1 list of 4 items, the bytes go to 17713703 through 17713706.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17714235 is 17713703 + 532, which is 228 above this block's Close base
                        ' 17714007.
                        WriterMemory.BaseStream.Position = 17714235 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17714615 is TV1 + 912 and 380 above TV2's 17714235, the widest gap
                        ' between two neighbouring cameras.
                        WriterMemory.BaseStream.Position = 17714615 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' Player here is 17713703 + 988 = 17714691.
                        WriterMemory.BaseStream.Position = 17714691 + offset * &H1
                        ' Player item 5 lands at 17714691 + 5 = 17714696.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                ' After this Close no writer remains open, which the File.Open in the next version
                ' block needs.
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.20)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 128328. For
        ' example, Close is 17582607 + 128328 = 17710935.
        If CameraSettings.CheckBoxEXE120org.Checked = True Then

            ' This is the third of eleven version checks. All eleven are separate If statements,
            ' run top to bottom within the one click.
            If CheckBoxPES2011Close.Checked = True Then
                ' The CheckBoxEXE110cracked block further down uses these same eight bases. If
                ' both boxes are ticked, each chosen list is written twice to the same bytes.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17710631 + 304.
                        WriterMemory.BaseStream.Position = 17710935 + offset * &H1
                        ' Close item 4 lands at 17710935 + 4 = 17710939.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17710707 is TV1 + 76. A Medium list of 77 items puts its last byte at
                        ' 17710783, which is Wide's base.
                        WriterMemory.BaseStream.Position = 17710707 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17710859 is TV1 + 228. The next base above it is Close at 17710935, 76
                        ' bytes higher.
                        WriterMemory.BaseStream.Position = 17710859 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17710783 is TV1 + 152. Wide item 75 lands at 17710858, one byte below
                        ' Long's base.
                        WriterMemory.BaseStream.Position = 17710783 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; every other offset here keeps the same spacing
                        ' from it as in the first block.
                        WriterMemory.BaseStream.Position = 17710631 + offset * &H1
                        ' A TV1 list of 3 items writes 17710631, 17710632 and 17710633.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17711163 is TV1 + 532, that is 17582835 + 128328.
                        WriterMemory.BaseStream.Position = 17711163 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17711543 is TV1 + 912, that is 17583215 + 128328.
                        WriterMemory.BaseStream.Position = 17711543 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17711619 is TV1 + 988. The highest byte this block writes is 17711619
                        ' plus the last index of the Player list.
                        WriterMemory.BaseStream.Position = 17711619 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                ' A Player list of up to 2084 items stays below the CheckBoxEXE110org TV1 base
                ' 17713703, since 17713703 - 17711619 = 2084.
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.30)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 115712. For
        ' example, Close is 17582607 + 115712 = 17698319.
        If CameraSettings.CheckBoxEXE130org.Checked = True Then

            ' This TV1 base, 17698015, lies below the bases for CheckBoxEXE110org and
            ' CheckBoxEXE120org, although it is checked after them. The checks run in the order
            ' written, not in address order.
            If CheckBoxPES2011Close.Checked = True Then
                ' File.Open here throws IOException if another process has the file open without
                ' sharing. Version blocks that have already finished keep their writes, and
                ' nothing from this block is written.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17698015 + 304.
                        WriterMemory.BaseStream.Position = 17698319 + offset * &H1
                        ' Close item 1 lands at 17698319 + 1 = 17698320.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17698091 is TV1 + 76 in this block, that is 17582379 + 115712.
                        WriterMemory.BaseStream.Position = 17698091 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17698243 is TV1 + 228. Long item 75 lands at 17698318, one byte below
                        ' Close's 17698319.
                        WriterMemory.BaseStream.Position = 17698243 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17698167 is TV1 + 152. Wide item 75 lands at 17698242, one byte below
                        ' Long.
                        WriterMemory.BaseStream.Position = 17698167 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Player at 17699003 is 988 above it.
                        WriterMemory.BaseStream.Position = 17698015 + offset * &H1
                        ' TV1 item 75 lands at 17698090, one byte below Medium's base 17698091.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17698547 is TV1 + 532, and 228 above Close's 17698319.
                        WriterMemory.BaseStream.Position = 17698547 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17698927 is TV1 + 912. Vertical Wide item 75 reaches 17699002, one byte
                        ' below Player.
                        WriterMemory.BaseStream.Position = 17698927 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' Player item 20 lands at 17699003 + 20 = 17699023.
                        WriterMemory.BaseStream.Position = 17699003 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                ' The CheckBoxEXE140cracked block writes 3072 bytes below this one: its TV1 base
                ' 17694943 is 17698015 - 3072.
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.40)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 164888. For
        ' example, Close is 17582607 + 164888 = 17747495.
        If CameraSettings.CheckBoxEXE140org.Checked = True Then

            ' This TV1 base, 17747191, is the highest of the eleven version blocks, so these
            ' writes reach furthest into the file.
            If CheckBoxPES2011Close.Checked = True Then
                ' A file shorter than 17747191 bytes is lengthened by these writes instead of
                ' raising an error. The same completion message appears whether or not the ticked
                ' version box matches the file.
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17747191 + 304.
                        WriterMemory.BaseStream.Position = 17747495 + offset * &H1
                        ' Close item 9 lands at 17747495 + 9 = 17747504.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17747267 is TV1 + 76, that is 17582379 + 164888.
                        WriterMemory.BaseStream.Position = 17747267 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17747419 is TV1 + 228. Long item 75 lands at 17747494, one byte below
                        ' Close's 17747495.
                        WriterMemory.BaseStream.Position = 17747419 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17747343 is TV1 + 152, so Wide item 2 lands at 17747345.
                        WriterMemory.BaseStream.Position = 17747343 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Vertical Wide at 17748103 is 912 above it.
                        WriterMemory.BaseStream.Position = 17747191 + offset * &H1
                        ' A TV1 list of 2 items writes 17747191 and 17747192.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17747723 is TV1 + 532 and 228 above Close's 17747495.
                        WriterMemory.BaseStream.Position = 17747723 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17748103 is TV1 + 912; up to 76 Vertical Wide items fit before Player.
                        WriterMemory.BaseStream.Position = 17748103 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17748179 is TV1 + 988, so Player item 3 lands at 17748182.
                        WriterMemory.BaseStream.Position = 17748179 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                ' The CheckBoxEXE130cracked block writes 3072 bytes below this one: its TV1 base
                ' 17744119 is 17747191 - 3072.
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.00 cracked)"

        ' This block uses exactly the same offsets as the CheckBoxEXE100org block. If both boxes
        ' are ticked, the same bytes are written twice with the same values.
        If CameraSettings.CheckBoxEXE100cracked.Checked = True Then

            ' If CheckBoxEXE100org was also ticked, any item text that CByte rejects has already
            ' stopped the method in that block, so this block is reached only with texts that
            ' converted there.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Same address as the Close write in the first block, 17582607.
                        WriterMemory.BaseStream.Position = 17582607 + offset * &H1
                        ' Close item 0 lands at 17582607, the same byte the CheckBoxEXE100org
                        ' block writes first.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17582379 is the same Medium base as in the CheckBoxEXE100org block, so
                        ' Medium item 1 lands at 17582380 in both.
                        WriterMemory.BaseStream.Position = 17582379 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' Long here is 17582531, again the CheckBoxEXE100org value. Item 75 lands
                        ' at 17582606, one byte below Close.
                        WriterMemory.BaseStream.Position = 17582531 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' Wide here is 17582455, so item 10 lands at 17582465.
                        WriterMemory.BaseStream.Position = 17582455 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' TV1 here is 17582303, the same base the CheckBoxEXE100org block uses,
                        ' with no shift.
                        WriterMemory.BaseStream.Position = 17582303 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' TV2 here is 17582835, so ListBoxPES11Broad2 item 0 lands there.
                        WriterMemory.BaseStream.Position = 17582835 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' Vertical Wide here is 17583215, 76 bytes below Player's 17583291.
                        WriterMemory.BaseStream.Position = 17583215 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' Player here is 17583291; item 4 lands at 17583295.
                        WriterMemory.BaseStream.Position = 17583291 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.00.01 cracked)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset minus 3072. For
        ' example, Close is 17582607 - 3072 = 17579535.
        If CameraSettings.CheckBoxEXE100cracked1.Checked = True Then

            ' This TV1 base, 17579231, sits 3072 below the CheckBoxEXE100org one. This block's
            ' Player base therefore lies 2084 bytes below that block's TV1 base.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17579231 + 304.
                        WriterMemory.BaseStream.Position = 17579535 + offset * &H1
                        ' Close item 6 lands at 17579535 + 6 = 17579541.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17579307 is TV1 + 76 here, that is 17582379 - 3072.
                        WriterMemory.BaseStream.Position = 17579307 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17579459 is TV1 + 228, that is 17582531 - 3072.
                        WriterMemory.BaseStream.Position = 17579459 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17579383 is TV1 + 152. Wide item 75 lands at 17579458, one byte below
                        ' Long.
                        WriterMemory.BaseStream.Position = 17579383 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base, 17582303 - 3072.
                        WriterMemory.BaseStream.Position = 17579231 + offset * &H1
                        ' TV1 item 75 lands at 17579306, one byte below Medium's 17579307.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17579763 is TV1 + 532, that is 17582835 - 3072.
                        WriterMemory.BaseStream.Position = 17579763 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17580143 is TV1 + 912, that is 17583215 - 3072.
                        WriterMemory.BaseStream.Position = 17580143 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17580219 is TV1 + 988. Player item 2083 would land at 17582302, the byte
                        ' just below the CheckBoxEXE100org TV1 base.
                        WriterMemory.BaseStream.Position = 17580219 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.10 cracked)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 128328. For
        ' example, Close is 17582607 + 128328 = 17710935.
        If CameraSettings.CheckBoxEXE110cracked.Checked = True Then

            ' Every base here matches the CheckBoxEXE120org block, not the CheckBoxEXE110org one.
            ' For example, Close 17710935 appears in both.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17710631 + 304.
                        WriterMemory.BaseStream.Position = 17710935 + offset * &H1
                        ' Close item 3 lands at 17710935 + 3 = 17710938.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17710707 is TV1 + 76, the same Medium base as in the CheckBoxEXE120org
                        ' block.
                        WriterMemory.BaseStream.Position = 17710707 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17710859 is TV1 + 228. Long item 75 lands at 17710934, one byte below
                        ' Close.
                        WriterMemory.BaseStream.Position = 17710859 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17710783 is TV1 + 152, the same Wide base as in the CheckBoxEXE120org
                        ' block.
                        WriterMemory.BaseStream.Position = 17710783 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Medium is 76 above it at 17710707.
                        WriterMemory.BaseStream.Position = 17710631 + offset * &H1
                        ' A TV1 list of 5 items writes 17710631 through 17710635.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17711163 is TV1 + 532, shared with the CheckBoxEXE120org TV2 write.
                        WriterMemory.BaseStream.Position = 17711163 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17711543 is TV1 + 912; Vertical Wide item 75 lands at 17711618, one byte
                        ' below Player.
                        WriterMemory.BaseStream.Position = 17711543 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17711619 is TV1 + 988, the same Player base as in the CheckBoxEXE120org
                        ' block.
                        WriterMemory.BaseStream.Position = 17711619 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.20 cracked)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 125256. For
        ' example, Close is 17582607 + 125256 = 17707863, which is 3072 below the Close offset in
        ' the CheckBoxEXE120org block.
        If CameraSettings.CheckBoxEXE120cracked.Checked = True Then

            ' This TV1 base, 17707559, is 17710631 - 3072, and 6144 below the CheckBoxEXE110org
            ' TV1 base 17713703.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17707559 + 304.
                        WriterMemory.BaseStream.Position = 17707863 + offset * &H1
                        ' Close item 7 lands at 17707863 + 7 = 17707870.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17707635 is TV1 + 76, that is 17582379 + 125256.
                        WriterMemory.BaseStream.Position = 17707635 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17707787 is TV1 + 228. Long item 75 lands at 17707862, one byte below
                        ' Close.
                        WriterMemory.BaseStream.Position = 17707787 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17707711 is TV1 + 152, so Wide item 5 lands at 17707716.
                        WriterMemory.BaseStream.Position = 17707711 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Player at 17708547 is 988 above it.
                        WriterMemory.BaseStream.Position = 17707559 + offset * &H1
                        ' TV1 item 75 lands at 17707634, one byte below Medium's base 17707635.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17708091 is TV1 + 532, and 228 above Close's 17707863.
                        WriterMemory.BaseStream.Position = 17708091 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17708471 is TV1 + 912 and 380 above TV2's 17708091.
                        WriterMemory.BaseStream.Position = 17708471 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17708547 is TV1 + 988. Up to 2084 Player items stay below 17710631, the
                        ' TV1 base shared by the CheckBoxEXE120org and CheckBoxEXE110cracked
                        ' blocks.
                        WriterMemory.BaseStream.Position = 17708547 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.40 cracked)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 112640. For
        ' example, Close is 17582607 + 112640 = 17695247.
        If CameraSettings.CheckBoxEXE140cracked.Checked = True Then

            ' This region runs before the CheckBoxEXE130cracked one, so when both boxes are ticked
            ' these lower addresses are written first. The two TV1 bases are 49176 bytes apart, so
            ' the order does not change the result.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17694943 + 304.
                        WriterMemory.BaseStream.Position = 17695247 + offset * &H1
                        ' Close item 8 lands at 17695247 + 8 = 17695255.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17695019 is TV1 + 76, that is 17582379 + 112640.
                        WriterMemory.BaseStream.Position = 17695019 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17695171 is TV1 + 228. Long item 75 lands at 17695246, one byte below
                        ' Close.
                        WriterMemory.BaseStream.Position = 17695171 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' 17695095 is TV1 + 152, so Wide item 1 lands at 17695096.
                        WriterMemory.BaseStream.Position = 17695095 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; TV2 at 17695475 is 532 above it.
                        WriterMemory.BaseStream.Position = 17694943 + offset * &H1
                        ' A TV1 list of 3 items writes 17694943, 17694944 and 17694945.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17695475 is TV1 + 532 and 228 above Close's 17695247.
                        WriterMemory.BaseStream.Position = 17695475 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17695855 is TV1 + 912; up to 76 Vertical Wide items fit before Player's
                        ' 17695931.
                        WriterMemory.BaseStream.Position = 17695855 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17695931 is TV1 + 988. The CheckBoxEXE130org TV1 base 17698015 lies 2084
                        ' bytes above it.
                        WriterMemory.BaseStream.Position = 17695931 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                WriterMemory.Close()
            End If
        End If

#End Region

#Region "Import PES 2013 Close Camera (UPDATE 1.30 cracked)"

        ' Every offset in this block equals the matching CheckBoxEXE100org offset plus 161816. For
        ' example, Close is 17582607 + 161816 = 17744423.
        If CameraSettings.CheckBoxEXE130cracked.Checked = True Then

            ' This TV1 base, 17744119, is 17747191 - 3072, so this block sits just below the
            ' CheckBoxEXE140org range. It is the last version block the method runs.
            If CheckBoxPES2011Close.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Close.Items.Count - 1
                    CameraSettings.ListBoxPES11Close.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Close.SelectedIndex To CameraSettings.ListBoxPES11Close.SelectedIndex

                        ' Close here is this block's TV1 base 17744119 + 304.
                        WriterMemory.BaseStream.Position = 17744423 + offset * &H1
                        ' Close item 0 lands at 17744423 itself, and item 1 at 17744424.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Close.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Medium.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Medium.Items.Count - 1
                    CameraSettings.ListBoxPES11Medium.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Medium.SelectedIndex To CameraSettings.ListBoxPES11Medium.SelectedIndex

                        ' 17744195 is TV1 + 76, that is 17582379 + 161816.
                        WriterMemory.BaseStream.Position = 17744195 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Medium.Text))
                    Next
                Next
                WriterMemory.Close()
            End If


            If CheckBoxPES2011Long.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))

                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Long.Items.Count - 1
                    CameraSettings.ListBoxPES11Long.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Long.SelectedIndex To CameraSettings.ListBoxPES11Long.SelectedIndex

                        ' 17744347 is TV1 + 228. Long item 75 lands at 17744422, one byte below
                        ' Close.
                        WriterMemory.BaseStream.Position = 17744347 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Long.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Wide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Wide.Items.Count - 1
                    CameraSettings.ListBoxPES11Wide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Wide.SelectedIndex To CameraSettings.ListBoxPES11Wide.SelectedIndex

                        ' Wide item 75 lands at 17744271 + 75 = 17744346, one byte below Long's
                        ' base.
                        WriterMemory.BaseStream.Position = 17744271 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Wide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV1.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad1.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad1.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad1.SelectedIndex To CameraSettings.ListBoxPES11Broad1.SelectedIndex
                        ' This block's TV1 base; Wide at 17744271 is 152 above it.
                        WriterMemory.BaseStream.Position = 17744119 + offset * &H1
                        ' TV1 item 10 lands at 17744119 + 10 = 17744129.
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad1.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011TV2.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Broad2.Items.Count - 1
                    CameraSettings.ListBoxPES11Broad2.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Broad2.SelectedIndex To CameraSettings.ListBoxPES11Broad2.SelectedIndex

                        ' 17744651 is TV1 + 532 and 228 above Close's 17744423.
                        WriterMemory.BaseStream.Position = 17744651 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Broad2.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011VWide.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11VerticalWide.Items.Count - 1
                    CameraSettings.ListBoxPES11VerticalWide.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11VerticalWide.SelectedIndex To CameraSettings.ListBoxPES11VerticalWide.SelectedIndex

                        ' 17745031 is TV1 + 912; Vertical Wide item 75 lands at 17745106, one byte
                        ' below Player.
                        WriterMemory.BaseStream.Position = 17745031 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11VerticalWide.Text))
                    Next
                Next
                WriterMemory.Close()
            End If

            If CheckBoxPES2011Player.Checked = True Then
                WriterMemory = New System.IO.BinaryWriter(System.IO.File.Open(CameraSettings.TextBoxPfad.Text, System.IO.FileMode.Open))
                For tmp As Integer = 0 To CameraSettings.ListBoxPES11Player.Items.Count - 1
                    CameraSettings.ListBoxPES11Player.SetSelected(tmp, True)
                    For offset = CameraSettings.ListBoxPES11Player.SelectedIndex To CameraSettings.ListBoxPES11Player.SelectedIndex

                        ' 17745107 is TV1 + 988. The CheckBoxEXE140org TV1 base 17747191 lies 2084
                        ' bytes above it.
                        WriterMemory.BaseStream.Position = 17745107 + offset * &H1
                        WriterMemory.Write(CByte(CameraSettings.ListBoxPES11Player.Text))
                    Next
                Next
                ' This is the last Close of the method. Every byte from this click has been
                ' flushed to the file before the completion message appears.
                WriterMemory.Close()
            End If
        End If

#End Region

        ' Chr(10) is a line feed that splits the text into two lines. The message box is modal, so
        ' the exit below waits for OK. The message appears even when no version or camera box was
        ' ticked and nothing was written.
        MessageBox.Show("PES 2011 Camera imported..." + Chr(10) + "Caution: The Tool now automatically closes !", "Done...", MessageBoxButtons.OK)
        ' Application.Exit closes every open form, including CameraSettings, so no further import
        ' can follow in this session. All writers are already closed by this point.
        Application.Exit()

    End Sub

#End Region

End Class
