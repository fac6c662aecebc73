<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class help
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
        Me.txt_help = New System.Windows.Forms.TextBox()
        Me.cmd_Close = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'txt_help
        '
        Me.txt_help.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_help.Lines = New String() {"Encode to Text: on the Encode tab, type the message in 'Input Text' and click Encode. Each character is shifted by 7 and the result is shown in 'Encoded Text'.", "", "Encode to File: check 'Encode to File', enter a password of 8 to 24 characters, choose the output target with ""..."" and click Encode. The input text is saved encrypted as <name>.vCrypt.", "", "Decode Text: on the Decode tab, put the encoded text in 'Encoded Text' and click Decode. Each character is shifted back by 7 and shown in 'Decoded Text'.", "", "Decode a File: check 'Decode a File', select the .vCrypt file with ""..."", enter the same password and click Decode. The text is shown in 'Decoded Text'.", "", "Clear: each 'Clear' link empties the box above it.", "", "Alt+E moves to the Encode button, Alt+D to the Decode button."}
        Me.txt_help.Location = New System.Drawing.Point(12, 12)
        Me.txt_help.Multiline = True
        Me.txt_help.Name = "txt_help"
        Me.txt_help.ReadOnly = True
        Me.txt_help.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt_help.Size = New System.Drawing.Size(460, 300)
        Me.txt_help.TabIndex = 1
        '
        'cmd_Close
        '
        Me.cmd_Close.Location = New System.Drawing.Point(397, 320)
        Me.cmd_Close.Name = "cmd_Close"
        Me.cmd_Close.Size = New System.Drawing.Size(75, 25)
        Me.cmd_Close.TabIndex = 0
        Me.cmd_Close.Text = "Close"
        Me.cmd_Close.UseVisualStyleBackColor = True
        '
        'help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.cmd_Close
        Me.ClientSize = New System.Drawing.Size(484, 355)
        Me.Controls.Add(Me.cmd_Close)
        Me.Controls.Add(Me.txt_help)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "help"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Help"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_help As System.Windows.Forms.TextBox
    Friend WithEvents cmd_Close As System.Windows.Forms.Button
End Class
