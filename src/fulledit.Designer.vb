<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fulledit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fulledit))
        Me.TrackBarModulator = New System.Windows.Forms.TrackBar
        Me.TrackBarAngle = New System.Windows.Forms.TrackBar
        Me.TrackBarFar = New System.Windows.Forms.TrackBar
        Me.TrackBarNear = New System.Windows.Forms.TrackBar
        Me.TrackBarHigh = New System.Windows.Forms.TrackBar
        Me.NumericUpDownCameraModulator = New System.Windows.Forms.NumericUpDown
        Me.ComboBoxCamera = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.NumericUpDownFarSide = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownHeight = New System.Windows.Forms.NumericUpDown
        Me.NumericUpDownNearSide = New System.Windows.Forms.NumericUpDown
        Me.LabelHight = New System.Windows.Forms.Label
        Me.LabelNear = New System.Windows.Forms.Label
        Me.LabelFar = New System.Windows.Forms.Label
        Me.LabelCameraAngel = New System.Windows.Forms.Label
        Me.NumericUpDownCameraAngel = New System.Windows.Forms.NumericUpDown
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ButtonAccept = New System.Windows.Forms.Button
        CType(Me.TrackBarModulator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarAngle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarFar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarNear, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCameraModulator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownFarSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownNearSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TrackBarModulator
        '
        Me.TrackBarModulator.AutoSize = False
        Me.TrackBarModulator.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarModulator.Location = New System.Drawing.Point(207, 158)
        Me.TrackBarModulator.Maximum = 255
        Me.TrackBarModulator.Name = "TrackBarModulator"
        Me.TrackBarModulator.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarModulator.TabIndex = 394
        Me.TrackBarModulator.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarAngle
        '
        Me.TrackBarAngle.AutoSize = False
        Me.TrackBarAngle.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarAngle.Location = New System.Drawing.Point(206, 131)
        Me.TrackBarAngle.Maximum = 255
        Me.TrackBarAngle.Name = "TrackBarAngle"
        Me.TrackBarAngle.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarAngle.TabIndex = 393
        Me.TrackBarAngle.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarFar
        '
        Me.TrackBarFar.AutoSize = False
        Me.TrackBarFar.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarFar.Location = New System.Drawing.Point(205, 103)
        Me.TrackBarFar.Maximum = 255
        Me.TrackBarFar.Name = "TrackBarFar"
        Me.TrackBarFar.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarFar.TabIndex = 392
        Me.TrackBarFar.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarNear
        '
        Me.TrackBarNear.AutoSize = False
        Me.TrackBarNear.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarNear.Location = New System.Drawing.Point(205, 76)
        Me.TrackBarNear.Maximum = 255
        Me.TrackBarNear.Name = "TrackBarNear"
        Me.TrackBarNear.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarNear.TabIndex = 391
        Me.TrackBarNear.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'TrackBarHigh
        '
        Me.TrackBarHigh.AutoSize = False
        Me.TrackBarHigh.BackColor = System.Drawing.SystemColors.Window
        Me.TrackBarHigh.Location = New System.Drawing.Point(205, 51)
        Me.TrackBarHigh.Maximum = 255
        Me.TrackBarHigh.Name = "TrackBarHigh"
        Me.TrackBarHigh.Size = New System.Drawing.Size(123, 23)
        Me.TrackBarHigh.TabIndex = 390
        Me.TrackBarHigh.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'NumericUpDownCameraModulator
        '
        Me.NumericUpDownCameraModulator.BackColor = System.Drawing.Color.White
        Me.NumericUpDownCameraModulator.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownCameraModulator.Location = New System.Drawing.Point(122, 160)
        Me.NumericUpDownCameraModulator.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCameraModulator.Name = "NumericUpDownCameraModulator"
        Me.NumericUpDownCameraModulator.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownCameraModulator.TabIndex = 389
        Me.NumericUpDownCameraModulator.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ComboBoxCamera
        '
        Me.ComboBoxCamera.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxCamera.FormattingEnabled = True
        Me.ComboBoxCamera.Items.AddRange(New Object() {"Camera Type: Mid Range", "Camera Type: Long", "Camera Type: Wide", "Camera Type: Pitch Side"})
        Me.ComboBoxCamera.Location = New System.Drawing.Point(22, 21)
        Me.ComboBoxCamera.Name = "ComboBoxCamera"
        Me.ComboBoxCamera.Size = New System.Drawing.Size(307, 21)
        Me.ComboBoxCamera.TabIndex = 379
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(21, 162)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(89, 13)
        Me.Label1.TabIndex = 388
        Me.Label1.Text = "Angle Modulator:"
        '
        'NumericUpDownFarSide
        '
        Me.NumericUpDownFarSide.Location = New System.Drawing.Point(122, 105)
        Me.NumericUpDownFarSide.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownFarSide.Name = "NumericUpDownFarSide"
        Me.NumericUpDownFarSide.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownFarSide.TabIndex = 382
        Me.NumericUpDownFarSide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownHeight
        '
        Me.NumericUpDownHeight.Location = New System.Drawing.Point(122, 51)
        Me.NumericUpDownHeight.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownHeight.Name = "NumericUpDownHeight"
        Me.NumericUpDownHeight.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownHeight.TabIndex = 380
        Me.NumericUpDownHeight.Tag = "3"
        Me.NumericUpDownHeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'NumericUpDownNearSide
        '
        Me.NumericUpDownNearSide.Location = New System.Drawing.Point(122, 78)
        Me.NumericUpDownNearSide.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownNearSide.Name = "NumericUpDownNearSide"
        Me.NumericUpDownNearSide.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownNearSide.TabIndex = 381
        Me.NumericUpDownNearSide.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LabelHight
        '
        Me.LabelHight.AutoSize = True
        Me.LabelHight.Location = New System.Drawing.Point(19, 60)
        Me.LabelHight.Name = "LabelHight"
        Me.LabelHight.Size = New System.Drawing.Size(42, 13)
        Me.LabelHight.TabIndex = 383
        Me.LabelHight.Text = "Height:"
        '
        'LabelNear
        '
        Me.LabelNear.AutoSize = True
        Me.LabelNear.Location = New System.Drawing.Point(19, 87)
        Me.LabelNear.Name = "LabelNear"
        Me.LabelNear.Size = New System.Drawing.Size(76, 13)
        Me.LabelNear.TabIndex = 384
        Me.LabelNear.Text = "Zoom ( near ):"
        '
        'LabelFar
        '
        Me.LabelFar.AutoSize = True
        Me.LabelFar.Location = New System.Drawing.Point(19, 114)
        Me.LabelFar.Name = "LabelFar"
        Me.LabelFar.Size = New System.Drawing.Size(68, 13)
        Me.LabelFar.TabIndex = 385
        Me.LabelFar.Text = "Zoom ( far ):"
        '
        'LabelCameraAngel
        '
        Me.LabelCameraAngel.AutoSize = True
        Me.LabelCameraAngel.Location = New System.Drawing.Point(19, 138)
        Me.LabelCameraAngel.Name = "LabelCameraAngel"
        Me.LabelCameraAngel.Size = New System.Drawing.Size(78, 13)
        Me.LabelCameraAngel.TabIndex = 386
        Me.LabelCameraAngel.Text = "Camera Angle:"
        '
        'NumericUpDownCameraAngel
        '
        Me.NumericUpDownCameraAngel.ForeColor = System.Drawing.Color.Black
        Me.NumericUpDownCameraAngel.Location = New System.Drawing.Point(122, 133)
        Me.NumericUpDownCameraAngel.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NumericUpDownCameraAngel.Name = "NumericUpDownCameraAngel"
        Me.NumericUpDownCameraAngel.Size = New System.Drawing.Size(77, 21)
        Me.NumericUpDownCameraAngel.TabIndex = 387
        Me.NumericUpDownCameraAngel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GroupBox1.Controls.Add(Me.TrackBarModulator)
        Me.GroupBox1.Controls.Add(Me.TrackBarAngle)
        Me.GroupBox1.Controls.Add(Me.TrackBarFar)
        Me.GroupBox1.Controls.Add(Me.TrackBarNear)
        Me.GroupBox1.Controls.Add(Me.TrackBarHigh)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownCameraModulator)
        Me.GroupBox1.Controls.Add(Me.ComboBoxCamera)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownFarSide)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownHeight)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownNearSide)
        Me.GroupBox1.Controls.Add(Me.LabelHight)
        Me.GroupBox1.Controls.Add(Me.LabelNear)
        Me.GroupBox1.Controls.Add(Me.LabelFar)
        Me.GroupBox1.Controls.Add(Me.LabelCameraAngel)
        Me.GroupBox1.Controls.Add(Me.NumericUpDownCameraAngel)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(348, 190)
        Me.GroupBox1.TabIndex = 395
        Me.GroupBox1.TabStop = False
        '
        'ButtonAccept
        '
        Me.ButtonAccept.Image = CType(resources.GetObject("ButtonAccept.Image"), System.Drawing.Image)
        Me.ButtonAccept.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ButtonAccept.Location = New System.Drawing.Point(245, 208)
        Me.ButtonAccept.Name = "ButtonAccept"
        Me.ButtonAccept.Size = New System.Drawing.Size(115, 25)
        Me.ButtonAccept.TabIndex = 396
        Me.ButtonAccept.Text = "accept ..."
        Me.ButtonAccept.UseVisualStyleBackColor = True
        '
        'fulledit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(372, 241)
        Me.Controls.Add(Me.ButtonAccept)
        Me.Controls.Add(Me.GroupBox1)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fulledit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Camera Full Edit"
        CType(Me.TrackBarModulator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarAngle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarFar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarNear, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCameraModulator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownFarSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownHeight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownNearSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDownCameraAngel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TrackBarModulator As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarAngle As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarFar As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarNear As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarHigh As System.Windows.Forms.TrackBar
    Friend WithEvents NumericUpDownCameraModulator As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBoxCamera As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownFarSide As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownHeight As System.Windows.Forms.NumericUpDown
    Friend WithEvents NumericUpDownNearSide As System.Windows.Forms.NumericUpDown
    Friend WithEvents LabelHight As System.Windows.Forms.Label
    Friend WithEvents LabelNear As System.Windows.Forms.Label
    Friend WithEvents LabelFar As System.Windows.Forms.Label
    Friend WithEvents LabelCameraAngel As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownCameraAngel As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonAccept As System.Windows.Forms.Button
End Class
