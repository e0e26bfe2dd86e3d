<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class terminal
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Console As Skin_Designer.Terminal_IO_Textbox

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Console = New Skin_Designer.Terminal_IO_Textbox
        Me.SuspendLayout()
        '
        'Console
        '
        Me.Console.Location = New System.Drawing.Point(0, 72)
        Me.Console.Name = "Console"
        Me.Console.Size = New System.Drawing.Size(768, 400)
        '
        'terminal
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(768, 544)
        Me.Controls.Add(Me.Console)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "terminal"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SH Terminal"
        Me.ResumeLayout(False)

    End Sub

End Class
