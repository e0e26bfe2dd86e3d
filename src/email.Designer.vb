<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class email
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents lstMail As System.Windows.Forms.ListBox
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents btnReply As System.Windows.Forms.Button

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblTitle = New System.Windows.Forms.Label
        Me.lstMail = New System.Windows.Forms.ListBox
        Me.txtMessage = New System.Windows.Forms.TextBox
        Me.btnReply = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.DodgerBlue
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(49, 26)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(664, 24)
        Me.lblTitle.Text = "Inbox"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lstMail
        '
        Me.lstMail.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstMail.Items.AddRange(New Object() {"admin      Welcome aboard", "bank       Statement ready", "unknown    Re: the job"})
        Me.lstMail.Location = New System.Drawing.Point(49, 58)
        Me.lstMail.Name = "lstMail"
        Me.lstMail.Size = New System.Drawing.Size(664, 140)
        '
        'txtMessage
        '
        Me.txtMessage.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessage.Location = New System.Drawing.Point(49, 210)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.ReadOnly = True
        Me.txtMessage.Size = New System.Drawing.Size(664, 264)
        Me.txtMessage.Text = "Welcome aboard. Your account is ready."
        '
        'btnReply
        '
        Me.btnReply.BackColor = System.Drawing.Color.MidnightBlue
        Me.btnReply.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnReply.Location = New System.Drawing.Point(625, 486)
        Me.btnReply.Name = "btnReply"
        Me.btnReply.Size = New System.Drawing.Size(88, 24)
        Me.btnReply.Text = "Reply"
        '
        'email
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(762, 543)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblTitle, Me.lstMail, Me.txtMessage, Me.btnReply})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "email"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SH Email"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
