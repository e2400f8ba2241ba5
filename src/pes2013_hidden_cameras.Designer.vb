<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pes2013_hidden_cameras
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
        Me.CheckBoxPES2013Front = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013Hidden5 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CheckBoxPES2013Hidden6 = New System.Windows.Forms.CheckBox()
        Me.TextBoxCamera = New System.Windows.Forms.TextBox()
        Me.ButtonImportPES2011 = New System.Windows.Forms.Button()
        Me.CheckBoxPES2013Hidden7 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013Hidden4 = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013BroadcastingClose = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013BroadcastingLong = New System.Windows.Forms.CheckBox()
        Me.GroupBoxPES2010Import = New System.Windows.Forms.GroupBox()
        Me.CheckBoxPES2013BroadcastingWide = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013Close = New System.Windows.Forms.CheckBox()
        Me.CheckBoxPES2013VerticalFar = New System.Windows.Forms.CheckBox()
        Me.LabelImportHiddenCamera = New System.Windows.Forms.Label()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.GroupBoxPES2010Import.SuspendLayout()
        Me.SuspendLayout()
        '
        'CheckBoxPES2013Front
        '
        Me.CheckBoxPES2013Front.AutoSize = True
        Me.CheckBoxPES2013Front.Location = New System.Drawing.Point(19, 204)
        Me.CheckBoxPES2013Front.Name = "CheckBoxPES2013Front"
        Me.CheckBoxPES2013Front.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxPES2013Front.TabIndex = 8
        Me.CheckBoxPES2013Front.Text = "PES 2013 - Front"
        Me.CheckBoxPES2013Front.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013Hidden5
        '
        Me.CheckBoxPES2013Hidden5.AutoSize = True
        Me.CheckBoxPES2013Hidden5.Location = New System.Drawing.Point(19, 135)
        Me.CheckBoxPES2013Hidden5.Name = "CheckBoxPES2013Hidden5"
        Me.CheckBoxPES2013Hidden5.Size = New System.Drawing.Size(123, 17)
        Me.CheckBoxPES2013Hidden5.TabIndex = 5
        Me.CheckBoxPES2013Hidden5.Text = "PES 2013 - Hidden 5"
        Me.CheckBoxPES2013Hidden5.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(75, 13)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "replaced with:"
        '
        'CheckBoxPES2013Hidden6
        '
        Me.CheckBoxPES2013Hidden6.AutoSize = True
        Me.CheckBoxPES2013Hidden6.Location = New System.Drawing.Point(19, 158)
        Me.CheckBoxPES2013Hidden6.Name = "CheckBoxPES2013Hidden6"
        Me.CheckBoxPES2013Hidden6.Size = New System.Drawing.Size(123, 17)
        Me.CheckBoxPES2013Hidden6.TabIndex = 6
        Me.CheckBoxPES2013Hidden6.Text = "PES 2013 - Hidden 6"
        Me.CheckBoxPES2013Hidden6.UseVisualStyleBackColor = True
        '
        'TextBoxCamera
        '
        Me.TextBoxCamera.BackColor = System.Drawing.Color.Red
        Me.TextBoxCamera.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBoxCamera.Location = New System.Drawing.Point(130, 37)
        Me.TextBoxCamera.Name = "TextBoxCamera"
        Me.TextBoxCamera.Size = New System.Drawing.Size(159, 21)
        Me.TextBoxCamera.TabIndex = 19
        Me.TextBoxCamera.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ButtonImportPES2011
        '
        Me.ButtonImportPES2011.Location = New System.Drawing.Point(12, 77)
        Me.ButtonImportPES2011.Name = "ButtonImportPES2011"
        Me.ButtonImportPES2011.Size = New System.Drawing.Size(109, 28)
        Me.ButtonImportPES2011.TabIndex = 18
        Me.ButtonImportPES2011.Text = "import ..."
        Me.ButtonImportPES2011.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013Hidden7
        '
        Me.CheckBoxPES2013Hidden7.AutoSize = True
        Me.CheckBoxPES2013Hidden7.Location = New System.Drawing.Point(19, 181)
        Me.CheckBoxPES2013Hidden7.Name = "CheckBoxPES2013Hidden7"
        Me.CheckBoxPES2013Hidden7.Size = New System.Drawing.Size(123, 17)
        Me.CheckBoxPES2013Hidden7.TabIndex = 7
        Me.CheckBoxPES2013Hidden7.Text = "PES 2013 - Hidden 7"
        Me.CheckBoxPES2013Hidden7.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013Hidden4
        '
        Me.CheckBoxPES2013Hidden4.AutoSize = True
        Me.CheckBoxPES2013Hidden4.Location = New System.Drawing.Point(19, 112)
        Me.CheckBoxPES2013Hidden4.Name = "CheckBoxPES2013Hidden4"
        Me.CheckBoxPES2013Hidden4.Size = New System.Drawing.Size(123, 17)
        Me.CheckBoxPES2013Hidden4.TabIndex = 4
        Me.CheckBoxPES2013Hidden4.Text = "PES 2013 - Hidden 4"
        Me.CheckBoxPES2013Hidden4.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013BroadcastingClose
        '
        Me.CheckBoxPES2013BroadcastingClose.AutoSize = True
        Me.CheckBoxPES2013BroadcastingClose.Location = New System.Drawing.Point(19, 89)
        Me.CheckBoxPES2013BroadcastingClose.Name = "CheckBoxPES2013BroadcastingClose"
        Me.CheckBoxPES2013BroadcastingClose.Size = New System.Drawing.Size(172, 17)
        Me.CheckBoxPES2013BroadcastingClose.TabIndex = 3
        Me.CheckBoxPES2013BroadcastingClose.Text = "PES 2013 - Broadcasting Close"
        Me.CheckBoxPES2013BroadcastingClose.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013BroadcastingLong
        '
        Me.CheckBoxPES2013BroadcastingLong.AutoSize = True
        Me.CheckBoxPES2013BroadcastingLong.Location = New System.Drawing.Point(19, 66)
        Me.CheckBoxPES2013BroadcastingLong.Name = "CheckBoxPES2013BroadcastingLong"
        Me.CheckBoxPES2013BroadcastingLong.Size = New System.Drawing.Size(169, 17)
        Me.CheckBoxPES2013BroadcastingLong.TabIndex = 2
        Me.CheckBoxPES2013BroadcastingLong.Text = "PES 2013 - Broadcasting Long"
        Me.CheckBoxPES2013BroadcastingLong.UseVisualStyleBackColor = True
        '
        'GroupBoxPES2010Import
        '
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013VerticalFar)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Front)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Hidden7)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Hidden6)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Hidden5)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Hidden4)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013BroadcastingClose)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013BroadcastingLong)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013BroadcastingWide)
        Me.GroupBoxPES2010Import.Controls.Add(Me.CheckBoxPES2013Close)
        Me.GroupBoxPES2010Import.Location = New System.Drawing.Point(442, 34)
        Me.GroupBoxPES2010Import.Name = "GroupBoxPES2010Import"
        Me.GroupBoxPES2010Import.Size = New System.Drawing.Size(217, 258)
        Me.GroupBoxPES2010Import.TabIndex = 17
        Me.GroupBoxPES2010Import.TabStop = False
        '
        'CheckBoxPES2013BroadcastingWide
        '
        Me.CheckBoxPES2013BroadcastingWide.AutoSize = True
        Me.CheckBoxPES2013BroadcastingWide.Location = New System.Drawing.Point(19, 43)
        Me.CheckBoxPES2013BroadcastingWide.Name = "CheckBoxPES2013BroadcastingWide"
        Me.CheckBoxPES2013BroadcastingWide.Size = New System.Drawing.Size(170, 17)
        Me.CheckBoxPES2013BroadcastingWide.TabIndex = 1
        Me.CheckBoxPES2013BroadcastingWide.Text = "PES 2013 - Broadcasting Wide"
        Me.CheckBoxPES2013BroadcastingWide.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013Close
        '
        Me.CheckBoxPES2013Close.AutoSize = True
        Me.CheckBoxPES2013Close.Location = New System.Drawing.Point(19, 20)
        Me.CheckBoxPES2013Close.Name = "CheckBoxPES2013Close"
        Me.CheckBoxPES2013Close.Size = New System.Drawing.Size(107, 17)
        Me.CheckBoxPES2013Close.TabIndex = 0
        Me.CheckBoxPES2013Close.Text = "PES 2013 - Close"
        Me.CheckBoxPES2013Close.UseVisualStyleBackColor = True
        '
        'CheckBoxPES2013VerticalFar
        '
        Me.CheckBoxPES2013VerticalFar.AutoSize = True
        Me.CheckBoxPES2013VerticalFar.Location = New System.Drawing.Point(19, 227)
        Me.CheckBoxPES2013VerticalFar.Name = "CheckBoxPES2013VerticalFar"
        Me.CheckBoxPES2013VerticalFar.Size = New System.Drawing.Size(135, 17)
        Me.CheckBoxPES2013VerticalFar.TabIndex = 9
        Me.CheckBoxPES2013VerticalFar.Text = "PES 2013 - Vertical Far"
        Me.CheckBoxPES2013VerticalFar.UseVisualStyleBackColor = True
        '
        'LabelImportHiddenCamera
        '
        Me.LabelImportHiddenCamera.AutoSize = True
        Me.LabelImportHiddenCamera.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelImportHiddenCamera.ForeColor = System.Drawing.Color.Red
        Me.LabelImportHiddenCamera.Location = New System.Drawing.Point(12, 12)
        Me.LabelImportHiddenCamera.Name = "LabelImportHiddenCamera"
        Me.LabelImportHiddenCamera.Size = New System.Drawing.Size(19, 14)
        Me.LabelImportHiddenCamera.TabIndex = 22
        Me.LabelImportHiddenCamera.Text = "..."
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(181, 77)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(108, 28)
        Me.ButtonClose.TabIndex = 23
        Me.ButtonClose.Text = "close ..."
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'pes2013_hidden_cameras
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(302, 120)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.LabelImportHiddenCamera)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBoxCamera)
        Me.Controls.Add(Me.ButtonImportPES2011)
        Me.Controls.Add(Me.GroupBoxPES2010Import)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "pes2013_hidden_cameras"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "import PES 2013 Hidden Camera Types"
        Me.GroupBoxPES2010Import.ResumeLayout(False)
        Me.GroupBoxPES2010Import.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CheckBoxPES2013Front As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013Hidden5 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CheckBoxPES2013Hidden6 As System.Windows.Forms.CheckBox
    Friend WithEvents TextBoxCamera As System.Windows.Forms.TextBox
    Friend WithEvents ButtonImportPES2011 As System.Windows.Forms.Button
    Friend WithEvents CheckBoxPES2013Hidden7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013Hidden4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013BroadcastingClose As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013BroadcastingLong As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBoxPES2010Import As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxPES2013BroadcastingWide As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013Close As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxPES2013VerticalFar As System.Windows.Forms.CheckBox
    Friend WithEvents LabelImportHiddenCamera As System.Windows.Forms.Label
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
