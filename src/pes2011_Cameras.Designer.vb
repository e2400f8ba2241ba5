<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pes2011_Cameras
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CheckBoxImportAllPES2011 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxPES2011VWide = New System.Windows.Forms.CheckBox()
        Me.TextBoxCamera = New System.Windows.Forms.TextBox()
        Me.ButtonImportPES2011 = New System.Windows.Forms.Button()
        Me.CheckBoxPES2011TV1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2011Player = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2011Wide = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2011Long = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPES2010Import = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPES2011TV2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2011Medium = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2011Close = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPES2010Import.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(11, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(196, 10)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        '
        'CheckBoxImportAllPES2011
        '
        Me.CheckBoxImportAllPES2011.AutoSize = True
        Me.CheckBoxImportAllPES2011.Location = New System.Drawing.Point(19, 212)
        Me.CheckBoxImportAllPES2011.Name = "CheckBoxImportAllPES2011"
        Me.CheckBoxImportAllPES2011.Size = New System.Drawing.Size(189, 17)
        Me.CheckBoxImportAllPES2011.TabIndex = 8
        Me.CheckBoxImportAllPES2011.Text = "import all PES 2011 Camera Types"
        Me.CheckBoxImportAllPES2011.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 244)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 16
        Me.Label1.Text = "replaced with:"
        '
        'CheckBoxPES2011VWide
        '
        Me.CheckBoxPES2011VWide.AutoSize = True
        Me.CheckBoxPES2011VWide.Location = New System.Drawing.Point(19, 158)
        Me.CheckBoxPES2011VWide.Name = "CheckBoxPES2011VWide"
        Me.CheckBoxPES2011VWide.Size = New System.Drawing.Size(143, 17)
        Me.CheckBoxPES2011VWide.TabIndex = 6
        Me.CheckBoxPES2011VWide.Text = "PES 2011 - Vertical Wide"
        Me.CheckBoxPES2011VWide.UseVisualStyleBackColor = True
        '
        'TextBoxCamera
        '
        Me.TextBoxCamera.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCamera.Location = New System.Drawing.Point(86, 241)
        Me.TextBoxCamera.Name = "TextBoxCamera"
        Me.TextBoxCamera.Size = New System.Drawing.Size(143, 21)
        Me.TextBoxCamera.TabIndex = 15
        Me.TextBoxCamera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonImportPES2011
        '
        Me.ButtonImportPES2011.Location = New System.Drawing.Point(12, 271)
        Me.ButtonImportPES2011.Name = "ButtonImportPES2011"
        Me.ButtonImportPES2011.Size = New System.Drawing.Size(217, 28)
        Me.ButtonImportPES2011.TabIndex = 14
        Me.ButtonImportPES2011.Text = "import ..."
        Me.ButtonImportPES2011.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011TV1
        '
        Me.CheckBoxPES2011TV1.AutoSize = True
        Me.CheckBoxPES2011TV1.Location = New System.Drawing.Point(19, 112)
        Me.CheckBoxPES2011TV1.Name = "CheckBoxPES2011TV1"
        Me.CheckBoxPES2011TV1.Size = New System.Drawing.Size(153, 17)
        Me.CheckBoxPES2011TV1.TabIndex = 4
        Me.CheckBoxPES2011TV1.Text = "PES 2011 - Broadcast TV 1"
        Me.CheckBoxPES2011TV1.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011Player
        '
        Me.CheckBoxPES2011Player.AutoSize = True
        Me.CheckBoxPES2011Player.Location = New System.Drawing.Point(19, 181)
        Me.CheckBoxPES2011Player.Name = "CheckBoxPES2011Player"
        Me.CheckBoxPES2011Player.Size = New System.Drawing.Size(111, 17)
        Me.CheckBoxPES2011Player.TabIndex = 7
        Me.CheckBoxPES2011Player.Text = "PES 2011 - Player"
        Me.CheckBoxPES2011Player.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011Wide
        '
        Me.CheckBoxPES2011Wide.AutoSize = True
        Me.CheckBoxPES2011Wide.Location = New System.Drawing.Point(19, 89)
        Me.CheckBoxPES2011Wide.Name = "CheckBoxPES2011Wide"
        Me.CheckBoxPES2011Wide.Size = New System.Drawing.Size(105, 17)
        Me.CheckBoxPES2011Wide.TabIndex = 3
        Me.CheckBoxPES2011Wide.Text = "PES 2011 - Wide"
        Me.CheckBoxPES2011Wide.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011Long
        '
        Me.CheckBoxPES2011Long.AutoSize = True
        Me.CheckBoxPES2011Long.Location = New System.Drawing.Point(19, 66)
        Me.CheckBoxPES2011Long.Name = "CheckBoxPES2011Long"
        Me.CheckBoxPES2011Long.Size = New System.Drawing.Size(104, 17)
        Me.CheckBoxPES2011Long.TabIndex = 2
        Me.CheckBoxPES2011Long.Text = "PES 2011 - Long"
        Me.CheckBoxPES2011Long.UseVisualStyleBackColor = True
        '
        'GroupBoxPES2010Import
        '
        Me.GroupBoxPES2010Import.Controls.Add(Me.GroupBox1)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxImportAllPES2011)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011Player)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011VWide)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011TV2)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011TV1)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011Wide)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011Long)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011Medium)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2011Close)
        Me.GroupBoxPES2010Import.Location = New System.Drawing.Point(12, 2)
        Me.GroupBoxPES2010Import.Name = "GroupBoxPES2010Import"
        Me.GroupBoxPES2010Import.Size = New System.Drawing.Size(217, 235)
        Me.GroupBoxPES2010Import.TabIndex = 13
        Me.GroupBoxPES2010Import.TabStop = False
        '
        'CheckBoxPES2011TV2
        '
        Me.CheckBoxPES2011TV2.AutoSize = True
        Me.CheckBoxPES2011TV2.Enabled = False
        Me.CheckBoxPES2011TV2.Location = New System.Drawing.Point(19, 135)
        Me.CheckBoxPES2011TV2.Name = "CheckBoxPES2011TV2"
        Me.CheckBoxPES2011TV2.Size = New System.Drawing.Size(153, 17)
        Me.CheckBoxPES2011TV2.TabIndex = 5
        Me.CheckBoxPES2011TV2.Text = "PES 2011 - Broadcast TV 2"
        Me.CheckBoxPES2011TV2.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011Medium
        '
        Me.CheckBoxPES2011Medium.AutoSize = True
        Me.CheckBoxPES2011Medium.Location = New System.Drawing.Point(19, 43)
        Me.CheckBoxPES2011Medium.Name = "CheckBoxPES2011Medium"
        Me.CheckBoxPES2011Medium.Size = New System.Drawing.Size(117, 17)
        Me.CheckBoxPES2011Medium.TabIndex = 1
        Me.CheckBoxPES2011Medium.Text = "PES 2011 - Medium"
        Me.CheckBoxPES2011Medium.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2011Close
        '
        Me.CheckBoxPES2011Close.AutoSize = True
        Me.CheckBoxPES2011Close.Location = New System.Drawing.Point(19, 20)
        Me.CheckBoxPES2011Close.Name = "CheckBoxPES2011Close"
        Me.CheckBoxPES2011Close.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxPES2011Close.TabIndex = 0
        Me.CheckBoxPES2011Close.Text = "PES 2011 - Close"
        Me.CheckBoxPES2011Close.UseVisualStyleBackColor = True
        '
        'pes2011_Cameras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(240, 308)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxCamera)
        Me.Controls.Add(Me.ButtonImportPES2011)
        Me.Controls.Add(Me.GroupBoxPES2010Import)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pes2011_Cameras"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2011 Camera Types ..."
        Me.GroupBoxPES2010Import.ResumeLayout(False)
        Me.GroupBoxPES2010Import.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxImportAllPES2011 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPES2011VWide As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCamera As System.Windows.Forms.TextBox
    Friend WithEvents ButtonImportPES2011 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPES2011TV1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2011Player As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2011Wide As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2011Long As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPES2010Import As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxPES2011TV2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2011Medium As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2011Close As System.Windows.Forms.CheckBox
End Class
