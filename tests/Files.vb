Imports PES2014CameraSettings

''' <summary>
''' Test-made game files and the camera layout that the open and save handlers share: each camera
''' keeps height, near, far, angle and modulator at these gaps from its base.
''' </summary>
Module Files

    ReadOnly Gaps As Integer() = {0, 8, 13, 24, 25}

    ''' <summary>Live Broadcasting, Vertical Wide, Player and Blimp: the boxes of each, in gap order.</summary>
    Function CameraBoxes(form As CameraSettings) As TextBox()()
        Return {
            New TextBox() {form.TextBoxLiveBroadHeight, form.TextBoxLiveBroadNear, form.TextBoxLiveBroadFar, form.TextBoxAngleLiveBroad, form.TextBoxModulatorLiveBroad},
            New TextBox() {form.TextBoxVertWideHeight, form.TextBoxVertWideNear, form.TextBoxVertWideFar, form.TextBoxAngleVertiWide, form.TextBoxModulatorVertiWide},
            New TextBox() {form.TextBoxPlayHeight, form.TextBoxPlayNear, form.TextBoxPlayFar, form.TextBoxAnglePlayer, form.TextBoxModulatorPlayer},
            New TextBox() {form.TextBoxNormalBlimpHeight, form.TextBoxNormalBlimpNear, form.TextBoxNormalBlimpFar, form.TextBoxAngleBlimp, form.TextBoxModulatorBlimp}}
    End Function

    ''' <summary>The byte offset of field f (in gap order) of the camera at base.</summary>
    Function Offset(base As Integer, field As Integer) As Integer
        Return base + Gaps(field)
    End Function

    ''' <summary>
    ''' Writes a zero-filled pes2014.exe of the given length with the value 10 * camera + field + 1
    ''' at each camera field, and returns its path.
    ''' </summary>
    Function MakeExe(folder As String, length As Integer, bases As Integer()) As String
        Dim data(length - 1) As Byte
        For camera = 0 To bases.Length - 1
            For field = 0 To Gaps.Length - 1
                data(Offset(bases(camera), field)) = CByte(10 * camera + field + 1)
            Next
        Next
        Dim file = Path.Combine(folder, "pes2014.exe")
        IO.File.WriteAllBytes(file, data)
        Return file
    End Function

    ''' <summary>Writes a system.bin of the given length filled with a repeating pattern.</summary>
    Function MakeSystem(folder As String, length As Integer) As String
        Dim file = Path.Combine(folder, "system.bin")
        IO.File.WriteAllBytes(file, Enumerable.Range(0, length).Select(Function(i) CByte(i Mod 251)).ToArray())
        Return file
    End Function

    ''' <summary>The items of a camera table list as the bytes that the program writes.</summary>
    Function Table(list As ListBox) As Byte()
        Return list.Items.Cast(Of Object).Select(Function(item) CByte(item)).ToArray()
    End Function

    ''' <summary>The first index at which the two arrays differ, or -1.</summary>
    Function FirstDifference(expected As Byte(), actual As Byte()) As Integer
        For i = 0 To Math.Min(expected.Length, actual.Length) - 1
            If expected(i) <> actual(i) Then Return i
        Next
        Return If(expected.Length = actual.Length, -1, Math.Min(expected.Length, actual.Length))
    End Function
End Module
