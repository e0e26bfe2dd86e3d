''' <summary>
''' Each preview window as the designer opens it, by a double-click on its icon.
''' </summary>
Public Class Window_Tests
    Inherits Test_Skin

    ''' <summary>
    ''' Double-clicks the icon under With_Dialogs, so each window it opens is recorded in order and
    ''' answered: a message box by its button, a preview window by being closed.
    ''' </summary>
    Private Function Open(ByVal Designer As Sdesigner, ByVal Icon As Control) As List(Of Form)
        Return With_Dialogs(Designer, Sub() Raise(Icon, "OnDoubleClick"))
    End Function

    <Fact>
    Public Sub Finance_is_painted_in_the_skin_and_follows_a_changed_colour()
        Using Designer As Sdesigner = Start_On_Skin()
            ' Only this picker changes before opening; Loan must show it while every other control
            ' keeps the file's colours, so the test expects Finance to take its standard-button
            ' colour from the pickers when it opens.
            Designer.btnStandard_Backcolor.Set_Color(Color.FromArgb(200, 0, 0))
            Designer.Theme_Phase.SelectedTab = Designer.Preview
            Dim Window As Finance = Open(Designer, Designer.picDesktop_Finance).Single()
            ' Each preview window sets its background to image index 1 of the skin, the faded
            ' desktop, and not index 0, which the designer's preview shows.
            Assert.Equal("desktop1.jpg", Image_Name(Window.BackgroundImage))
            Same_Color(Skin.Forms.Backcolor, Window.BackColor)
            Same_Color(Skin.Forms.Backcolor, Window.Command_Panel.BackColor)
            Same_Color(Color.FromArgb(200, 0, 0), Window.Loan.BackColor)
            Same_Color(Skin.Child_Buttons.Back, Window.Deduct.BackColor)
            ' lstlbl1 expects the highlighted label colours and User_Loan the standard ones, so
            ' the two label styles stay apart.
            Same_Color(Skin.Labels.Back_Highlight, Window.lstlbl1.BackColor)
            Same_Color(Skin.Labels.Back, Window.User_Loan.BackColor)
            Same_Color(Skin.Labels.Fore, Window.lblTotal_Balance.ForeColor)
            Same_Color(Skin.List_Boxes.Back, Window.lstFinance.BackColor)
            Same_Color(Skin.Text.Back, Window.Operation_Amount.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Explorer_is_painted_in_the_skin()
        Using Designer As Sdesigner = Start_On_Skin()
            Dim Window As explorer = Open(Designer, Designer.picDesktop_Explorer).Single()
            Assert.Equal("desktop1.jpg", Image_Name(Window.BackgroundImage))
            Same_Color(Skin.Forms.Backcolor, Window.BackColor)
            Same_Color(Skin.Parent_Buttons.Back, Window.btnEnter.BackColor)
            Same_Color(Skin.Labels.Back, Window.Label1.BackColor)
            Same_Color(Skin.List_Boxes.Back, Window.File_List.BackColor)
            Same_Color(Skin.Text.Back, Window.AddressBar.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Notes_is_painted_in_the_skin()
        Using Designer As Sdesigner = Start_On_Skin()
            Dim Window As notes = Open(Designer, Designer.picDesktop_Notes).Single()
            Assert.Equal("desktop1.jpg", Image_Name(Window.BackgroundImage))
            Same_Color(Skin.Forms.Backcolor, Window.Note_Container.BackColor)
            Same_Color(Skin.Parent_Buttons.Back, Window.btnNew.BackColor)
            Same_Color(Skin.Labels.Fore, Window.lblTitle.ForeColor)
            Same_Color(Skin.List_Boxes.Back, Window.lstNotes.BackColor)
            ' The note box takes the locked text colours, as email's message box does.
            Same_Color(Skin.Text.Back_Locked, Window.txtNote.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Email_is_painted_in_the_skin()
        Using Designer As Sdesigner = Start_On_Skin()
            Dim Window As email = Open(Designer, Designer.picDesktop_Email).Single()
            Assert.Equal("desktop1.jpg", Image_Name(Window.BackgroundImage))
            Same_Color(Skin.Forms.Backcolor, Window.BackColor)
            Same_Color(Skin.Parent_Buttons.Back, Window.btnReply.BackColor)
            Same_Color(Skin.Labels.Back_Highlight, Window.lblTitle.BackColor)
            Same_Color(Skin.List_Boxes.Back, Window.lstMail.BackColor)
            ' These follow email_Load: Button_Standard gives the parent-button back colour,
            ' Label_Highlighted the highlight back, and Textbox_Locked the locked text back.
            Same_Color(Skin.Text.Back_Locked, Window.txtMessage.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub Terminal_shows_its_message_once_then_a_console_in_the_skin()
        Using Designer As Sdesigner = Start_On_Skin()
            Dim Windows = Open(Designer, Designer.picDesktop_Terminal)
            ' The first double-click shows a message box before the terminal window.
            Assert.Equal("MessageBoxForm", Windows(0).GetType().Name)
            Dim Window As terminal = Windows(1)
            Assert.Equal("desktop1.jpg", Image_Name(Window.BackgroundImage))
            Same_Color(Skin.Forms.Backcolor, Window.BackColor)
            Same_Color(Skin.Sliders.Front, Window.Console.ForeColor)
            Assert.Contains("connect host7", Window.Console.Text)
            ' Splitting on newlines leaves an empty piece after the final one, hence the minus
            ' one; the count is computed because the raw closing text wraps into extra lines.
            Dim Stored_Lines As Integer = Window.Console.Text.Split({ControlChars.NewLine}, StringSplitOptions.None).Length - 1
            Assert.True(Window.Console.Scroll_Value > 0)
            ' Opened scrolled to its end, the scroll value equals the stored lines that do not
            ' fit.
            Assert.Equal(Stored_Lines - Window.Console.Viewable_Lines, CInt(Window.Console.Scroll_Value))
            ' A second double-click opens only the terminal, because the message does not come
            ' again.
            Assert.IsType(Of terminal)(Open(Designer, Designer.picDesktop_Terminal).Single())
        End Using
    End Sub

    <Fact>
    Public Sub PCQ_and_Jukebox_show_their_message_once()
        Using Designer As Sdesigner = Start_On_Skin()
            For Each Icon As Control In {Designer.picDesktop_PCQ, Designer.picDesktop_Jukebox}
                Assert.Equal("MessageBoxForm", Open(Designer, Icon).Single().GetType().Name)
                ' The second double-click of each icon opens nothing at all.
                Assert.Empty(Open(Designer, Icon))
            Next
        End Using
    End Sub

End Class
