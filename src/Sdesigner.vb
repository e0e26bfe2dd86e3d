' Lets a user build a skin for the game desktop by editing one IXTADORSkin held in Skins and
' seeing it on a preview desktop. A skin comes in from a file chosen by the user, or at startup
' from the path stored in the registry. Download_Color_Theme copies its colors into the picker
' controls and Download_Desktop_Images puts its images on the preview. Picker colors go back into
' Skins only through Update_Color_Theme, which runs on a tab change just before the images are
' refreshed. Clicking a preview element fills a stats panel with its image file names and
' dimensions, and double-clicking an icon opens a preview window that is handed Skins. Saving
' writes the skin file and stores its path in the registry for the next start.
Partial Public Class Sdesigner

    ''' <summary>
    ''' The skin being edited. Loads swap in a whole new IXTADORSkin rather than changing this one in
    ''' place.
    ''' </summary>
    Private Skins As New IXTADORSkin

    'general variables
    Dim blnWindow_Task_Manager_VISIBLE As Boolean
    ''' <summary>
    ''' The trailing backslash lets later code add a folder or file name straight onto the startup
    ''' folder.
    ''' </summary>
    Dim App_Path As String = Application.StartupPath & "\"
    ''' <summary>
    ''' Instance field initializers run in the order they are declared, so App_Path must stay above
    ''' this line or the path would be built from Nothing.
    ''' </summary>
    Dim Default_Skin_Path As String = App_Path & "Skins\Cool Aqua\skin_data.shx"

    'terminal variables
    Dim Terminal_Alert_Message_Seen As Boolean = False

    'pcq variables
    Dim PCQ_Alert_Message_Seen As Boolean = False

    'jukebox variables
    Dim Jukebox_Alert_Message_Seen As Boolean = False


#Region "      general sub-routines     "

    ''' <summary>
    ''' The form opens on the last saved skin when one is recorded, and otherwise on a new, empty
    ''' IXTADORSkin.
    ''' </summary>
    Private Sub Sdesigner_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The note is built up with &= so the paragraphs appear in this order, with a blank line
        ' between them from the doubled vbCrLf.
        lblNote.Text = "The Design Proccess:" & vbCrLf & vbCrLf
        lblNote.Text &= "Designing a new skin is easy.  Use your favorite image editor to design a template.  By clicking on any image in the preview window you can access it's stats to faciliate your work.  The stats include the image name, it's file names, and it's dimensions.  Save all the images you make to the folder of your choice and then choose the skin themes with this wizard.  Save the skin script file to the same folder and your done.  Start the game up and select the skin of your choice." & vbCrLf & vbCrLf
        lblNote.Text &= "Additionally, the [nondither_backdrop.jpg] is not included as part of the wizard previewer but can be modified.  Also, the main desktop picture has a counterpart which is used in all other windows as the faded backdrop. [desktop1.jpg] width=[768] height=[568]"

        Dim SkinScriptPath As String
        ' The skin is loaded into a separate object, so a failed load leaves the existing Skins
        ' and every control unchanged.
        Dim NewSkin As New IXTADORSkin

        ' If the lookup returns an empty string, no load is tried and the form keeps its default
        ' skin with no message, unlike btnLoad_Skin_Click, which reports failures.
        SkinScriptPath = Tools.Tools.Return_Reg_Key("SD MRU Skin")
        If SkinScriptPath <> "" Then
            ' Skins is replaced only when Load_Skin returns True. The label and both refresh
            ' routines run only after the swap, so they always read the new skin.
            If NewSkin.Load_Skin(SkinScriptPath) Then
                Skins = NewSkin
                lblMRUSkin.Text = SkinScriptPath
                ' Colors go to the pickers before the images go to the preview. The same pair of
                ' calls, in the same order, follows a successful load in btnLoad_Skin_Click.
                Download_Color_Theme()
                Download_Desktop_Images()

            End If
        End If

    End Sub
#End Region



