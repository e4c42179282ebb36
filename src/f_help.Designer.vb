<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class f_help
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
        Me.HelpText = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'HelpText
        '
        Me.HelpText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpText.Multiline = True
        Me.HelpText.Name = "HelpText"
        Me.HelpText.ReadOnly = True
        Me.HelpText.TabIndex = 0
        Me.HelpText.Text = "Each row binds a key of the remote control to a description, a sound link and a picture." & vbCrLf &
            "Test plays a row's link, so you can try it." & vbCrLf &
            "File saves the rows to a CSV file (Save As...) and opens one again (Open...)." & vbCrLf &
            "Start opens the player, full screen or as a resizable window." & vbCrLf &
            "In the player, pressing a row's key shows its picture and plays its link. Clicking the player hides it." & vbCrLf &
            "Stretch fits the picture to the player; No Stretch centres it."
        '
        'f_help
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(560, 120)
        Me.Controls.Add(Me.HelpText)
        Me.Name = "f_help"
        Me.Text = "How to use"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents HelpText As TextBox
End Class
