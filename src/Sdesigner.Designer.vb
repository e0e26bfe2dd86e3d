Partial Public Class Sdesigner
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Color_Theme As System.Windows.Forms.TabPage
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtStandard_Back As Skin_Designer.select_color
    Friend WithEvents txtLocked_Fore As Skin_Designer.select_color
    Friend WithEvents txtLocked_Backcolor As Skin_Designer.select_color
    Friend WithEvents txtStandard_Fore As Skin_Designer.select_color
    Friend WithEvents btnHighlighted_Fore As Skin_Designer.select_color
    Friend WithEvents btnHighlighted_Back As Skin_Designer.select_color
    Friend WithEvents btnStandard_Forecolor As Skin_Designer.select_color
    Friend WithEvents btnStandard_Backcolor As Skin_Designer.select_color
    Friend WithEvents lblHighlighted_Fore As Skin_Designer.select_color
    Friend WithEvents lblHighlighted_Back As Skin_Designer.select_color
    Friend WithEvents lblStandard_Fore As Skin_Designer.select_color
    Friend WithEvents lblStandard_Back As Skin_Designer.select_color
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtHighlighted_Fore As Skin_Designer.select_color
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtHighlighted_Back As Skin_Designer.select_color
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Slider_Front As Skin_Designer.select_color
    Friend WithEvents Slider_Back As Skin_Designer.select_color
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents listStandard_Fore As Skin_Designer.select_color
    Friend WithEvents listStandard_Back As Skin_Designer.select_color
    Friend WithEvents Preview As System.Windows.Forms.TabPage
    Friend WithEvents picDesktop_Shutdown As System.Windows.Forms.PictureBox
    Friend WithEvents btnSidebar As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox9 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Skinbox3 As System.Windows.Forms.PictureBox
    Friend WithEvents SkinBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Email As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Logoff As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Notes As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Jukebox As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Finance As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Terminal As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_PCQ As System.Windows.Forms.PictureBox
    Friend WithEvents picDesktop_Explorer As System.Windows.Forms.PictureBox
    Friend WithEvents Theme_Phase As System.Windows.Forms.TabControl
    Friend WithEvents btnClose As System.Windows.Forms.PictureBox
    Friend WithEvents btnMinimize As System.Windows.Forms.PictureBox
    Friend WithEvents pnlStats As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtImage_Name As System.Windows.Forms.TextBox
    Friend WithEvents txtMouse_Out As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents txtMouse_Over As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtTop As System.Windows.Forms.TextBox
    Friend WithEvents txtHeight As System.Windows.Forms.TextBox
    Friend WithEvents txtWidth As System.Windows.Forms.TextBox
    Friend WithEvents txtLeft As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents txtMouse_Click As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Load_Skin As System.Windows.Forms.TabPage
    Friend WithEvents btnLoad_Skin As System.Windows.Forms.Button
    Friend WithEvents OpenFile As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Save_Skin As System.Windows.Forms.TabPage
    Friend WithEvents SaveFile As System.Windows.Forms.SaveFileDialog
    Friend WithEvents btnSave_Skin As System.Windows.Forms.Button
    Friend WithEvents lblNote As System.Windows.Forms.Label
    Friend WithEvents picLoading_Front As System.Windows.Forms.Label
    Friend WithEvents picLoading_Back As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents pnlForecolor As Skin_Designer.select_color
    Friend WithEvents pnlBackcolor As Skin_Designer.select_color
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents lblMRUSkin As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Sdesigner))
        Me.Theme_Phase = New System.Windows.Forms.TabControl
        Me.Load_Skin = New System.Windows.Forms.TabPage
        Me.lblMRUSkin = New System.Windows.Forms.Label
        Me.lblNote = New System.Windows.Forms.Label
        Me.btnLoad_Skin = New System.Windows.Forms.Button
        Me.Color_Theme = New System.Windows.Forms.TabPage
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnHighlighted_Fore = New Skin_Designer.select_color
        Me.Label13 = New System.Windows.Forms.Label
        Me.btnHighlighted_Back = New Skin_Designer.select_color
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnStandard_Forecolor = New Skin_Designer.select_color
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.btnStandard_Backcolor = New Skin_Designer.select_color
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtHighlighted_Fore = New Skin_Designer.select_color
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtHighlighted_Back = New Skin_Designer.select_color
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtLocked_Fore = New Skin_Designer.select_color
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtLocked_Backcolor = New Skin_Designer.select_color
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtStandard_Fore = New Skin_Designer.select_color
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtStandard_Back = New Skin_Designer.select_color
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblHighlighted_Fore = New Skin_Designer.select_color
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblHighlighted_Back = New Skin_Designer.select_color
        Me.Label9 = New System.Windows.Forms.Label
        Me.lblStandard_Fore = New Skin_Designer.select_color
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.lblStandard_Back = New Skin_Designer.select_color
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.Label21 = New System.Windows.Forms.Label
        Me.Slider_Front = New Skin_Designer.select_color
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Slider_Back = New Skin_Designer.select_color
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.listStandard_Fore = New Skin_Designer.select_color
        Me.listStandard_Back = New Skin_Designer.select_color
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.pnlForecolor = New Skin_Designer.select_color
        Me.pnlBackcolor = New Skin_Designer.select_color
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Preview = New System.Windows.Forms.TabPage
        Me.picLoading_Front = New System.Windows.Forms.Label
        Me.picLoading_Back = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.pnlStats = New System.Windows.Forms.Panel
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.txtLeft = New System.Windows.Forms.TextBox
        Me.txtTop = New System.Windows.Forms.TextBox
        Me.txtHeight = New System.Windows.Forms.TextBox
        Me.txtWidth = New System.Windows.Forms.TextBox
        Me.txtMouse_Click = New System.Windows.Forms.TextBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.txtMouse_Over = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.txtMouse_Out = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.txtImage_Name = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.btnClose = New System.Windows.Forms.PictureBox
        Me.btnMinimize = New System.Windows.Forms.PictureBox
        Me.picDesktop_Shutdown = New System.Windows.Forms.PictureBox
        Me.btnSidebar = New System.Windows.Forms.PictureBox
        Me.Skinbox8 = New System.Windows.Forms.PictureBox
        Me.Skinbox2 = New System.Windows.Forms.PictureBox
        Me.Skinbox6 = New System.Windows.Forms.PictureBox
        Me.Skinbox4 = New System.Windows.Forms.PictureBox
        Me.Skinbox9 = New System.Windows.Forms.PictureBox
        Me.Skinbox7 = New System.Windows.Forms.PictureBox
        Me.Skinbox3 = New System.Windows.Forms.PictureBox
        Me.SkinBox1 = New System.Windows.Forms.PictureBox
        Me.picDesktop_Email = New System.Windows.Forms.PictureBox
        Me.picDesktop_Logoff = New System.Windows.Forms.PictureBox
        Me.picDesktop_Notes = New System.Windows.Forms.PictureBox
        Me.picDesktop_Jukebox = New System.Windows.Forms.PictureBox
        Me.picDesktop_Finance = New System.Windows.Forms.PictureBox
        Me.picDesktop_Terminal = New System.Windows.Forms.PictureBox
        Me.picDesktop_PCQ = New System.Windows.Forms.PictureBox
        Me.picDesktop_Explorer = New System.Windows.Forms.PictureBox
        Me.Save_Skin = New System.Windows.Forms.TabPage
        Me.btnSave_Skin = New System.Windows.Forms.Button
        Me.OpenFile = New System.Windows.Forms.OpenFileDialog
        Me.SaveFile = New System.Windows.Forms.SaveFileDialog
        Me.Theme_Phase.SuspendLayout()
        Me.Load_Skin.SuspendLayout()
        Me.Color_Theme.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Preview.SuspendLayout()
        Me.pnlStats.SuspendLayout()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnMinimize, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Shutdown, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.btnSidebar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Skinbox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SkinBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Email, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Logoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Notes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Jukebox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Finance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Terminal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_PCQ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picDesktop_Explorer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Save_Skin.SuspendLayout()
        Me.SuspendLayout()
        '
        'Theme_Phase
        '
        Me.Theme_Phase.Controls.Add(Me.Load_Skin)
        Me.Theme_Phase.Controls.Add(Me.Color_Theme)
        Me.Theme_Phase.Controls.Add(Me.Preview)
        Me.Theme_Phase.Controls.Add(Me.Save_Skin)
        Me.Theme_Phase.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Theme_Phase.Location = New System.Drawing.Point(0, 0)
        Me.Theme_Phase.Name = "Theme_Phase"
        Me.Theme_Phase.SelectedIndex = 0
        Me.Theme_Phase.Size = New System.Drawing.Size(808, 626)
        Me.Theme_Phase.TabIndex = 2
        '
        'Load_Skin
        '
        Me.Load_Skin.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Load_Skin.Controls.Add(Me.lblMRUSkin)
        Me.Load_Skin.Controls.Add(Me.lblNote)
        Me.Load_Skin.Controls.Add(Me.btnLoad_Skin)
        Me.Load_Skin.Location = New System.Drawing.Point(4, 22)
        Me.Load_Skin.Name = "Load_Skin"
        Me.Load_Skin.Size = New System.Drawing.Size(800, 600)
        Me.Load_Skin.TabIndex = 2
        Me.Load_Skin.Text = "Load Skin"
        '
        'lblMRUSkin
        '
        Me.lblMRUSkin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMRUSkin.ForeColor = System.Drawing.Color.White
        Me.lblMRUSkin.Location = New System.Drawing.Point(8, 537)
        Me.lblMRUSkin.Name = "lblMRUSkin"
        Me.lblMRUSkin.Size = New System.Drawing.Size(784, 58)
        Me.lblMRUSkin.TabIndex = 2
        Me.lblMRUSkin.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblNote
        '
        Me.lblNote.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblNote.ForeColor = System.Drawing.Color.White
        Me.lblNote.Location = New System.Drawing.Point(68, 48)
        Me.lblNote.Name = "lblNote"
        Me.lblNote.Size = New System.Drawing.Size(664, 288)
        Me.lblNote.TabIndex = 1
        Me.lblNote.Text = "The Design Proccess:"
        '
        'btnLoad_Skin
        '
        Me.btnLoad_Skin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnLoad_Skin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLoad_Skin.ForeColor = System.Drawing.Color.White
        Me.btnLoad_Skin.Location = New System.Drawing.Point(340, 368)
        Me.btnLoad_Skin.Name = "btnLoad_Skin"
        Me.btnLoad_Skin.Size = New System.Drawing.Size(120, 32)
        Me.btnLoad_Skin.TabIndex = 0
        Me.btnLoad_Skin.Text = "Load Skin"
        Me.btnLoad_Skin.UseVisualStyleBackColor = False
        '
        'Color_Theme
        '
        Me.Color_Theme.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Color_Theme.Controls.Add(Me.Panel3)
        Me.Color_Theme.Controls.Add(Me.Panel1)
        Me.Color_Theme.Controls.Add(Me.Panel2)
        Me.Color_Theme.Controls.Add(Me.Panel4)
        Me.Color_Theme.Controls.Add(Me.Panel5)
        Me.Color_Theme.Controls.Add(Me.Panel6)
        Me.Color_Theme.Location = New System.Drawing.Point(4, 22)
        Me.Color_Theme.Name = "Color_Theme"
        Me.Color_Theme.Size = New System.Drawing.Size(800, 600)
        Me.Color_Theme.TabIndex = 0
        Me.Color_Theme.Text = "Color Theme"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.btnHighlighted_Fore)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.btnHighlighted_Back)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.btnStandard_Forecolor)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.btnStandard_Backcolor)
        Me.Panel3.Location = New System.Drawing.Point(544, 32)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(224, 256)
        Me.Panel3.TabIndex = 11
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(8, 192)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(264, 24)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Highlighted Forecolor"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHighlighted_Fore
        '
        Me.btnHighlighted_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnHighlighted_Fore.ForeColor = System.Drawing.Color.White
        Me.btnHighlighted_Fore.Location = New System.Drawing.Point(0, 208)
        Me.btnHighlighted_Fore.Name = "btnHighlighted_Fore"
        Me.btnHighlighted_Fore.Size = New System.Drawing.Size(224, 40)
        Me.btnHighlighted_Fore.TabIndex = 8
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(8, 136)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(264, 24)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Highlighted Backcolor"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnHighlighted_Back
        '
        Me.btnHighlighted_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnHighlighted_Back.ForeColor = System.Drawing.Color.White
        Me.btnHighlighted_Back.Location = New System.Drawing.Point(0, 152)
        Me.btnHighlighted_Back.Name = "btnHighlighted_Back"
        Me.btnHighlighted_Back.Size = New System.Drawing.Size(224, 40)
        Me.btnHighlighted_Back.TabIndex = 6
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(8, 80)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(264, 24)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "Standard Forecolor"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnStandard_Forecolor
        '
        Me.btnStandard_Forecolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnStandard_Forecolor.ForeColor = System.Drawing.Color.White
        Me.btnStandard_Forecolor.Location = New System.Drawing.Point(0, 96)
        Me.btnStandard_Forecolor.Name = "btnStandard_Forecolor"
        Me.btnStandard_Forecolor.Size = New System.Drawing.Size(224, 40)
        Me.btnStandard_Forecolor.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(8, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(264, 24)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Standard Backcolor"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label16.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(0, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(224, 24)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "Button Themes"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnStandard_Backcolor
        '
        Me.btnStandard_Backcolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.btnStandard_Backcolor.ForeColor = System.Drawing.Color.White
        Me.btnStandard_Backcolor.Location = New System.Drawing.Point(0, 40)
        Me.btnStandard_Backcolor.Name = "btnStandard_Backcolor"
        Me.btnStandard_Backcolor.Size = New System.Drawing.Size(224, 40)
        Me.btnStandard_Backcolor.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.txtHighlighted_Fore)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.txtHighlighted_Back)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.txtLocked_Fore)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.txtLocked_Backcolor)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtStandard_Fore)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtStandard_Back)
        Me.Panel1.Location = New System.Drawing.Point(24, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(224, 368)
        Me.Panel1.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 304)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(264, 24)
        Me.Label17.TabIndex = 13
        Me.Label17.Text = "Highlighted Forecolor"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHighlighted_Fore
        '
        Me.txtHighlighted_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtHighlighted_Fore.ForeColor = System.Drawing.Color.White
        Me.txtHighlighted_Fore.Location = New System.Drawing.Point(0, 320)
        Me.txtHighlighted_Fore.Name = "txtHighlighted_Fore"
        Me.txtHighlighted_Fore.Size = New System.Drawing.Size(224, 40)
        Me.txtHighlighted_Fore.TabIndex = 12
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.Location = New System.Drawing.Point(8, 248)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(264, 24)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Highlighted Backcolor"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtHighlighted_Back
        '
        Me.txtHighlighted_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtHighlighted_Back.ForeColor = System.Drawing.Color.White
        Me.txtHighlighted_Back.Location = New System.Drawing.Point(0, 264)
        Me.txtHighlighted_Back.Name = "txtHighlighted_Back"
        Me.txtHighlighted_Back.Size = New System.Drawing.Size(224, 40)
        Me.txtHighlighted_Back.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(8, 192)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(264, 24)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Locked Forecolor"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocked_Fore
        '
        Me.txtLocked_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtLocked_Fore.ForeColor = System.Drawing.Color.White
        Me.txtLocked_Fore.Location = New System.Drawing.Point(0, 208)
        Me.txtLocked_Fore.Name = "txtLocked_Fore"
        Me.txtLocked_Fore.Size = New System.Drawing.Size(224, 40)
        Me.txtLocked_Fore.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(8, 136)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(264, 24)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Locked Backcolor"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLocked_Backcolor
        '
        Me.txtLocked_Backcolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtLocked_Backcolor.ForeColor = System.Drawing.Color.White
        Me.txtLocked_Backcolor.Location = New System.Drawing.Point(0, 152)
        Me.txtLocked_Backcolor.Name = "txtLocked_Backcolor"
        Me.txtLocked_Backcolor.Size = New System.Drawing.Size(224, 40)
        Me.txtLocked_Backcolor.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(8, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(264, 24)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Standard Forecolor"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtStandard_Fore
        '
        Me.txtStandard_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtStandard_Fore.ForeColor = System.Drawing.Color.White
        Me.txtStandard_Fore.Location = New System.Drawing.Point(0, 96)
        Me.txtStandard_Fore.Name = "txtStandard_Fore"
        Me.txtStandard_Fore.Size = New System.Drawing.Size(224, 40)
        Me.txtStandard_Fore.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(264, 24)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Standard Backcolor"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(224, 24)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Textbox Themes"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtStandard_Back
        '
        Me.txtStandard_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.txtStandard_Back.ForeColor = System.Drawing.Color.White
        Me.txtStandard_Back.Location = New System.Drawing.Point(0, 40)
        Me.txtStandard_Back.Name = "txtStandard_Back"
        Me.txtStandard_Back.Size = New System.Drawing.Size(224, 40)
        Me.txtStandard_Back.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.lblHighlighted_Fore)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.lblHighlighted_Back)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.lblStandard_Fore)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.lblStandard_Back)
        Me.Panel2.Location = New System.Drawing.Point(280, 32)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(224, 256)
        Me.Panel2.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(8, 192)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(264, 24)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "Highlighted Forecolor"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHighlighted_Fore
        '
        Me.lblHighlighted_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblHighlighted_Fore.ForeColor = System.Drawing.Color.White
        Me.lblHighlighted_Fore.Location = New System.Drawing.Point(0, 208)
        Me.lblHighlighted_Fore.Name = "lblHighlighted_Fore"
        Me.lblHighlighted_Fore.Size = New System.Drawing.Size(224, 40)
        Me.lblHighlighted_Fore.TabIndex = 8
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 136)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(264, 24)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "Highlighted Backcolor"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHighlighted_Back
        '
        Me.lblHighlighted_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblHighlighted_Back.ForeColor = System.Drawing.Color.White
        Me.lblHighlighted_Back.Location = New System.Drawing.Point(0, 152)
        Me.lblHighlighted_Back.Name = "lblHighlighted_Back"
        Me.lblHighlighted_Back.Size = New System.Drawing.Size(224, 40)
        Me.lblHighlighted_Back.TabIndex = 6
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(264, 24)
        Me.Label9.TabIndex = 5
        Me.Label9.Text = "Standard Forecolor"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblStandard_Fore
        '
        Me.lblStandard_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblStandard_Fore.ForeColor = System.Drawing.Color.White
        Me.lblStandard_Fore.Location = New System.Drawing.Point(0, 96)
        Me.lblStandard_Fore.Name = "lblStandard_Fore"
        Me.lblStandard_Fore.Size = New System.Drawing.Size(224, 40)
        Me.lblStandard_Fore.TabIndex = 4
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(8, 24)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(264, 24)
        Me.Label10.TabIndex = 3
        Me.Label10.Text = "Standard Backcolor"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label11.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(0, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(224, 24)
        Me.Label11.TabIndex = 2
        Me.Label11.Text = "Label Themes"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblStandard_Back
        '
        Me.lblStandard_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.lblStandard_Back.ForeColor = System.Drawing.Color.White
        Me.lblStandard_Back.Location = New System.Drawing.Point(0, 40)
        Me.lblStandard_Back.Name = "lblStandard_Back"
        Me.lblStandard_Back.Size = New System.Drawing.Size(224, 40)
        Me.lblStandard_Back.TabIndex = 0
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Slider_Front)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.Slider_Back)
        Me.Panel4.Location = New System.Drawing.Point(544, 336)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(224, 136)
        Me.Panel4.TabIndex = 11
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.Location = New System.Drawing.Point(8, 80)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(264, 24)
        Me.Label21.TabIndex = 5
        Me.Label21.Text = "Standard Forecolor"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Slider_Front
        '
        Me.Slider_Front.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Slider_Front.ForeColor = System.Drawing.Color.White
        Me.Slider_Front.Location = New System.Drawing.Point(0, 96)
        Me.Slider_Front.Name = "Slider_Front"
        Me.Slider_Front.Size = New System.Drawing.Size(224, 40)
        Me.Slider_Front.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.Location = New System.Drawing.Point(8, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(264, 24)
        Me.Label22.TabIndex = 3
        Me.Label22.Text = "Standard Backcolor"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label23.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(0, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(224, 24)
        Me.Label23.TabIndex = 2
        Me.Label23.Text = "Sliders"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Slider_Back
        '
        Me.Slider_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Slider_Back.ForeColor = System.Drawing.Color.White
        Me.Slider_Back.Location = New System.Drawing.Point(0, 40)
        Me.Slider_Back.Name = "Slider_Back"
        Me.Slider_Back.Size = New System.Drawing.Size(224, 40)
        Me.Slider_Back.TabIndex = 0
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel5.Controls.Add(Me.listStandard_Fore)
        Me.Panel5.Controls.Add(Me.listStandard_Back)
        Me.Panel5.Controls.Add(Me.Label19)
        Me.Panel5.Controls.Add(Me.Label20)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Location = New System.Drawing.Point(280, 336)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(224, 136)
        Me.Panel5.TabIndex = 12
        '
        'listStandard_Fore
        '
        Me.listStandard_Fore.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.listStandard_Fore.ForeColor = System.Drawing.Color.White
        Me.listStandard_Fore.Location = New System.Drawing.Point(0, 96)
        Me.listStandard_Fore.Name = "listStandard_Fore"
        Me.listStandard_Fore.Size = New System.Drawing.Size(224, 40)
        Me.listStandard_Fore.TabIndex = 4
        '
        'listStandard_Back
        '
        Me.listStandard_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.listStandard_Back.ForeColor = System.Drawing.Color.White
        Me.listStandard_Back.Location = New System.Drawing.Point(0, 40)
        Me.listStandard_Back.Name = "listStandard_Back"
        Me.listStandard_Back.Size = New System.Drawing.Size(224, 40)
        Me.listStandard_Back.TabIndex = 0
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.Location = New System.Drawing.Point(8, 80)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(264, 24)
        Me.Label19.TabIndex = 5
        Me.Label19.Text = "Standard Forecolor"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(8, 24)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(264, 24)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "Standard Backcolor"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label24.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(0, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(224, 24)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "Listboxes"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel6.Controls.Add(Me.pnlForecolor)
        Me.Panel6.Controls.Add(Me.pnlBackcolor)
        Me.Panel6.Controls.Add(Me.Label36)
        Me.Panel6.Controls.Add(Me.Label37)
        Me.Panel6.Controls.Add(Me.Label38)
        Me.Panel6.Location = New System.Drawing.Point(24, 432)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(224, 136)
        Me.Panel6.TabIndex = 13
        '
        'pnlForecolor
        '
        Me.pnlForecolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.pnlForecolor.ForeColor = System.Drawing.Color.White
        Me.pnlForecolor.Location = New System.Drawing.Point(0, 96)
        Me.pnlForecolor.Name = "pnlForecolor"
        Me.pnlForecolor.Size = New System.Drawing.Size(224, 40)
        Me.pnlForecolor.TabIndex = 4
        '
        'pnlBackcolor
        '
        Me.pnlBackcolor.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.pnlBackcolor.ForeColor = System.Drawing.Color.White
        Me.pnlBackcolor.Location = New System.Drawing.Point(0, 40)
        Me.pnlBackcolor.Name = "pnlBackcolor"
        Me.pnlBackcolor.Size = New System.Drawing.Size(224, 40)
        Me.pnlBackcolor.TabIndex = 0
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.White
        Me.Label36.Location = New System.Drawing.Point(8, 80)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(264, 24)
        Me.Label36.TabIndex = 5
        Me.Label36.Text = "Standard Forecolor"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label37
        '
        Me.Label37.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(8, 24)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(264, 24)
        Me.Label37.TabIndex = 3
        Me.Label37.Text = "Standard Backcolor"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label38.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(0, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(224, 24)
        Me.Label38.TabIndex = 2
        Me.Label38.Text = "Forms / Panels"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Preview
        '
        Me.Preview.Controls.Add(Me.picLoading_Front)
        Me.Preview.Controls.Add(Me.picLoading_Back)
        Me.Preview.Controls.Add(Me.Label35)
        Me.Preview.Controls.Add(Me.pnlStats)
        Me.Preview.Controls.Add(Me.btnClose)
        Me.Preview.Controls.Add(Me.btnMinimize)
        Me.Preview.Controls.Add(Me.picDesktop_Shutdown)
        Me.Preview.Controls.Add(Me.btnSidebar)
        Me.Preview.Controls.Add(Me.Skinbox8)
        Me.Preview.Controls.Add(Me.Skinbox2)
        Me.Preview.Controls.Add(Me.Skinbox6)
        Me.Preview.Controls.Add(Me.Skinbox4)
        Me.Preview.Controls.Add(Me.Skinbox9)
        Me.Preview.Controls.Add(Me.Skinbox7)
        Me.Preview.Controls.Add(Me.Skinbox3)
        Me.Preview.Controls.Add(Me.SkinBox1)
        Me.Preview.Controls.Add(Me.picDesktop_Email)
        Me.Preview.Controls.Add(Me.picDesktop_Logoff)
        Me.Preview.Controls.Add(Me.picDesktop_Notes)
        Me.Preview.Controls.Add(Me.picDesktop_Jukebox)
        Me.Preview.Controls.Add(Me.picDesktop_Finance)
        Me.Preview.Controls.Add(Me.picDesktop_Terminal)
        Me.Preview.Controls.Add(Me.picDesktop_PCQ)
        Me.Preview.Controls.Add(Me.picDesktop_Explorer)
        Me.Preview.Location = New System.Drawing.Point(4, 22)
        Me.Preview.Name = "Preview"
        Me.Preview.Size = New System.Drawing.Size(800, 600)
        Me.Preview.TabIndex = 1
        Me.Preview.Text = "Preview"
        '
        'picLoading_Front
        '
        Me.picLoading_Front.BackColor = System.Drawing.Color.White
        Me.picLoading_Front.Location = New System.Drawing.Point(344, 56)
        Me.picLoading_Front.Name = "picLoading_Front"
        Me.picLoading_Front.Size = New System.Drawing.Size(424, 17)
        Me.picLoading_Front.TabIndex = 63
        '
        'picLoading_Back
        '
        Me.picLoading_Back.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picLoading_Back.Location = New System.Drawing.Point(344, 32)
        Me.picLoading_Back.Name = "picLoading_Back"
        Me.picLoading_Back.Size = New System.Drawing.Size(425, 17)
        Me.picLoading_Back.TabIndex = 62
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(24, 560)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(168, 16)
        Me.Label35.TabIndex = 59
        Me.Label35.Text = "Double Click Icons to Launch"
        '
        'pnlStats
        '
        Me.pnlStats.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.pnlStats.Controls.Add(Me.Label30)
        Me.pnlStats.Controls.Add(Me.Label33)
        Me.pnlStats.Controls.Add(Me.Label34)
        Me.pnlStats.Controls.Add(Me.Label32)
        Me.pnlStats.Controls.Add(Me.Label31)
        Me.pnlStats.Controls.Add(Me.txtLeft)
        Me.pnlStats.Controls.Add(Me.txtTop)
        Me.pnlStats.Controls.Add(Me.txtHeight)
        Me.pnlStats.Controls.Add(Me.txtWidth)
        Me.pnlStats.Controls.Add(Me.txtMouse_Click)
        Me.pnlStats.Controls.Add(Me.Label29)
        Me.pnlStats.Controls.Add(Me.Label28)
        Me.pnlStats.Controls.Add(Me.txtMouse_Over)
        Me.pnlStats.Controls.Add(Me.Label27)
        Me.pnlStats.Controls.Add(Me.txtMouse_Out)
        Me.pnlStats.Controls.Add(Me.Label26)
        Me.pnlStats.Controls.Add(Me.txtImage_Name)
        Me.pnlStats.Controls.Add(Me.Label25)
        Me.pnlStats.Location = New System.Drawing.Point(232, 180)
        Me.pnlStats.Name = "pnlStats"
        Me.pnlStats.Size = New System.Drawing.Size(336, 240)
        Me.pnlStats.TabIndex = 58
        Me.pnlStats.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.White
        Me.Label30.Location = New System.Drawing.Point(8, 152)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(320, 16)
        Me.Label30.TabIndex = 18
        Me.Label30.Text = "Dimensions"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label33
        '
        Me.Label33.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(240, 176)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(80, 24)
        Me.Label33.TabIndex = 17
        Me.Label33.Text = "Top [Y]"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label34
        '
        Me.Label34.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.White
        Me.Label34.Location = New System.Drawing.Point(240, 208)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(80, 24)
        Me.Label34.TabIndex = 16
        Me.Label34.Text = "Left [X]"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label32
        '
        Me.Label32.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(40, 176)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(64, 24)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Width"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.White
        Me.Label31.Location = New System.Drawing.Point(40, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(64, 24)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Height"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtLeft
        '
        Me.txtLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtLeft.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLeft.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLeft.ForeColor = System.Drawing.Color.White
        Me.txtLeft.Location = New System.Drawing.Point(176, 208)
        Me.txtLeft.Name = "txtLeft"
        Me.txtLeft.ReadOnly = True
        Me.txtLeft.Size = New System.Drawing.Size(56, 24)
        Me.txtLeft.TabIndex = 13
        '
        'txtTop
        '
        Me.txtTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtTop.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTop.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTop.ForeColor = System.Drawing.Color.White
        Me.txtTop.Location = New System.Drawing.Point(176, 176)
        Me.txtTop.Name = "txtTop"
        Me.txtTop.ReadOnly = True
        Me.txtTop.Size = New System.Drawing.Size(56, 24)
        Me.txtTop.TabIndex = 12
        '
        'txtHeight
        '
        Me.txtHeight.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtHeight.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHeight.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHeight.ForeColor = System.Drawing.Color.White
        Me.txtHeight.Location = New System.Drawing.Point(112, 208)
        Me.txtHeight.Name = "txtHeight"
        Me.txtHeight.ReadOnly = True
        Me.txtHeight.Size = New System.Drawing.Size(56, 24)
        Me.txtHeight.TabIndex = 11
        '
        'txtWidth
        '
        Me.txtWidth.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtWidth.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtWidth.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtWidth.ForeColor = System.Drawing.Color.White
        Me.txtWidth.Location = New System.Drawing.Point(112, 176)
        Me.txtWidth.Name = "txtWidth"
        Me.txtWidth.ReadOnly = True
        Me.txtWidth.Size = New System.Drawing.Size(56, 24)
        Me.txtWidth.TabIndex = 10
        '
        'txtMouse_Click
        '
        Me.txtMouse_Click.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMouse_Click.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMouse_Click.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMouse_Click.ForeColor = System.Drawing.Color.White
        Me.txtMouse_Click.Location = New System.Drawing.Point(120, 120)
        Me.txtMouse_Click.Name = "txtMouse_Click"
        Me.txtMouse_Click.ReadOnly = True
        Me.txtMouse_Click.Size = New System.Drawing.Size(208, 24)
        Me.txtMouse_Click.TabIndex = 8
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.White
        Me.Label29.Location = New System.Drawing.Point(8, 120)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(104, 24)
        Me.Label29.TabIndex = 7
        Me.Label29.Text = "Mouse Click"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.White
        Me.Label28.Location = New System.Drawing.Point(8, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(104, 24)
        Me.Label28.TabIndex = 6
        Me.Label28.Text = "Mouse Over"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMouse_Over
        '
        Me.txtMouse_Over.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMouse_Over.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMouse_Over.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMouse_Over.ForeColor = System.Drawing.Color.White
        Me.txtMouse_Over.Location = New System.Drawing.Point(120, 92)
        Me.txtMouse_Over.Name = "txtMouse_Over"
        Me.txtMouse_Over.ReadOnly = True
        Me.txtMouse_Over.Size = New System.Drawing.Size(208, 24)
        Me.txtMouse_Over.TabIndex = 5
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.White
        Me.Label27.Location = New System.Drawing.Point(8, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(104, 24)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "Mouse Out"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtMouse_Out
        '
        Me.txtMouse_Out.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtMouse_Out.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMouse_Out.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMouse_Out.ForeColor = System.Drawing.Color.White
        Me.txtMouse_Out.Location = New System.Drawing.Point(120, 64)
        Me.txtMouse_Out.Name = "txtMouse_Out"
        Me.txtMouse_Out.ReadOnly = True
        Me.txtMouse_Out.Size = New System.Drawing.Size(208, 24)
        Me.txtMouse_Out.TabIndex = 3
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.Location = New System.Drawing.Point(8, 40)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(320, 16)
        Me.Label26.TabIndex = 2
        Me.Label26.Text = "Filenames"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtImage_Name
        '
        Me.txtImage_Name.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.txtImage_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtImage_Name.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtImage_Name.ForeColor = System.Drawing.Color.White
        Me.txtImage_Name.Location = New System.Drawing.Point(120, 8)
        Me.txtImage_Name.Name = "txtImage_Name"
        Me.txtImage_Name.ReadOnly = True
        Me.txtImage_Name.Size = New System.Drawing.Size(208, 24)
        Me.txtImage_Name.TabIndex = 1
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Courier New", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(8, 8)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(104, 24)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Image Name"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnClose
        '
        Me.btnClose.BackColor = System.Drawing.Color.Gray
        Me.btnClose.Location = New System.Drawing.Point(745, 0)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(39, 16)
        Me.btnClose.TabIndex = 57
        Me.btnClose.TabStop = False
        '
        'btnMinimize
        '
        Me.btnMinimize.BackColor = System.Drawing.Color.Gray
        Me.btnMinimize.Location = New System.Drawing.Point(706, 0)
        Me.btnMinimize.Name = "btnMinimize"
        Me.btnMinimize.Size = New System.Drawing.Size(39, 16)
        Me.btnMinimize.TabIndex = 56
        Me.btnMinimize.TabStop = False
        '
        'picDesktop_Shutdown
        '
        Me.picDesktop_Shutdown.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Shutdown.Location = New System.Drawing.Point(737, 514)
        Me.picDesktop_Shutdown.Name = "picDesktop_Shutdown"
        Me.picDesktop_Shutdown.Size = New System.Drawing.Size(30, 30)
        Me.picDesktop_Shutdown.TabIndex = 54
        Me.picDesktop_Shutdown.TabStop = False
        '
        'btnSidebar
        '
        Me.btnSidebar.BackColor = System.Drawing.Color.Gray
        Me.btnSidebar.Location = New System.Drawing.Point(0, 37)
        Me.btnSidebar.Name = "btnSidebar"
        Me.btnSidebar.Size = New System.Drawing.Size(16, 61)
        Me.btnSidebar.TabIndex = 45
        Me.btnSidebar.TabStop = False
        '
        'Skinbox8
        '
        Me.Skinbox8.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Skinbox8.Location = New System.Drawing.Point(16, 584)
        Me.Skinbox8.Name = "Skinbox8"
        Me.Skinbox8.Size = New System.Drawing.Size(768, 16)
        Me.Skinbox8.TabIndex = 44
        Me.Skinbox8.TabStop = False
        '
        'Skinbox2
        '
        Me.Skinbox2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Skinbox2.Location = New System.Drawing.Point(16, 0)
        Me.Skinbox2.Name = "Skinbox2"
        Me.Skinbox2.Size = New System.Drawing.Size(768, 16)
        Me.Skinbox2.TabIndex = 43
        Me.Skinbox2.TabStop = False
        '
        'Skinbox6
        '
        Me.Skinbox6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Skinbox6.Location = New System.Drawing.Point(784, 16)
        Me.Skinbox6.Name = "Skinbox6"
        Me.Skinbox6.Size = New System.Drawing.Size(16, 568)
        Me.Skinbox6.TabIndex = 42
        Me.Skinbox6.TabStop = False
        '
        'Skinbox4
        '
        Me.Skinbox4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Skinbox4.Location = New System.Drawing.Point(0, 16)
        Me.Skinbox4.Name = "Skinbox4"
        Me.Skinbox4.Size = New System.Drawing.Size(16, 568)
        Me.Skinbox4.TabIndex = 41
        Me.Skinbox4.TabStop = False
        '
        'Skinbox9
        '
        Me.Skinbox9.BackColor = System.Drawing.Color.Silver
        Me.Skinbox9.Location = New System.Drawing.Point(784, 584)
        Me.Skinbox9.Name = "Skinbox9"
        Me.Skinbox9.Size = New System.Drawing.Size(16, 16)
        Me.Skinbox9.TabIndex = 40
        Me.Skinbox9.TabStop = False
        '
        'Skinbox7
        '
        Me.Skinbox7.BackColor = System.Drawing.Color.Silver
        Me.Skinbox7.Location = New System.Drawing.Point(0, 584)
        Me.Skinbox7.Name = "Skinbox7"
        Me.Skinbox7.Size = New System.Drawing.Size(16, 16)
        Me.Skinbox7.TabIndex = 39
        Me.Skinbox7.TabStop = False
        '
        'Skinbox3
        '
        Me.Skinbox3.BackColor = System.Drawing.Color.Silver
        Me.Skinbox3.Location = New System.Drawing.Point(784, 0)
        Me.Skinbox3.Name = "Skinbox3"
        Me.Skinbox3.Size = New System.Drawing.Size(16, 16)
        Me.Skinbox3.TabIndex = 38
        Me.Skinbox3.TabStop = False
        '
        'SkinBox1
        '
        Me.SkinBox1.BackColor = System.Drawing.Color.Silver
        Me.SkinBox1.Location = New System.Drawing.Point(0, 0)
        Me.SkinBox1.Name = "SkinBox1"
        Me.SkinBox1.Size = New System.Drawing.Size(16, 16)
        Me.SkinBox1.TabIndex = 37
        Me.SkinBox1.TabStop = False
        '
        'picDesktop_Email
        '
        Me.picDesktop_Email.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Email.Location = New System.Drawing.Point(26, 161)
        Me.picDesktop_Email.Name = "picDesktop_Email"
        Me.picDesktop_Email.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Email.TabIndex = 55
        Me.picDesktop_Email.TabStop = False
        '
        'picDesktop_Logoff
        '
        Me.picDesktop_Logoff.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Logoff.Location = New System.Drawing.Point(700, 514)
        Me.picDesktop_Logoff.Name = "picDesktop_Logoff"
        Me.picDesktop_Logoff.Size = New System.Drawing.Size(30, 30)
        Me.picDesktop_Logoff.TabIndex = 53
        Me.picDesktop_Logoff.TabStop = False
        '
        'picDesktop_Notes
        '
        Me.picDesktop_Notes.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Notes.Location = New System.Drawing.Point(26, 430)
        Me.picDesktop_Notes.Name = "picDesktop_Notes"
        Me.picDesktop_Notes.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Notes.TabIndex = 52
        Me.picDesktop_Notes.TabStop = False
        '
        'picDesktop_Jukebox
        '
        Me.picDesktop_Jukebox.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Jukebox.Location = New System.Drawing.Point(26, 363)
        Me.picDesktop_Jukebox.Name = "picDesktop_Jukebox"
        Me.picDesktop_Jukebox.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Jukebox.TabIndex = 51
        Me.picDesktop_Jukebox.TabStop = False
        '
        'picDesktop_Finance
        '
        Me.picDesktop_Finance.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Finance.Location = New System.Drawing.Point(26, 295)
        Me.picDesktop_Finance.Name = "picDesktop_Finance"
        Me.picDesktop_Finance.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Finance.TabIndex = 50
        Me.picDesktop_Finance.TabStop = False
        '
        'picDesktop_Terminal
        '
        Me.picDesktop_Terminal.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Terminal.Location = New System.Drawing.Point(26, 94)
        Me.picDesktop_Terminal.Name = "picDesktop_Terminal"
        Me.picDesktop_Terminal.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Terminal.TabIndex = 49
        Me.picDesktop_Terminal.TabStop = False
        '
        'picDesktop_PCQ
        '
        Me.picDesktop_PCQ.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_PCQ.Location = New System.Drawing.Point(26, 228)
        Me.picDesktop_PCQ.Name = "picDesktop_PCQ"
        Me.picDesktop_PCQ.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_PCQ.TabIndex = 48
        Me.picDesktop_PCQ.TabStop = False
        '
        'picDesktop_Explorer
        '
        Me.picDesktop_Explorer.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.picDesktop_Explorer.Location = New System.Drawing.Point(26, 26)
        Me.picDesktop_Explorer.Name = "picDesktop_Explorer"
        Me.picDesktop_Explorer.Size = New System.Drawing.Size(56, 56)
        Me.picDesktop_Explorer.TabIndex = 47
        Me.picDesktop_Explorer.TabStop = False
        '
        'Save_Skin
        '
        Me.Save_Skin.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Save_Skin.Controls.Add(Me.btnSave_Skin)
        Me.Save_Skin.Location = New System.Drawing.Point(4, 22)
        Me.Save_Skin.Name = "Save_Skin"
        Me.Save_Skin.Size = New System.Drawing.Size(800, 600)
        Me.Save_Skin.TabIndex = 3
        Me.Save_Skin.Text = "Save Skin"
        '
        'btnSave_Skin
        '
        Me.btnSave_Skin.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.btnSave_Skin.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave_Skin.ForeColor = System.Drawing.Color.White
        Me.btnSave_Skin.Location = New System.Drawing.Point(340, 284)
        Me.btnSave_Skin.Name = "btnSave_Skin"
        Me.btnSave_Skin.Size = New System.Drawing.Size(120, 32)
        Me.btnSave_Skin.TabIndex = 1
        Me.btnSave_Skin.Text = "Save Skin"
        Me.btnSave_Skin.UseVisualStyleBackColor = False
        '
        'OpenFile
        '
        Me.OpenFile.DefaultExt = "shx"
        Me.OpenFile.Filter = "SH Skin (.shx)|*.shx|All Files|*.*"
        Me.OpenFile.Title = "Load a Street Hacker Skin Script"
        '
        'SaveFile
        '
        Me.SaveFile.DefaultExt = "shx"
        Me.SaveFile.FileName = "skin_data.shx"
        Me.SaveFile.Filter = "SH Skin (.shx)|*.shx|All Files|*.*"
        Me.SaveFile.Title = "Save Street Hacker Skin Data"
        '
        'Sdesigner
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(808, 626)
        Me.Controls.Add(Me.Theme_Phase)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Sdesigner"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Street Hacker Skin Designer"
        Me.Theme_Phase.ResumeLayout(False)
        Me.Load_Skin.ResumeLayout(False)
        Me.Color_Theme.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Preview.ResumeLayout(False)
        Me.pnlStats.ResumeLayout(False)
        Me.pnlStats.PerformLayout()
        CType(Me.btnClose, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnMinimize, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Shutdown, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.btnSidebar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Skinbox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SkinBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Email, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Logoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Notes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Jukebox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Finance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Terminal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_PCQ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picDesktop_Explorer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Save_Skin.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