#Region "      color theme sub-routines         "

    ''' <summary>
    ''' Copies every color in Skins into its picker with Set_Color. Each picker here has a partner
    ''' line in Update_Color_Theme, so a color added to one routine must be added to the other or it
    ''' will not survive the round trip.
    ''' </summary>
    Private Sub Download_Color_Theme()

        txtStandard_Back.Set_Color(Skins.Text.Back)
        txtStandard_Fore.Set_Color(Skins.Text.Fore)
        txtLocked_Backcolor.Set_Color(Skins.Text.Back_Locked)
        txtLocked_Fore.Set_Color(Skins.Text.Fore_Locked)
        txtHighlighted_Back.Set_Color(Skins.Text.Back_Highlighted)
        txtHighlighted_Fore.Set_Color(Skins.Text.Fore_Highlighted)

        lblStandard_Back.Set_Color(Skins.Labels.Back)
        lblStandard_Fore.Set_Color(Skins.Labels.Fore)
        lblHighlighted_Back.Set_Color(Skins.Labels.Back_Highlight)
        lblHighlighted_Fore.Set_Color(Skins.Labels.Fore_Highlight)

        ' Parent_Buttons feed the standard button pickers and Child_Buttons feed the highlighted
        ' ones. Update_Color_Theme reverses exactly this mapping.
        btnStandard_Backcolor.Set_Color(Skins.Parent_Buttons.Back)
        btnStandard_Forecolor.Set_Color(Skins.Parent_Buttons.Fore)
        btnHighlighted_Back.Set_Color(Skins.Child_Buttons.Back)
        btnHighlighted_Fore.Set_Color(Skins.Child_Buttons.Fore)

        ' Sliders use Back and Front, not Back and Fore like the other groups.
        Slider_Back.Set_Color(Skins.Sliders.Back)
        Slider_Front.Set_Color(Skins.Sliders.Front)

        listStandard_Back.Set_Color(Skins.List_Boxes.Back)
        listStandard_Fore.Set_Color(Skins.List_Boxes.Fore)

        ' Form colors use Backcolor and Forecolor property names, unlike the Back and Fore names
        ' of the other groups.
        pnlBackcolor.Set_Color(Skins.Forms.Backcolor)
        pnlForecolor.Set_Color(Skins.Forms.Forecolor)

    End Sub

    ''' <summary>
    ''' Reads each picker with Get_Color and writes it back into the matching Skins property. It is
    ''' the only shown path by which picker edits reach Skins. That matters because Write_Skin saves
    ''' Skins as it stands and the preview windows are handed Skins.
    ''' </summary>
    Private Sub Update_Color_Theme()

        Skins.Text.Back = txtStandard_Back.Get_Color()
        Skins.Text.Fore = txtStandard_Fore.Get_Color()
        Skins.Text.Back_Locked = txtLocked_Backcolor.Get_Color()
        Skins.Text.Fore_Locked = txtLocked_Fore.Get_Color()
        Skins.Text.Back_Highlighted = txtHighlighted_Back.Get_Color()
        Skins.Text.Fore_Highlighted = txtHighlighted_Fore.Get_Color()

        Skins.Labels.Back = lblStandard_Back.Get_Color()
        Skins.Labels.Fore = lblStandard_Fore.Get_Color()
        Skins.Labels.Back_Highlight = lblHighlighted_Back.Get_Color()
        Skins.Labels.Fore_Highlight = lblHighlighted_Fore.Get_Color()

        Skins.Parent_Buttons.Back = btnStandard_Backcolor.Get_Color()
        Skins.Parent_Buttons.Fore = btnStandard_Forecolor.Get_Color()
        Skins.Child_Buttons.Back = btnHighlighted_Back.Get_Color()
        Skins.Child_Buttons.Fore = btnHighlighted_Fore.Get_Color()

        Skins.Sliders.Back = Slider_Back.Get_Color()
        Skins.Sliders.Front = Slider_Front.Get_Color()

        Skins.List_Boxes.Back = listStandard_Back.Get_Color()
        Skins.List_Boxes.Fore = listStandard_Fore.Get_Color()

        Skins.Forms.Backcolor = pnlBackcolor.Get_Color()
        Skins.Forms.Forecolor = pnlForecolor.Get_Color()

    End Sub

#End Region

