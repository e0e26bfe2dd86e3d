Imports System.IO

''' <summary>
''' Each test gets the fixture's own folder of solid-colour images and its written skin file, and
''' the MRU registry value is put back afterwards, so tests that write that value cannot leak into
''' one another.
''' </summary>
Public Class Designer_Tests
    Inherits Test_Skin

    <Fact>
    Public Sub Start_without_a_saved_skin_opens_on_Load_Skin()
        ' An empty MRU value means no skin was saved last, so the designer has nothing to load at
        ' start and must stay on the Load_Skin tab with a blank MRU label.
        Tools.Tools.Create_Reg_Key("SD MRU Skin", "")
        Using Designer As New Sdesigner
            Designer.Show()
            Assert.Same(Designer.Load_Skin, Designer.Theme_Phase.SelectedTab)
            Assert.Equal("", Designer.lblMRUSkin.Text)
            Assert.StartsWith("The Design Proccess:", Designer.lblNote.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Load_Skin_fills_pickers_and_preview_and_refuses_an_empty_file()
        Tools.Tools.Create_Reg_Key("SD MRU Skin", "")
        Using Designer As New Sdesigner
            Designer.Show()
            ' With_Dialogs answers the open-file dialog by its accept button, so this preset name
            ' is the file that gets loaded; Single means a good file raises no message box after
            ' the dialog.
            Designer.OpenFile.FileName = Skin_Path
            Assert.Single(With_Dialogs(Designer, AddressOf Designer.btnLoad_Skin.PerformClick))
            Assert.Equal(Skin_Path, Designer.lblMRUSkin.Text)
            Same_Color(Skin.Labels.Back, Designer.lblStandard_Back.Get_Color())
            Same_Color(Skin.Child_Buttons.Fore, Designer.btnHighlighted_Fore.Get_Color())
            ' Image_Name tells images apart by their one solid colour, so each check proves which
            ' file of an image pair was loaded, e.g. index 0 of the desktop backdrop for the
            ' preview.
            Assert.Equal("desktop0.jpg", Image_Name(Designer.Preview.BackgroundImage))
            Assert.Equal("Box9.jpg", Image_Name(Designer.Skinbox9.Image))
            Assert.Equal("loading_bar1.jpg", Image_Name(Designer.picLoading_Front.Image))
            Assert.Equal("btnSidebar0.jpg", Image_Name(Designer.btnSidebar.BackgroundImage))

            ' Raise calls the protected handler by reflection: entering swaps the icon to its
            ' index 1 image, leaving puts back index 0, and a left press on the close button shows
            ' index 2.
            Raise(Designer.picDesktop_Explorer, "OnMouseEnter")
            Assert.Equal("desktop_explorer1.jpg", Image_Name(Designer.picDesktop_Explorer.Image))
            Raise(Designer.picDesktop_Explorer, "OnMouseLeave")
            Assert.Equal("desktop_explorer0.jpg", Image_Name(Designer.picDesktop_Explorer.Image))
            Raise(Designer.btnClose, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
            Assert.Equal("btnClose2.jpg", Image_Name(Designer.btnClose.BackgroundImage))

            ' An empty file costs the dialog plus one message box, and the label and picker
            ' colours from the previous good load are left as they were.
            File.WriteAllText(Folder & "empty.shx", "")
            Designer.OpenFile.FileName = Folder & "empty.shx"
            Dim Windows = With_Dialogs(Designer, AddressOf Designer.btnLoad_Skin.PerformClick)
            Assert.Equal({"DialogForm", "MessageBoxForm"}, Windows.Select(Function(Window) Window.GetType().Name))
            Assert.Equal(Skin_Path, Designer.lblMRUSkin.Text)
            Same_Color(Skin.Labels.Back, Designer.lblStandard_Back.Get_Color())
        End Using
    End Sub

    <Fact>
    Public Sub Saved_colour_is_in_the_file_and_the_next_start_reopens_that_skin()
        Dim Saved_Path As String = Folder & "saved.shx"
        Using Designer As Sdesigner = Start_On_Skin()
            Assert.Equal(Skin_Path, Designer.lblMRUSkin.Text)
            Same_Color(Skin.Forms.Backcolor, Designer.pnlBackcolor.Get_Color())
            Assert.Equal("desktop_notes0.jpg", Image_Name(Designer.picDesktop_Notes.Image))

            Designer.pnlBackcolor.Set_Color(Color.FromArgb(200, 100, 50))
            Designer.Theme_Phase.SelectedTab = Designer.Save_Skin
            Designer.SaveFile.FileName = Saved_Path
            Assert.Single(With_Dialogs(Designer, AddressOf Designer.btnSave_Skin.PerformClick))
            Assert.Equal(Saved_Path, Designer.lblMRUSkin.Text)
        End Using

        Dim Saved As New IXTADORSkin
        Assert.True(Saved.Load_Skin(Saved_Path))
        Same_Color(Color.FromArgb(200, 100, 50), Saved.Forms.Backcolor)
        Same_Color(Skin.Labels.Back, Saved.Labels.Back)

        ' No registry write comes before this start, so it can only open the saved file if saving
        ' recorded it as the MRU skin.
        Using Designer As New Sdesigner
            Designer.Show()
            Assert.Equal(Saved_Path, Designer.lblMRUSkin.Text)
            Same_Color(Color.FromArgb(200, 100, 50), Designer.pnlBackcolor.Get_Color())
        End Using
    End Sub

    <Fact>
    Public Sub Clicking_an_image_shows_its_stats_and_a_caption_hides_them()
        Using Designer As Sdesigner = Start_On_Skin()
            Designer.Theme_Phase.SelectedTab = Designer.Preview
            Raise(Designer.picDesktop_Explorer, "OnClick")
            Assert.True(Designer.pnlStats.Visible)
            Assert.Equal(Skin.Icon_Explorer(0), Designer.txtMouse_Out.Text)
            Assert.Equal(Skin.Icon_Explorer(1), Designer.txtMouse_Over.Text)
            Assert.Equal(CStr(Designer.picDesktop_Explorer.Width), Designer.txtWidth.Text)
            Assert.Equal(CStr(Designer.picDesktop_Explorer.Top), Designer.txtTop.Text)
            Raise(Designer.Label27, "OnClick")
            Assert.False(Designer.pnlStats.Visible)

            ' The backdrop has no mouse-over image, so that box is blank while the panel stays
            ' shown.
            Raise(Designer.Preview, "OnClick")
            Assert.Equal("Desktop Picture", Designer.txtImage_Name.Text)
            Assert.Equal("", Designer.txtMouse_Over.Text)
            Assert.True(Designer.pnlStats.Visible)
        End Using
    End Sub

End Class
