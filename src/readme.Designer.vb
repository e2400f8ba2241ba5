<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class readme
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
        Me.TextBoxReadme = New System.Windows.Forms.TextBox()
        Me.ButtonClose = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxReadme
        '
        Me.TextBoxReadme.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxReadme.Multiline = True
        Me.TextBoxReadme.Name = "TextBoxReadme"
        Me.TextBoxReadme.ReadOnly = True
        Me.TextBoxReadme.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxReadme.Size = New System.Drawing.Size(342, 180)
        Me.TextBoxReadme.TabIndex = 0
        Me.TextBoxReadme.Text = "1. File > open EXE: choose pes2014.exe, then system.bin." & vbCrLf & _
            "2. Choose a camera type and change height, near, far, angle and modulator." & vbCrLf & _
            "3. Press ""accept ..."" to keep the values for that camera type." & vbCrLf & _
            "4. File > save EXE writes them into pes2014.exe and system.bin." & vbCrLf & _
            "Tools: backup the exe (pes2014.exe.bak) or restore the original cameras."
        '
        'ButtonClose
        '
        Me.ButtonClose.Location = New System.Drawing.Point(246, 200)
        Me.ButtonClose.Name = "ButtonClose"
        Me.ButtonClose.Size = New System.Drawing.Size(108, 28)
        Me.ButtonClose.TabIndex = 1
        Me.ButtonClose.Text = "close ..."
        Me.ButtonClose.UseVisualStyleBackColor = True
        '
        'readme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 240)
        Me.Controls.Add(Me.ButtonClose)
        Me.Controls.Add(Me.TextBoxReadme)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "readme"
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Readme"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxReadme As System.Windows.Forms.TextBox
    Friend WithEvents ButtonClose As System.Windows.Forms.Button
End Class