#Region "           Desktop Preview            "

    '--------------
    '   desktop
    '--------------

    ' button events
    Private Sub btnClose_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseEnter
        ' Button images follow a fixed index: 0 is resting, 1 is under the mouse and 2 is pressed.
        ' Enter and MouseUp show 1, Leave shows 0 and MouseDown shows 2.
        btnClose.BackgroundImage = Skins.imgbtnClose(1)
    End Sub

    Private Sub btnClose_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.MouseLeave
        btnClose.BackgroundImage = Skins.imgbtnClose(0)
    End Sub

    Private Sub btnClose_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseDown
        btnClose.BackgroundImage = Skins.imgbtnClose(2)
    End Sub

    Private Sub btnClose_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnClose.MouseUp
        ' MouseUp returns to the hover image, not the resting one, because the pointer is still
        ' over the button when the press ends.
        btnClose.BackgroundImage = Skins.imgbtnClose(1)
    End Sub

    Private Sub btnMinimize_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMinimize.MouseEnter
        btnMinimize.BackgroundImage = Skins.imgbtnMinimize(1)
    End Sub

    Private Sub btnMinimize_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMinimize.MouseLeave
        btnMinimize.BackgroundImage = Skins.imgbtnMinimize(0)
    End Sub

    Private Sub btnMinimize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinimize.MouseDown
        btnMinimize.BackgroundImage = Skins.imgbtnMinimize(2)
    End Sub

    Private Sub btnMinimize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnMinimize.MouseUp
        btnMinimize.BackgroundImage = Skins.imgbtnMinimize(1)
    End Sub

    Private Sub btnSidebar_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSidebar.MouseEnter
        ' While blnWindow_Task_Manager_VISIBLE is True the sidebar button keeps the pressed image
        ' 2 through enter, leave and mouse-up, so it shows as latched. When it is False it behaves
        ' like the other buttons.
        If blnWindow_Task_Manager_VISIBLE = True Then
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(2)
        Else
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(1)
        End If
    End Sub

    Private Sub btnSidebar_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSidebar.MouseLeave
        If blnWindow_Task_Manager_VISIBLE = True Then
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(2)
        Else
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(0)
        End If
    End Sub

    Private Sub btnSidebar_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSidebar.MouseDown
        ' MouseDown sets image 2 whatever the flag says; the following MouseUp then decides
        ' whether 2 stays or the button drops back to 1.
        btnSidebar.BackgroundImage = Skins.imgbtnSidebar(2)
    End Sub

    Private Sub btnSidebar_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles btnSidebar.MouseUp
        If blnWindow_Task_Manager_VISIBLE = True Then
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(2)
        Else
            btnSidebar.BackgroundImage = Skins.imgbtnSidebar(1)
        End If
    End Sub

    ' picture box events

    Private Sub picDesktop_Explorer_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Explorer.MouseEnter
        ' Desktop icons have only two states: 1 while the pointer is over the icon and 0
        ' otherwise. No pressed image is used.
        picDesktop_Explorer.Image = Skins.imgIcon_Explorer(1)
    End Sub

    Private Sub picDesktop_Explorer_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Explorer.MouseLeave
        picDesktop_Explorer.Image = Skins.imgIcon_Explorer(0)
    End Sub

    Private Sub picDesktop_Finance_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Finance.MouseEnter
        picDesktop_Finance.Image = Skins.imgIcon_Finance(1)
    End Sub

    Private Sub picDesktop_Finance_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Finance.MouseLeave
        picDesktop_Finance.Image = Skins.imgIcon_Finance(0)
    End Sub

    Private Sub picDesktop_PCQ_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_PCQ.MouseEnter
        picDesktop_PCQ.Image = Skins.imgIcon_PCQ(1)
    End Sub

    Private Sub picDesktop_PCQ_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_PCQ.MouseLeave
        picDesktop_PCQ.Image = Skins.imgIcon_PCQ(0)
    End Sub

    Private Sub picDesktop_Email_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Email.MouseEnter
        picDesktop_Email.Image = Skins.imgIcon_Email(1)
    End Sub

    Private Sub picDesktop_Email_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Email.MouseLeave
        picDesktop_Email.Image = Skins.imgIcon_Email(0)
    End Sub

    Private Sub picDesktop_Terminal_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Terminal.MouseEnter
        picDesktop_Terminal.Image = Skins.imgIcon_Terminal(1)
    End Sub

    Private Sub picDesktop_Terminal_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Terminal.MouseLeave
        picDesktop_Terminal.Image = Skins.imgIcon_Terminal(0)
    End Sub

    Private Sub picDesktop_Jukebox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Jukebox.MouseEnter
        picDesktop_Jukebox.Image = Skins.imgIcon_Jukebox(1)
    End Sub

    Private Sub picDesktop_Jukebox_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Jukebox.MouseLeave
        picDesktop_Jukebox.Image = Skins.imgIcon_Jukebox(0)
    End Sub

    Private Sub picDesktop_Notes_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Notes.MouseEnter
        picDesktop_Notes.Image = Skins.imgIcon_Notes(1)
    End Sub

    Private Sub picDesktop_Notes_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Notes.MouseLeave
        picDesktop_Notes.Image = Skins.imgIcon_Notes(0)
    End Sub
    Private Sub picDesktop_Logoff_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Logoff.MouseEnter
        picDesktop_Logoff.Image = Skins.imgIcon_Logoff(1)
    End Sub

    Private Sub picDesktop_Logoff_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Logoff.MouseLeave
        picDesktop_Logoff.Image = Skins.imgIcon_Logoff(0)
    End Sub

    Private Sub picDesktop_Shutdown_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Shutdown.MouseEnter
        picDesktop_Shutdown.Image = Skins.imgIcon_Shutdown(1)
    End Sub

    Private Sub picDesktop_Shutdown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Shutdown.MouseLeave
        picDesktop_Shutdown.Image = Skins.imgIcon_Shutdown(0)
    End Sub


    '   dbl-click icons

    Private Sub picDesktop_Finance_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Finance.DoubleClick
        ' Each preview window gets the current Skins before ShowDialog, so it shows the skin with
        ' the colors last pushed in by Update_Color_Theme. ShowDialog blocks this form until the
        ' preview window closes.
        Dim frmFinance As New Finance
        frmFinance.Skins = Skins
        frmFinance.ShowDialog()
    End Sub

    Private Sub picDesktop_Explorer_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Explorer.DoubleClick
        Dim frmExplorer As New explorer
        frmExplorer.Skins = Skins
        frmExplorer.ShowDialog()
    End Sub

    Private Sub picDesktop_Terminal_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Terminal.DoubleClick

        ' The notice is shown on the first double-click only. The terminal preview still opens
        ' every time, after the notice when one is shown.
        If Terminal_Alert_Message_Seen = False Then
            MessageBox.Show("All Console Display intelisense colors are static.")
            Terminal_Alert_Message_Seen = True
        End If

        ' Opened after the notice so the user reads it before the modal terminal window appears.
        Dim frmTerminal As New terminal
        frmTerminal.Skins = Skins
        frmTerminal.ShowDialog()

    End Sub


    Private Sub picDesktop_Email_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Email.DoubleClick
        Dim frmEmail As New email
        frmEmail.Skins = Skins
        frmEmail.ShowDialog()
    End Sub

    Private Sub picDesktop_Notes_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Notes.DoubleClick
        Dim frmNotes As New notes
        frmNotes.Skins = Skins
        frmNotes.ShowDialog()
    End Sub

    Private Sub picDesktop_PCQ_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_PCQ.DoubleClick
        ' Unlike the other icons, PCQ and Jukebox open no preview window. After their first
        ' double-click, further double-clicks do nothing.
        If PCQ_Alert_Message_Seen = False Then
            MessageBox.Show("The PCQ has it's own custom Skins.")
            PCQ_Alert_Message_Seen = True
        End If
    End Sub


    Private Sub picDesktop_Jukebox_Double_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Jukebox.DoubleClick
        If Jukebox_Alert_Message_Seen = False Then
            MessageBox.Show("The jukebox has no Skins.")
            Jukebox_Alert_Message_Seen = True
        End If
    End Sub

    '-----------------
    '   desktop boxes
    '-----------------

    '-----------------
    '   frames
    '-----------------
    Private Sub SkinBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkinBox1.Click
        ' Frame boxes pass a single file name, which fills only the Mouse Out field; the hover and
        ' click fields are cleared by their empty defaults.
        Display_Stats("Skinbox1", SkinBox1, "Box1.jpg")
    End Sub

    Private Sub SkinBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox2.Click
        Display_Stats("Skinbox2", Skinbox2, "Box2.jpg")
    End Sub

    Private Sub SkinBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox3.Click
        Display_Stats("Skinbox3", Skinbox3, "Box3.jpg")
    End Sub

    Private Sub SkinBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox4.Click
        Display_Stats("Skinbox4", Skinbox4, "Box4.jpg")
    End Sub

    Private Sub SkinBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox6.Click
        Display_Stats("Skinbox6", Skinbox6, "Box6.jpg")
    End Sub

    Private Sub SkinBox7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox7.Click
        Display_Stats("Skinbox7", Skinbox7, "Box7.jpg")
    End Sub

    Private Sub SkinBox8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox8.Click
        Display_Stats("Skinbox8", Skinbox8, "Box8.jpg")
    End Sub

    Private Sub SkinBox9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Skinbox9.Click
        Display_Stats("Skinbox9", Skinbox9, "Box9.jpg")
    End Sub

    '-----------------
    '   buttons
    '-----------------
    Private Sub btnMinimize_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnMinimize.Click
        ' Buttons pass three file names, one for each of the image states 0, 1 and 2 used by the
        ' mouse handlers.
        Display_Stats("Minimize Button", btnMinimize, "btnMinimize0.jpg", "btnMinimize1.jpg", "btnMinimize2.jpg")
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Display_Stats("Close Button", btnClose, "btnClose0.jpg", "btnClose1.jpg", "btnClose2.jpg")
    End Sub

    Private Sub btnSidebar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSidebar.Click
        Display_Stats("Sidebar Button", btnSidebar, "btnSidebar0.jpg", "btnSidebar1.jpg", "btnSidebar2.jpg")
    End Sub

    '-----------------
    '   icons
    '-----------------
    Private Sub picDesktop_Finance_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Finance.Click
        ' Icons pass two file names, matching their two image states 0 and 1.
        Display_Stats("Finance Icon", picDesktop_Finance, "desktop_finance0.jpg", "desktop_finance1.jpg")
    End Sub

    Private Sub picDesktop_Explorer_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Explorer.Click
        Display_Stats("Exporer Icon", picDesktop_Explorer, "desktop_explorer0.jpg", "desktop_explorer1.jpg")
    End Sub

    Private Sub picDesktop_Terminal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Terminal.Click
        Display_Stats("Terminal Icon", picDesktop_Terminal, "desktop_Terminal0.jpg", "desktop_Terminal1.jpg")
    End Sub

    Private Sub picDesktop_Email_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Email.Click
        Display_Stats("Email Icon", picDesktop_Email, "desktop_Email0.jpg", "desktop_Email1.jpg")
    End Sub

    Private Sub picDesktop_Notes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Notes.Click
        Display_Stats("Notes Icon", picDesktop_Notes, "desktop_Notes0.jpg", "desktop_Notes1.jpg")
    End Sub

    Private Sub picDesktop_PCQ_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_PCQ.Click
        Display_Stats("PCQ Icon", picDesktop_PCQ, "desktop_PCQ0.jpg", "desktop_PCQ1.jpg")
    End Sub

    Private Sub picDesktop_Jukebox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Jukebox.Click
        Display_Stats("Jukebox Icon", picDesktop_Jukebox, "desktop_Jukebox0.jpg", "desktop_Jukebox1.jpg")
    End Sub

    Private Sub picDesktop_Logoff_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Logoff.Click
        Display_Stats("Logoff Icon", picDesktop_Logoff, "desktop_logoff0.jpg", "desktop_logoff1.jpg")
    End Sub

    Private Sub picDesktop_Shutdown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picDesktop_Shutdown.Click
        Display_Stats("Shutdown Icon", picDesktop_Shutdown, "desktop_shutdown0.jpg", "desktop_shutdown1.jpg")
    End Sub

    '-----------------
    '   labels
    '-----------------
    Private Sub picLoading_Front_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLoading_Front.Click
        ' Display_Stats fills Top and Left from the control first. They are overwritten with "-"
        ' afterwards, so these two lines must stay after the call.
        Display_Stats("Loading Front Image", picLoading_Front, "loading_bar1.jpg")
        txtTop.Text = "-"
        txtLeft.Text = "-"
    End Sub

    Private Sub picLoading_Back_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles picLoading_Back.Click
        Display_Stats("Loading Back Image", picLoading_Back, "loading_bar0.jpg")
        txtTop.Text = "-"
        txtLeft.Text = "-"
    End Sub

    ' preview click event
    Private Sub Preview_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Preview.Click
        ' The desktop picture is reported with fixed values instead of being read from the Preview
        ' control through Display_Stats. Both hover and click file fields are cleared.
        txtImage_Name.Text = "Desktop Picture"
        txtMouse_Out.Text = "desktop0.jpg"
        txtMouse_Over.Text = ""
        txtMouse_Click.Text = ""

        ' The size shown is a fixed 800 by 600 at 0,0, whatever size the Preview control has.
        txtWidth.Text = "800"
        txtHeight.Text = "600"
        txtTop.Text = "0"
        txtLeft.Text = "0"
        pnlStats.Visible = True
    End Sub

    ''' <summary>
    ''' Puts the skin's images on the Preview tab in their resting state, as the mouse handlers
    ''' leave them.
    ''' </summary>
    Private Sub Download_Desktop_Images()

        ' The skin's default indexed member at 0 becomes the preview backdrop, the image
        ' Preview_Click reports as desktop0.jpg.
        Preview.BackgroundImage = Skins(0)

        ' Each frameborder index goes to the box with the same number. Index 5 has no box here,
        ' matching the absence of a SkinBox5 handler.
        SkinBox1.Image = Skins.imgFrameborders(1)
        Skinbox2.Image = Skins.imgFrameborders(2)
        Skinbox3.Image = Skins.imgFrameborders(3)
        Skinbox4.Image = Skins.imgFrameborders(4)
        Skinbox6.Image = Skins.imgFrameborders(6)
        Skinbox7.Image = Skins.imgFrameborders(7)
        Skinbox8.Image = Skins.imgFrameborders(8)
        Skinbox9.Image = Skins.imgFrameborders(9)

        ' Buttons and icons start on image 0, the same image their MouseLeave handlers set, so the
        ' preview begins in the resting state.
        btnClose.BackgroundImage = Skins.imgbtnClose(0)
        btnMinimize.BackgroundImage = Skins.imgbtnMinimize(0)
        btnSidebar.BackgroundImage = Skins.imgbtnSidebar(0)

        picDesktop_Explorer.Image = Skins.imgIcon_Explorer(0)
        picDesktop_Terminal.Image = Skins.imgIcon_Terminal(0)
        picDesktop_Email.Image = Skins.imgIcon_Email(0)
        picDesktop_Jukebox.Image = Skins.imgIcon_Jukebox(0)
        picDesktop_Notes.Image = Skins.imgIcon_Notes(0)
        picDesktop_Finance.Image = Skins.imgIcon_Finance(0)
        picDesktop_PCQ.Image = Skins.imgIcon_PCQ(0)
        picDesktop_Logoff.Image = Skins.imgIcon_Logoff(0)
        picDesktop_Shutdown.Image = Skins.imgIcon_Shutdown(0)

        ' The loading bar's back is image 0 and its front is image 1, matching loading_bar0.jpg
        ' and loading_bar1.jpg in the click handlers.
        picLoading_Back.Image = Skins.imgLoading_Bar(0)
        picLoading_Front.Image = Skins.imgLoading_Bar(1)

    End Sub

    ' panel update on selection changed event
    Private Sub Theme_Phase_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Theme_Phase.SelectedIndexChanged
        ' The refresh runs only when Theme_Phase.TabIndex is 2; any other value leaves both Skins
        ' and the preview as they were.
        If Theme_Phase.TabIndex = 2 Then
            ' Colors are pulled from the pickers first, so Skins already holds the edits when the
            ' images are redrawn and when a preview window is later opened.
            Update_Color_Theme()
            Download_Desktop_Images()
        End If
    End Sub

    ' sub to show vectors in grid
    Private Sub Display_Stats(ByVal Image_Name As String, ByVal obj As Object, Optional ByVal Mouse_Out As String = "", Optional ByVal Mouse_Over As String = "", Optional ByVal Mouse_Click As String = "")

        ' The file name fields are always overwritten, so an argument that is left out clears its
        ' field rather than keeping the last element's value.
        txtImage_Name.Text = Image_Name
        txtMouse_Out.Text = Mouse_Out
        txtMouse_Over.Text = Mouse_Over
        txtMouse_Click.Text = Mouse_Click

        ' obj is typed Object, so Width, Height, Top and Left are looked up by late binding at run
        ' time. Any object passed in must have these members, or the call fails at run time. Each
        ' value is turned into text for its field.
        txtWidth.Text = obj.width
        txtHeight.Text = obj.Height
        txtTop.Text = obj.top
        txtLeft.Text = obj.left


        ' The panel is shown only after every field is filled, so it never appears with the
        ' previous element's data.
        pnlStats.Visible = True

    End Sub

    ' panel hide events
    Private Sub Label25_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label25.Click
        ' Clicking any of these labels, or the panel itself, hides the stats panel. Display_Stats
        ' or Preview_Click shows it again.
        pnlStats.Visible = False
    End Sub

    Private Sub Label26_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label26.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label27_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label27.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label28_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label28.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label29_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label29.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label31_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label31.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label32_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label32.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label34_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label34.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label33_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label33.Click
        pnlStats.Visible = False
    End Sub

    Private Sub Label30_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label30.Click
        pnlStats.Visible = False
    End Sub

    Private Sub pnlStats_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlStats.Click
        pnlStats.Visible = False
    End Sub
