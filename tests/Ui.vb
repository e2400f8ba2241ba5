Imports System.Reflection
Imports PES2014CameraSettings

' Mono's WinForms driven from two threads at once crashes or hangs.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the program's own windows: the main window's default instance, which the program's code
''' reaches as CameraSettings, and the modal dialogs that its handlers open. Under Mono those
''' dialogs are managed forms, answered here from a WinForms timer that ticks inside their modal
''' loops.
''' </summary>
Module Ui

    Private ReadOnly Property Forms As Global.PES2014CameraSettings.My.MyProject.MyForms
        Get
            Return Global.PES2014CameraSettings.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>
    ''' The main window as the program's own code reaches it, shown so that its Load has run. The
    ''' open handlers write beside the running exe (here the test host) into data/temp.
    ''' </summary>
    Function Main() As CameraSettings
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "data", "temp"))
        If Not Forms.CameraSettings.Visible Then Forms.CameraSettings.Show()
        Return Forms.CameraSettings
    End Function

    ''' <summary>
    ''' Disposes the main window, so that the next call to Main starts a new one, and takes the
    ''' quit message that an Application.Exit outside a message loop leaves behind.
    ''' </summary>
    Sub Reset()
        Forms.CameraSettings = Nothing
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Starts a new main window and opens the exe through the entry; the system.bin dialog that
    ''' follows gets the answer given.
    ''' </summary>
    Function Open(entry As Func(Of CameraSettings, ToolStripMenuItem), exe As String, systemAnswer As Action(Of Form)) As CameraSettings
        Reset()
        Dim form = Main()
        Answering(Sub() entry(form).PerformClick(), Pick(exe), systemAnswer)
        Return form
    End Function

    ''' <summary>The temp copy of system.bin that the open handlers write.</summary>
    Function TempSystemCopy() As String
        Return Application.StartupPath & "/data/temp/system.bin.bak"
    End Function

    ''' <summary>A new empty folder for one test's files; earlier tests' folders are removed.</summary>
    Function NewFolder() As String
        Dim root = Path.Combine(Path.GetTempPath(), "camera-tests")
        If Directory.Exists(root) Then Directory.Delete(root, True)
        Return Directory.CreateDirectory(Path.Combine(root, Guid.NewGuid().ToString("N"))).FullName
    End Function

    ''' <summary>
    ''' Runs the action. Each modal dialog that it opens gets the next answer, in order; a dialog
    ''' left without an answer, or still open 5 s after its answer, is closed and fails the run,
    ''' and so does an answer left unused.
    ''' </summary>
    Sub Answering(action As Action, ParamArray answers As Action(Of Form)())
        Dim pending As New Queue(Of Action(Of Form))(answers)
        Dim ticksOpen As New Dictionary(Of Form, Integer)
        Dim faults As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                Dim dialog = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
                If dialog Is Nothing Then Return
                If ticksOpen.ContainsKey(dialog) Then
                    ticksOpen(dialog) += 1
                    If ticksOpen(dialog) = 50 Then
                        faults.Add("dialog stayed open: " & dialog.Text)
                        dialog.BeginInvoke(CType(Sub() dialog.Close(), MethodInvoker))
                    End If
                    Return
                End If
                ticksOpen(dialog) = 0
                Dim answer = If(pending.Count > 0, pending.Dequeue(), Nothing)
                ' Mono does not re-enter a busy Tick, so the answer runs after Tick returns.
                dialog.BeginInvoke(CType(
                    Sub()
                        Try
                            If answer Is Nothing Then Throw New InvalidOperationException("unexpected dialog: " & dialog.Text)
                            answer(dialog)
                        Catch ex As Exception
                            faults.Add(ex.ToString())
                            If dialog.Visible Then dialog.Close()
                        End Try
                    End Sub, MethodInvoker))
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Assert.Empty(faults)
        Assert.Empty(pending)
    End Sub

    ''' <summary>Chooses the camera type, sets the number boxes given and presses accept.</summary>
    Sub Edit(form As CameraSettings, type As Integer, height As Decimal?, near As Decimal?, far As Decimal?, angle As Decimal?, modulator As Decimal?)
        form.ComboBoxCamera.SelectedIndex = type
        If height.HasValue Then form.NumericUpDownHeight.Value = height.Value
        If near.HasValue Then form.NumericUpDownNearSide.Value = near.Value
        If far.HasValue Then form.NumericUpDownFarSide.Value = far.Value
        If angle.HasValue Then form.NumericUpDownCameraAngel.Value = angle.Value
        If modulator.HasValue Then form.NumericUpDownCameraModulator.Value = modulator.Value
        Answering(Sub() form.ButtonAccept.PerformClick(), Confirm("Camera Settings changed..."))
    End Sub

    ''' <summary>Answers a file dialog with OK for the full path.</summary>
    Function Pick(file As String) As Action(Of Form)
        Return Sub(form) Press(form, "openSaveButton", file)
    End Function

    ''' <summary>Cancels a file dialog.</summary>
    Function Cancel() As Action(Of Form)
        Return Sub(form) Press(form, "cancelButton", Nothing)
    End Function

    Private Sub Press(form As Form, button As String, file As String)
        Dim dialog = Field(form, "owner")
        If file IsNot Nothing Then CType(Field(dialog, "fileNameComboBox"), ComboBox).Text = file
        CType(Field(dialog, button), Button).PerformClick()
    End Sub

    ''' <summary>Presses OK on a message box, then checks that it showed the expected text.</summary>
    Function Confirm(expected As String) As Action(Of Form)
        Return Sub(form)
                   Dim text = CStr(Field(form, "msgbox_text"))
                   form.Controls.OfType(Of Button).Single(Function(b) b.Text = "OK").PerformClick()
                   Assert.StartsWith(expected, text)
               End Sub
    End Function

    Private Function Field(target As Object, name As String) As Object
        Dim type = target.GetType()
        Do Until type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic) IsNot Nothing
            type = type.BaseType
        Loop
        Return type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(target)
    End Function
End Module
