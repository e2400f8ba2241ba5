''' <summary>
''' Copies five camera values from the CameraSettings form into whichever PES 2013 hidden-camera
''' list matches the camera type that form is showing. On load, the form copies
''' CameraSettings.ComboBoxCamera.Text into its own label. The import button later compares that
''' label against six fixed type strings, so the label is the only state connecting the two
''' handlers. For the matching type, the import ticks one check box and overwrites items 6, 14, 19,
''' 30 and 31 of one list box with the texts of five NumericUpDown controls, leaving every other
''' item where it was. Both buttons end by closing this form.
''' </summary>
Public Class pes2013_hidden_cameras

    ''' <summary>
    ''' Runs once when the form loads. CameraSettings here is the project's default form instance,
    ''' so the text read is whatever that form's combo box shows at this moment. The label is not
    ''' refreshed if the combo box changes while this form stays open, so the import acts on the
    ''' type captured here, not on the current one.
    ''' </summary>
    Private Sub pes2013_hidden_cameras_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' The whole label text, prefix included, must equal one of the six literals tested in
        ' ButtonImportPES2011_Click, for example "Hidden Camera Type: Front". Any other text,
        ' including an empty combo box, makes the import change nothing.
        Me.LabelImportHiddenCamera.Text = CameraSettings.ComboBoxCamera.Text

    End Sub

    ''' <summary>
    ''' Closes without touching CameraSettings, so no check box or list box on that form is altered
    ''' by this path.
    ''' </summary>
    Private Sub ButtonClose_Click(sender As System.Object, e As System.EventArgs) Handles ButtonClose.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Writes the current CameraSettings values into one hidden-camera list. The six If blocks are
    ''' separate rather than ElseIf, but each compares the same label against a different literal,
    ''' so at most one of them runs per click. Every block follows the same recipe with its own
    ''' check box and list box, and all of them read the same five NumericUpDown controls. The order
    ''' of the five slots does not matter to the result, because each replacement keeps the list
    ''' length and positions unchanged.
    ''' </summary>
    Private Sub ButtonImportPES2011_Click(sender As System.Object, e As System.EventArgs) Handles ButtonImportPES2011.Click

        ' An equality test on the whole label text, not a prefix or substring test. A label
        ' reading "Hidden Camera Type: Close Broadcasting" therefore does not enter this block and
        ' is handled only by the Close Broadcasting block further down.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Close" Then

            ' Setting Checked to True raises CheckedChanged on CameraSettings only if the box was
            ' previously unchecked, so any handler there runs before the list is edited.
            CameraSettings.CheckBoxPES2013HiddenClose.Checked = True

            ' Setting SelectedIndex throws ArgumentOutOfRangeException when the list holds fewer
            ' than 7 items. Because index 31 is selected later in this block, the list needs at
            ' least 32 items for the block to finish. A throw part-way leaves the earlier slots
            ' already replaced.
            CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_Close_index_6 As Integer
            ' The index used by RemoveAt and Insert is read back from SelectedIndex rather than
            ' taken from the literal, so both calls act on the position the list actually
            ' selected.
            TextBoxListBox_PES2013_Hidden_Close_index_6 = CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex
            ' An empty NumericUpDown text skips this slot and keeps the old item 6. VB's And
            ' evaluates both operands, which is harmless here because reading either value changes
            ' nothing.
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex <> -1 Then
                ' Removing and then inserting at the same position replaces the item without
                ' shifting its neighbours. For example, with 40 items where item 6 is "1.0" and
                ' the Height text is "12", the list still has 40 items, "12" sits at 6, and item
                ' 14 is still at 14. That is what keeps the fixed indexes below pointing at their
                ' intended slots.
                CameraSettings.ListBoxPES2013HiddenClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Close_index_6)
                ' The inserted item is the control's display text as a String, formatted as the
                ' NumericUpDown shows it, whatever the type of the item it replaces.
                CameraSettings.ListBoxPES2013HiddenClose.Items.Insert(TextBoxListBox_PES2013_Hidden_Close_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            ' Each slot sets SelectedIndex afresh rather than relying on whatever selection the
            ' previous remove and insert left behind. Index 14 takes the NearSide text under the
            ' same empty-text check.
            CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_Close_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_Close_index_14 = CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex
            ' If NearSide is blank, item 14 keeps its previous value while item 6 may already have
            ' been replaced. A partial import like this is possible in every block.
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Close_index_14)
                CameraSettings.ListBoxPES2013HiddenClose.Items.Insert(TextBoxListBox_PES2013_Hidden_Close_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            ' Index 19 receives the FarSide text. Like the other slots, an empty text leaves the
            ' existing item untouched.
            CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_Close_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_Close_index_19 = CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Close_index_19)
                CameraSettings.ListBoxPES2013HiddenClose.Items.Insert(TextBoxListBox_PES2013_Hidden_Close_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            ' Index 30 receives the text of NumericUpDownCameraAngel.
            CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_Close_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_Close_index_30 = CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Close_index_30)
                CameraSettings.ListBoxPES2013HiddenClose.Items.Insert(TextBoxListBox_PES2013_Hidden_Close_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            ' Index 31 is the highest slot written in every block, which is why 32 items is the
            ' smallest list any block can complete on.
            CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_Close_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_Close_index_31 = CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex
            ' The modulator text goes into index 31, immediately after the angle slot at 30.
            ' Because each replacement preserves positions, writing 30 first does not move 31.
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Close_index_31)
                CameraSettings.ListBoxPES2013HiddenClose.Items.Insert(TextBoxListBox_PES2013_Hidden_Close_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' Uses the same five slots and five source controls as the Close block, but applies them
        ' to the Wide Broadcasting check box and list. A change to a slot index or a source
        ' control has to be repeated in every block to keep the six camera types consistent.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Wide Broadcasting" Then

            ' Ticks the Wide Broadcasting box. Any CheckedChanged handler on CameraSettings runs
            ' only if the box was unchecked.
            CameraSettings.CheckBoxPES2013HiddenBroadcastingWide.Checked = True

            ' The same 32-item minimum applies to this list. If it is shorter, the exception stops
            ' the handler before this form closes.
            CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_6 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_6 = CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
            ' A blank Height text leaves item 6 of this list unchanged.
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_6)
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_14 = CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_14)
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_19 = CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex <> -1 Then
                ' The FarSide text replaces item 19 in place, so the count and the positions of
                ' items 30 and 31 stay fixed for the steps below.
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_19)
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_30 = CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_30)
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_31 = CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingWide.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_31)
                CameraSettings.ListBoxPES2013HiddenBroadcastingWide.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingWide_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' Long Broadcasting block. It mirrors the Close block exactly, differing only in its check
        ' box, its list box and the literal it matches.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Long Broadcasting" Then

            CameraSettings.CheckBoxPES2013HiddenBroadcastingLong.Checked = True

            ' Selecting 6 in a list of fewer than 7 items throws here, and nothing in this block
            ' has been changed yet when it does.
            CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_6 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_6 = CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_6)
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_14 = CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_14)
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_19 = CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_19)
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_30 = CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
            ' Index 30 of the Long Broadcasting list takes the angle text unless that control is
            ' blank.
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_30)
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_31 = CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingLong.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_31)
                CameraSettings.ListBoxPES2013HiddenBroadcastingLong.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingLong_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' The literal ends in "Close Broadcasting", so it is distinct from the plain "Close"
        ' literal above. Equality ensures only one of the two blocks runs.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Close Broadcasting" Then

            ' Ticks the Close Broadcasting box before any of its list items are written.
            CameraSettings.CheckBoxPES2013HiddenBroadcastingClose.Checked = True

            CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_6 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_6 = CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_6)
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_14 = CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_14)
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_19 = CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
            ' FarSide replaces item 19 of the Close Broadcasting list, using the same
            ' remove-then-insert pairing that keeps the list length constant.
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_19)
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_30 = CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_30)
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_31 = CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex
            ' The last write in this block. If the modulator text is blank, item 31 is left as it
            ' was.
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenBroadcastingClose.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_31)
                CameraSettings.ListBoxPES2013HiddenBroadcastingClose.Items.Insert(TextBoxListBox_PES2013_Hidden_BroadcastingClose_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' Front block, with the same five slots and the same five source controls.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Front" Then

            ' Ticks the Front box, which can raise CheckedChanged on CameraSettings.
            CameraSettings.CheckBoxPES2013HiddenFront.Checked = True

            CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_Front_index_6 As Integer
            TextBoxListBox_PES2013_Hidden_Front_index_6 = CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenFront.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Front_index_6)
                CameraSettings.ListBoxPES2013HiddenFront.Items.Insert(TextBoxListBox_PES2013_Hidden_Front_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_Front_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_Front_index_14 = CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenFront.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Front_index_14)
                CameraSettings.ListBoxPES2013HiddenFront.Items.Insert(TextBoxListBox_PES2013_Hidden_Front_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_Front_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_Front_index_19 = CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex
            ' Index 19 of the Front list takes the FarSide text.
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenFront.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Front_index_19)
                CameraSettings.ListBoxPES2013HiddenFront.Items.Insert(TextBoxListBox_PES2013_Hidden_Front_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_Front_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_Front_index_30 = CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenFront.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Front_index_30)
                CameraSettings.ListBoxPES2013HiddenFront.Items.Insert(TextBoxListBox_PES2013_Hidden_Front_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_Front_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_Front_index_31 = CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex
            ' Writes the modulator text to index 31 of the Front list. This assumes the list has
            ' at least 32 items.
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenFront.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenFront.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_Front_index_31)
                CameraSettings.ListBoxPES2013HiddenFront.Items.Insert(TextBoxListBox_PES2013_Hidden_Front_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' Vertical Far block, the last of the six literals tested. A label matching none of them
        ' reaches the close below with CameraSettings unchanged.
        If Me.LabelImportHiddenCamera.Text = "Hidden Camera Type: Vertical Far" Then

            ' Ticks the Vertical Far box before writing its slots.
            CameraSettings.CheckBoxPES2013HiddenVerticalFar.Checked = True

            ' Selection at index 6 is the first point where a short Vertical Far list would throw.
            CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex = 6
            Dim TextBoxListBox_PES2013_Hidden_VerticalFar_index_6 As Integer
            TextBoxListBox_PES2013_Hidden_VerticalFar_index_6 = CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex
            If CameraSettings.NumericUpDownHeight.Text <> "" And CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_VerticalFar_index_6)
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.Insert(TextBoxListBox_PES2013_Hidden_VerticalFar_index_6, CameraSettings.NumericUpDownHeight.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex = 14
            Dim TextBoxListBox_PES2013_Hidden_VerticalFar_index_14 As Integer
            TextBoxListBox_PES2013_Hidden_VerticalFar_index_14 = CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex
            If CameraSettings.NumericUpDownNearSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_VerticalFar_index_14)
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.Insert(TextBoxListBox_PES2013_Hidden_VerticalFar_index_14, CameraSettings.NumericUpDownNearSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex = 19
            Dim TextBoxListBox_PES2013_Hidden_VerticalFar_index_19 As Integer
            TextBoxListBox_PES2013_Hidden_VerticalFar_index_19 = CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex
            If CameraSettings.NumericUpDownFarSide.Text <> "" And CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_VerticalFar_index_19)
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.Insert(TextBoxListBox_PES2013_Hidden_VerticalFar_index_19, CameraSettings.NumericUpDownFarSide.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex = 30
            Dim TextBoxListBox_PES2013_Hidden_VerticalFar_index_30 As Integer
            TextBoxListBox_PES2013_Hidden_VerticalFar_index_30 = CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex
            If CameraSettings.NumericUpDownCameraAngel.Text <> "" And CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_VerticalFar_index_30)
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.Insert(TextBoxListBox_PES2013_Hidden_VerticalFar_index_30, CameraSettings.NumericUpDownCameraAngel.Text)
            End If

            CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex = 31
            Dim TextBoxListBox_PES2013_Hidden_VerticalFar_index_31 As Integer
            TextBoxListBox_PES2013_Hidden_VerticalFar_index_31 = CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex
            ' The final slot of the final block. A blank modulator text keeps the old item 31.
            If CameraSettings.NumericUpDownCameraModulator.Text <> "" And CameraSettings.ListBoxPES2013HiddenVerticalFar.SelectedIndex <> -1 Then
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.RemoveAt(TextBoxListBox_PES2013_Hidden_VerticalFar_index_31)
                CameraSettings.ListBoxPES2013HiddenVerticalFar.Items.Insert(TextBoxListBox_PES2013_Hidden_VerticalFar_index_31, CameraSettings.NumericUpDownCameraModulator.Text)
            End If

        End If

        ' Reached after whichever block matched, or after none, so an unrecognised label still
        ' closes the form. If any SelectedIndex assignment above threw, this line is not reached
        ' and the form stays open, with only the slots before the failure replaced.
        Me.Close()

    End Sub

End Class
