<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class explorer
    Inherits System.Windows.Forms.Form

    'Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnEnter As System.Windows.Forms.Button
    Friend WithEvents File_List As System.Windows.Forms.ListBox
    Friend WithEvents btnDIRUP As System.Windows.Forms.Button
    Friend WithEvents AddressBar As System.Windows.Forms.TextBox

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnEnter = New System.Windows.Forms.Button
        Me.File_List = New System.Windows.Forms.ListBox
        Me.btnDIRUP = New System.Windows.Forms.Button
        Me.AddressBar = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Location = New System.Drawing.Point(49, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(664, 24)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "                 Name                          Size            Type      E    " & _
            "C               Date        "
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnEnter
        '
        Me.btnEnter.BackColor = System.Drawing.Color.DimGray
        Me.btnEnter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnEnter.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEnter.ForeColor = System.Drawing.Color.WhiteSmoke
        Me.btnEnter.Location = New System.Drawing.Point(625, 26)
        Me.btnEnter.Name = "btnEnter"
        Me.btnEnter.Size = New System.Drawing.Size(88, 22)
        Me.btnEnter.TabIndex = 146
        Me.btnEnter.Text = "Enter"
        '
        'File_List
        '
        Me.File_List.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.File_List.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.File_List.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.File_List.ForeColor = System.Drawing.Color.White
        Me.File_List.ItemHeight = 17
        Me.File_List.Location = New System.Drawing.Point(49, 74)
        Me.File_List.Name = "File_List"
        Me.File_List.ScrollAlwaysVisible = True
        Me.File_List.Size = New System.Drawing.Size(664, 442)
        Me.File_List.TabIndex = 143
        '
        'btnDIRUP
        '
        Me.btnDIRUP.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnDIRUP.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDIRUP.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDIRUP.ForeColor = System.Drawing.Color.White
        Me.btnDIRUP.Location = New System.Drawing.Point(49, 26)
        Me.btnDIRUP.Name = "btnDIRUP"
        Me.btnDIRUP.Size = New System.Drawing.Size(24, 22)
        Me.btnDIRUP.TabIndex = 145
        Me.btnDIRUP.Text = "^"
        '
        'AddressBar
        '
        Me.AddressBar.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.AddressBar.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AddressBar.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        Me.AddressBar.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AddressBar.ForeColor = System.Drawing.Color.White
        Me.AddressBar.Location = New System.Drawing.Point(73, 26)
        Me.AddressBar.MaxLength = 500
        Me.AddressBar.Name = "AddressBar"
        Me.AddressBar.Size = New System.Drawing.Size(559, 24)
        Me.AddressBar.TabIndex = 144
        Me.AddressBar.Text = "c:\"
        '
        'explorer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(762, 543)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.btnEnter, Me.File_List, Me.btnDIRUP, Me.AddressBar})
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "explorer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SH File Explorer"
        Me.ResumeLayout(False)

    End Sub

End Class
