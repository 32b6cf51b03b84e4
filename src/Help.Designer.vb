<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Help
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
        Me.TextBoxHelp = New System.Windows.Forms.TextBox()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBoxHelp
        '
        Me.TextBoxHelp.Location = New System.Drawing.Point(12, 12)
        Me.TextBoxHelp.Multiline = True
        Me.TextBoxHelp.Name = "TextBoxHelp"
        Me.TextBoxHelp.ReadOnly = True
        Me.TextBoxHelp.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxHelp.Size = New System.Drawing.Size(360, 250)
        Me.TextBoxHelp.TabIndex = 1
        Me.TextBoxHelp.Text = ".wii tab, Unscramble:" & vbCrLf & _
            "Browse .wii picks the dump, Save .iso names the image to write. Unscramble to ISO runs Files\unscrambler.exe." & vbCrLf & vbCrLf & _
            ".wii tab, Burn using ImgBurn:" & vbCrLf & _
            "Select ImgBurn.exe, then Burn using ImgBurn writes the .iso named above at 2.4X." & vbCrLf & vbCrLf & _
            ".wbfs tab, .wbfs:" & vbCrLf & _
            "Browse .iso picks the image, Save .wbfs the folder to write into. Choose Size Split and Convert Options, then Convert." & vbCrLf & vbCrLf & _
            ".wbfs tab, .iso:" & vbCrLf & _
            "Browse .wbfs picks the file, Save .iso names the image to write, then Convert." & vbCrLf & vbCrLf & _
            "The tool's output shows in the Output box. When a job ends, a dialog shows the size, location, game ID and title."
        '
        'ButtonOK
        '
        Me.ButtonOK.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ButtonOK.Location = New System.Drawing.Point(297, 268)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(75, 23)
        Me.ButtonOK.TabIndex = 0
        Me.ButtonOK.Text = "OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Help
        '
        Me.AcceptButton = Me.ButtonOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(384, 303)
        Me.Controls.Add(Me.ButtonOK)
        Me.Controls.Add(Me.TextBoxHelp)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Help"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxHelp As System.Windows.Forms.TextBox
    Friend WithEvents ButtonOK As System.Windows.Forms.Button
End Class
