<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pes2010_Cameras
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.CheckBoxPES2010Close = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010Medium = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010Wide = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010Long = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010TV2 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010TV1 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010Player = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2010VWide = New System.Windows.Forms.CheckBox()
        Me.CheckBoxImportAllPES2010 = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPES2010Import = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ButtonImportPES2010 = New System.Windows.Forms.Button()
        Me.TextBoxCamera = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupBoxPES2010Import.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxPES2010Close
        '
        Me.CheckBoxPES2010Close.AutoSize = True
        Me.CheckBoxPES2010Close.Location = New System.Drawing.Point(19, 20)
        Me.CheckBoxPES2010Close.Name = "CheckBoxPES2010Close"
        Me.CheckBoxPES2010Close.Size = New System.Drawing.Size(109, 17)
        Me.CheckBoxPES2010Close.TabIndex = 0
        Me.CheckBoxPES2010Close.Text = "PES 2010 - Close"
        Me.CheckBoxPES2010Close.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010Medium
        '
        Me.CheckBoxPES2010Medium.AutoSize = True
        Me.CheckBoxPES2010Medium.Location = New System.Drawing.Point(19, 43)
        Me.CheckBoxPES2010Medium.Name = "CheckBoxPES2010Medium"
        Me.CheckBoxPES2010Medium.Size = New System.Drawing.Size(120, 17)
        Me.CheckBoxPES2010Medium.TabIndex = 1
        Me.CheckBoxPES2010Medium.Text = "PES 2010 - Medium"
        Me.CheckBoxPES2010Medium.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010Wide
        '
        Me.CheckBoxPES2010Wide.AutoSize = True
        Me.CheckBoxPES2010Wide.Location = New System.Drawing.Point(19, 89)
        Me.CheckBoxPES2010Wide.Name = "CheckBoxPES2010Wide"
        Me.CheckBoxPES2010Wide.Size = New System.Drawing.Size(108, 17)
        Me.CheckBoxPES2010Wide.TabIndex = 3
        Me.CheckBoxPES2010Wide.Text = "PES 2010 - Wide"
        Me.CheckBoxPES2010Wide.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010Long
        '
        Me.CheckBoxPES2010Long.AutoSize = True
        Me.CheckBoxPES2010Long.Location = New System.Drawing.Point(19, 66)
        Me.CheckBoxPES2010Long.Name = "CheckBoxPES2010Long"
        Me.CheckBoxPES2010Long.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxPES2010Long.TabIndex = 2
        Me.CheckBoxPES2010Long.Text = "PES 2010 - Long"
        Me.CheckBoxPES2010Long.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010TV2
        '
        Me.CheckBoxPES2010TV2.AutoSize = True
        Me.CheckBoxPES2010TV2.Location = New System.Drawing.Point(19, 135)
        Me.CheckBoxPES2010TV2.Name = "CheckBoxPES2010TV2"
        Me.CheckBoxPES2010TV2.Size = New System.Drawing.Size(157, 17)
        Me.CheckBoxPES2010TV2.TabIndex = 5
        Me.CheckBoxPES2010TV2.Text = "PES 2010 - Broadcast TV 2"
        Me.CheckBoxPES2010TV2.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010TV1
        '
        Me.CheckBoxPES2010TV1.AutoSize = True
        Me.CheckBoxPES2010TV1.Location = New System.Drawing.Point(19, 112)
        Me.CheckBoxPES2010TV1.Name = "CheckBoxPES2010TV1"
        Me.CheckBoxPES2010TV1.Size = New System.Drawing.Size(157, 17)
        Me.CheckBoxPES2010TV1.TabIndex = 4
        Me.CheckBoxPES2010TV1.Text = "PES 2010 - Broadcast TV 1"
        Me.CheckBoxPES2010TV1.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010Player
        '
        Me.CheckBoxPES2010Player.AutoSize = True
        Me.CheckBoxPES2010Player.Location = New System.Drawing.Point(19, 181)
        Me.CheckBoxPES2010Player.Name = "CheckBoxPES2010Player"
        Me.CheckBoxPES2010Player.Size = New System.Drawing.Size(112, 17)
        Me.CheckBoxPES2010Player.TabIndex = 7
        Me.CheckBoxPES2010Player.Text = "PES 2010 - Player"
        Me.CheckBoxPES2010Player.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2010VWide
        '
        Me.CheckBoxPES2010VWide.AutoSize = True
        Me.CheckBoxPES2010VWide.Location = New System.Drawing.Point(19, 158)
        Me.CheckBoxPES2010VWide.Name = "CheckBoxPES2010VWide"
        Me.CheckBoxPES2010VWide.Size = New System.Drawing.Size(146, 17)
        Me.CheckBoxPES2010VWide.TabIndex = 6
        Me.CheckBoxPES2010VWide.Text = "PES 2010 - Vertical Wide"
        Me.CheckBoxPES2010VWide.UseVisualStyleBackColor = True
        '
        'CheckBoxImportAllPES2010
        '
        Me.CheckBoxImportAllPES2010.AutoSize = True
        Me.CheckBoxImportAllPES2010.Location = New System.Drawing.Point(19, 212)
        Me.CheckBoxImportAllPES2010.Name = "CheckBoxImportAllPES2010"
        Me.CheckBoxImportAllPES2010.Size = New System.Drawing.Size(189, 17)
        Me.CheckBoxImportAllPES2010.TabIndex = 8
        Me.CheckBoxImportAllPES2010.Text = "import all PES 2010 Camera Types"
        Me.CheckBoxImportAllPES2010.UseVisualStyleBackColor = True
        '
        'GroupBoxPES2010Import
        '
        Me.GroupBoxPES2010Import.Controls.Add(Me.GroupBox1)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxImportAllPES2010)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010Player)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010VWide)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010TV2)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010TV1)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010Wide)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010Long)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010Medium)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2010Close)
        Me.GroupBoxPES2010Import.Location = New System.Drawing.Point(12, 3)
        Me.GroupBoxPES2010Import.Name = "GroupBoxPES2010Import"
        Me.GroupBoxPES2010Import.Size = New System.Drawing.Size(217, 235)
        Me.GroupBoxPES2010Import.TabIndex = 9
        Me.GroupBoxPES2010Import.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(11, 196)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(196, 10)
        Me.GroupBox1.TabIndex = 62
        Me.GroupBox1.TabStop = False
        '
        'ButtonImportPES2010
        '
        Me.ButtonImportPES2010.Location = New System.Drawing.Point(12, 272)
        Me.ButtonImportPES2010.Name = "ButtonImportPES2010"
        Me.ButtonImportPES2010.Size = New System.Drawing.Size(217, 28)
        Me.ButtonImportPES2010.TabIndex = 10
        Me.ButtonImportPES2010.Text = "import ..."
        Me.ButtonImportPES2010.UseVisualStyleBackColor = True
        '
        'TextBoxCamera
        '
        Me.TextBoxCamera.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCamera.Location = New System.Drawing.Point(86, 242)
        Me.TextBoxCamera.Name = "TextBoxCamera"
        Me.TextBoxCamera.Size = New System.Drawing.Size(143, 21)
        Me.TextBoxCamera.TabIndex = 11
        Me.TextBoxCamera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 245)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "replaced with:"
        '
        'pes2010_Cameras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(235, 310)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxCamera)
        Me.Controls.Add(Me.ButtonImportPES2010)
        Me.Controls.Add(Me.GroupBoxPES2010Import)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pes2010_Cameras"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PES 2010 Camera Types ..."
        Me.GroupBoxPES2010Import.ResumeLayout(False)
        Me.GroupBoxPES2010Import.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxPES2010Close As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010Medium As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010Wide As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010Long As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010TV2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010TV1 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010Player As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2010VWide As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxImportAllPES2010 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPES2010Import As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonImportPES2010 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxCamera As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