#End Region


#Region "       Load-Save          "

    ''' <summary>
    ''' The file dialog is named OpenFile. A cancelled dialog does nothing, and a failed load leaves
    ''' the current skin in place and names the file in a message.
    ''' </summary>
    Private Sub btnLoad_Skin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLoad_Skin.Click

        ' A fresh object for each attempt keeps a partly loaded file out of Skins.
        Dim NewSkin As New IXTADORSkin

        If OpenFile.ShowDialog() = Windows.Forms.DialogResult.OK Then


            If NewSkin.Load_Skin(OpenFile.FileName) Then
                Skins = NewSkin
                ' Loading from a file updates the label but not the registry, so only a successful
                ' save changes which skin opens at the next start.
                lblMRUSkin.Text = OpenFile.FileName
                Download_Color_Theme()
                Download_Desktop_Images()
            Else
                MessageBox.Show("Failed to Load Skin : " & OpenFile.FileName)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Writes Skins as it stands to the chosen file. Colors reach Skins only through
    ''' Update_Color_Theme, which runs on the tab change.
    ''' </summary>
    Private Sub btnSave_Skin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave_Skin.Click

        If SaveFile.ShowDialog() = Windows.Forms.DialogResult.OK Then

            If Skins.Write_Skin(SaveFile.FileName) = True Then
                ' The path is stored under the same key Sdesigner_Load reads, and only after
                ' Write_Skin returns True, so a failed save never records a path.
                Tools.Tools.Create_Reg_Key("SD MRU Skin", SaveFile.FileName)
                lblMRUSkin.Text = SaveFile.FileName
            Else
                MessageBox.Show("Failed to Save Skin : " & SaveFile.FileName)
            End If
        End If

    End Sub   'Save Skin

#End Region

    ''' <summary>
    ''' Returns the folder part of a path, including its trailing backslash. For example
    ''' "C:\Skins\a.shx" has 14 characters; scanning from 14 down finds "\" at position 9, so the
    ''' result is "C:\Skins\".
    ''' </summary>
    Private Function Trim_Filepath(ByVal strComplete_FilePath As String) As String
        Dim Done As Boolean
        ' intLength is a Short, so paths longer than 32767 characters overflow it.
        Dim intLength As Short
        Dim path As String

        ' Scanning starts at the last character and moves left one position at a time.
        intLength = Len(strComplete_FilePath)
        ' Done stops the loop at the first backslash found from the right.
        Do Until Done Or intLength = 0
            If Mid(strComplete_FilePath, intLength, 1) = "\" Then
                ' Mid is 1-based, so taking intLength characters keeps the backslash itself.
                path = Mid(strComplete_FilePath, 1, intLength)
                Done = True
            End If

            intLength -= 1
        Loop
        ' If there is no backslash, or the input is empty so the loop never runs, path was never
        ' assigned and Nothing is returned.
        Return path
    End Function

End Class
