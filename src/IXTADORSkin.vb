' Holds a skin for the program's Windows Forms interface: colour groups for each kind of control
' and the file names of its images, all given defaults by the constructor. The Apply overloads
' copy the current colours onto a control. Where an overload takes an IXTADOR value, that value
' picks which colour pair is used. Write_Skin and Load_Skin store and restore the file names and
' colours as one record of 64 strings through UnvAdapter, and both keep the same fixed slot order;
' colours pass through the nested Skin_Container as "COLOR:=R,G,B" text. Both also set Image_DIR
' to the skin file's folder, and the img properties join that folder to the stored names to load
' each image when asked, so images follow the skin file most recently written or loaded.
Imports System.Drawing, System.Windows.Forms

Public Class IXTADORSkin

    ''' <summary>
    ''' Colours for forms and panels, used by the Form and Panel overloads of Apply and saved in
    ''' record slots 54 (back) and 55 (fore).
    ''' </summary>
    Public Structure sctForms
        Dim Backcolor As Color
        Dim Forecolor As Color
    End Structure

    ''' <summary>
    ''' Label colours. Back_Transparent is set only by the constructor and is not part of the saved
    ''' record, so it keeps Color.Transparent after any load.
    ''' </summary>
    Public Structure sctLabel
        Dim Fore As Color
        Dim Back As Color
        Dim Fore_Highlight As Color
        Dim Back_Highlight As Color
        Dim Back_Transparent As Color
    End Structure

    ''' <summary>
    ''' Text box colours for the three text box settings of Apply. The constructor leaves
    ''' Back_Highlighted and Fore_Highlighted at the default Color, whose red, green and blue are 0,
    ''' so Write_Skin saves them as "COLOR:=0,0,0" and Load_Skin reads them back as opaque black.
    ''' </summary>
    Public Structure sctText
        Dim Back_Highlighted As Color
        Dim Fore_Highlighted As Color
        Dim Back_Locked As Color
        Dim Fore_Locked As Color
        Dim Back As Color
        Dim Fore As Color
    End Structure

    ''' <summary>
    ''' Slider colours, which the Label overload of Apply uses for the Slider_Standard setting;
    ''' saved in slots 50 and 51.
    ''' </summary>
    Public Structure sctSliders
        Dim Back As Color
        Dim Front As Color
    End Structure

    Public Structure sctListBoxes
        Dim Back As Color
        Dim Fore As Color
    End Structure

    ''' <summary>
    ''' Used twice, as Parent_Buttons and Child_Buttons. The Button overload of Apply reads only
    ''' their Back and Fore, while the highlight fields are set, saved and loaded.
    ''' </summary>
    Public Structure sctButton
        Dim Back As Color
        Dim Fore As Color
        Dim Back_Highlight As Color
        Dim Fore_Highlight As Color
    End Structure

    ''' <summary>
    ''' PCQ colours are set only by the constructor; neither Write_Skin nor Load_Skin touches them,
    ''' so they keep these values whichever skin is loaded.
    ''' </summary>
    Public Structure sctPCQ
        Dim Slider_Front_Blue As Color
        Dim Slider_Front_Green As Color
        Dim Slider_Front_Red As Color
        Dim Query_Highlight_Blue As Color
        Dim Query_Highlight_Red As Color
        Dim Query_Highlight_Green As Color
    End Structure

    ''' <summary>
    ''' Values for the IXTADOR_Setting argument of Apply. Each Apply overload acts only on the members
    ''' for its own control type and ignores the rest.
    ''' </summary>
    Public Enum IXTADOR
        Label_Standard
        Label_Highlighted
        Label_Transparent
        Label_Highlighted_Transparent
        Textbox_Standard
        Textbox_Locked
        Textbox_Highlighted
        Button_Standard
        Button_Highlighted
        Form_Standard
        Listbox_Standard
        Slider_Standard
        PCQ_Slider_Blue
        PCQ_Slider_Green
        PCQ_Slider_Red
        PCQ_Query_Blue
        PCQ_Query_Green
        PCQ_Query_Red
    End Enum

    ''' <summary>
    ''' Current colour sets. The constructor fills them, and a successful Load_Skin overwrites all
    ''' of them except PCQ and Labels.Back_Transparent.
    ''' </summary>
    Public Forms As sctForms
    Public Text As sctText
    Public Labels As sctLabel
    Public Parent_Buttons As sctButton
    Public Child_Buttons As sctButton
    Public List_Boxes As sctListBoxes
    Public Sliders As sctSliders
    Public PCQ As sctPCQ

    ''' <summary>
    ''' Image file names without a folder. Each array's length is the number of states that image
    ''' has, and the img properties put Image_DIR in front when loading.
    ''' </summary>
    Public Backdrop_Desktop(1) As String
    Public Backdrop_NonDither As String
    ''' <summary>
    ''' Frameborders uses slots 1 to 4 and 6 to 9 only; slots 0 and 5 stay Nothing, are neither
    ''' saved nor loaded, and are refused by imgFrameborders.
    ''' </summary>
    Public Frameborders(9) As String
    Public Loading_Bar(1) As String
    Public btnClose(2) As String
    Public btnMinimize(2) As String
    Public btnSidebar(2) As String
    Public Icon_Explorer(1) As String
    Public Icon_Terminal(1) As String
    Public Icon_Email(1) As String
    Public Icon_Jukebox(1) As String
    Public Icon_Notes(1) As String
    Public Icon_Finance(1) As String
    Public Icon_PCQ(1) As String
    Public Icon_Logoff(1) As String
    Public Icon_Shutdown(1) As String
    ''' <summary>
    ''' Folder of the skin file last passed to Write_Skin or to a successful Load_Skin, kept with
    ''' its trailing separator. It is Nothing until then, and VB concatenation treats Nothing as
    ''' empty, so the names are used as given.
    ''' </summary>
    Private Image_DIR As String

    ''' <summary>
    ''' Record container for one skin. It adds a Color overload of Add_Item and the reverse
    ''' conversion, while plain strings go to the inherited Add_Item.
    ''' </summary>
    Private Class Skin_Container
        Inherits UnvAdapter.UnvAdapter.dbContainer
        ''' <summary>
        ''' Prefix that marks a stored colour; cString_to_Color requires it at the very start of the
        ''' text.
        ''' </summary>
        Private Const COLOR_SERIALIZED_KEY As String = "COLOR:="

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Stores only red, green and blue, so alpha is dropped: Color.DodgerBlue becomes
        ''' "COLOR:=30,144,255", and a transparent colour comes back opaque.
        ''' </summary>
        Public Overloads Sub Add_Item(ByVal Data As System.Drawing.Color)
            MyBase.Add_Item(COLOR_SERIALIZED_KEY & Data.R & "," & Data.G & "," & Data.B)
        End Sub

        ''' <summary>
        ''' Turns "COLOR:=R,G,B" text back into an opaque Color. Every failure gives Color.White:
        ''' empty text, a missing prefix, Parse_to_Array reporting failure, a non-numeric part, or
        ''' an exception that the empty Catch swallows, such as a component outside 0 to 255.
        ''' Example: "COLOR:=255,51,0" loses its prefix, leaving "255,51,0", which is handed to
        ''' Parse_to_Array with a comma separator and yields FromArgb(255,51,0).
        ''' </summary>
        Function cString_to_Color(ByVal str As String) As Color
            Dim ColorItems(5) As String
            Try
                If Not str = "" Then
                    ' Mid is 1-based, so this compares the first seven characters with the prefix.
                    If Mid(str, 1, Len(COLOR_SERIALIZED_KEY)) = COLOR_SERIALIZED_KEY Then
                        ' Replace removes every occurrence of the prefix, not only the leading
                        ' one; after the check above, this leaves the comma-separated numbers.
                        str = str.Replace(COLOR_SERIALIZED_KEY, "")
                        If Tools.Tools.Parse_to_Array(str, ColorItems, ",") Then
                            ' And evaluates all three tests. Only parts 0 to 2 are read, so
                            ' anything after the blue value plays no part in the colour.
                            If IsNumeric(ColorItems(0)) And IsNumeric(ColorItems(1)) And IsNumeric(ColorItems(2)) Then
                                Return (Color.FromArgb(ColorItems(0), ColorItems(1), ColorItems(2)))
                            End If
                        End If
                    End If
                End If
            Catch
            End Try
            Return (Color.White)
        End Function

    End Class

    ''' <summary>
    ''' Sets the default skin, which stays in force until Load_Skin succeeds: the image file names
    ''' and every colour except the two highlighted text box colours.
    ''' </summary>
    Public Sub New()

        Backdrop_Desktop(0) = "desktop0.jpg"
        Backdrop_Desktop(1) = "desktop1.jpg"
        Backdrop_NonDither = "nondither_backdrop.jpg"

        Loading_Bar(0) = "loading_bar0.jpg"
        Loading_Bar(1) = "loading_bar1.jpg"

        btnClose(0) = "btnClose0.jpg"
        btnClose(1) = "btnClose1.jpg"
        btnClose(2) = "btnClose2.jpg"

        btnMinimize(0) = "btnMinimize0.jpg"
        btnMinimize(1) = "btnMinimize1.jpg"
        btnMinimize(2) = "btnMinimize2.jpg"

        btnSidebar(0) = "btnSidebar0.jpg"
        btnSidebar(1) = "btnSidebar1.jpg"
        btnSidebar(2) = "btnSidebar2.jpg"

        Frameborders(1) = "BoX1.jpg"
        Frameborders(2) = "Box2.jpg"
        Frameborders(3) = "Box3.jpg"
        Frameborders(4) = "Box4.jpg"
        Frameborders(6) = "Box6.jpg"
        Frameborders(7) = "Box7.jpg"
        Frameborders(8) = "Box8.jpg"
        Frameborders(9) = "Box9.jpg"

        Icon_Explorer(0) = "desktop_explorer0.jpg"
        Icon_Explorer(1) = "desktop_explorer1.jpg"

        Icon_Finance(0) = "desktop_finance0.jpg"
        Icon_Finance(1) = "desktop_finance1.jpg"

        Icon_Terminal(0) = "desktop_terminal0.jpg"
        Icon_Terminal(1) = "desktop_terminal1.jpg"

        Icon_Email(0) = "desktop_Email0.jpg"
        Icon_Email(1) = "desktop_Email1.jpg"

        Icon_PCQ(0) = "desktop_pcq0.jpg"
        Icon_PCQ(1) = "desktop_pcq1.jpg"

        Icon_Notes(0) = "desktop_notes0.jpg"
        Icon_Notes(1) = "desktop_notes1.jpg"

        Icon_Jukebox(0) = "desktop_jukebox0.jpg"
        Icon_Jukebox(1) = "desktop_jukebox1.jpg"

        Icon_Logoff(0) = "desktop_logoff0.jpg"
        Icon_Logoff(1) = "desktop_logoff1.jpg"

        Icon_Shutdown(0) = "desktop_shutdown0.jpg"
        Icon_Shutdown(1) = "desktop_shutdown1.jpg"

        Forms.Backcolor = Color.FromArgb(1, 16, 20)
        Forms.Forecolor = Color.FromArgb(240, 240, 240)

        Text.Back_Locked = Color.FromArgb(64, 64, 64)
        Text.Fore_Locked = Color.FromArgb(240, 240, 240)
        Text.Back = Color.FromArgb(170, 170, 170)
        Text.Fore = Color.FromArgb(0, 0, 0)

        Labels.Fore = Color.FromArgb(240, 240, 240)
        Labels.Back = Color.MidnightBlue
        Labels.Fore_Highlight = Color.FromArgb(240, 240, 240)
        Labels.Back_Highlight = Color.DodgerBlue
        Labels.Back_Transparent = Color.Transparent

        Parent_Buttons.Back = Color.FromArgb(0, 0, 64)
        Parent_Buttons.Fore = Color.WhiteSmoke
        Parent_Buttons.Back_Highlight = Color.Navy
        Parent_Buttons.Fore_Highlight = Color.White

        Child_Buttons.Back = Color.MediumBlue
        Child_Buttons.Fore = Color.FromArgb(240, 240, 240)
        Child_Buttons.Back_Highlight = Color.Blue
        Child_Buttons.Fore_Highlight = Color.White

        List_Boxes.Back = Color.DimGray
        List_Boxes.Fore = Color.WhiteSmoke

        Sliders.Back = Color.FromArgb(64, 64, 64)
        Sliders.Front = Color.FromArgb(30, 144, 255)

        PCQ.Slider_Front_Blue = Color.FromArgb(30, 144, 255)
        PCQ.Slider_Front_Green = Color.FromArgb(0, 255, 0)
        PCQ.Slider_Front_Red = Color.FromArgb(255, 51, 0)
        PCQ.Query_Highlight_Blue = Color.FromArgb(30, 144, 255)
        PCQ.Query_Highlight_Red = Color.FromArgb(255, 51, 0)
        PCQ.Query_Highlight_Green = Color.FromArgb(0, 255, 0)

    End Sub

    ''' <summary>
    ''' Default property, so a skin object can be indexed directly, for example skin(0). Index 0
    ''' loads the first backdrop, and any other value, negatives included, loads the second. Every
    ''' call goes through a new Load_Image and its Load.
    ''' </summary>
    Default Public ReadOnly Property imgBackdrop_Desktop(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Backdrop_Desktop(0)))
                Else
                    Return (.Load(Image_DIR & Backdrop_Desktop(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgBackdrop_NonDither() As Image
        Get
            With New Tools.Tools.Load_Image
                Return (.Load(Image_DIR & Backdrop_NonDither))
            End With
        End Get
    End Property

    ''' <summary>
    ''' Same pattern: 0 selects the first loading bar image, any other index the second.
    ''' </summary>
    Public ReadOnly Property imgLoading_Bar(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Loading_Bar(0)))
                Else
                    Return (.Load(Image_DIR & Loading_Bar(1)))
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Returns Nothing for indexes outside 1 to 9 and for 5, because the Get then ends without a
    ''' Return; callers must allow for a Nothing result.
    ''' </summary>
    Public ReadOnly Property imgFrameborders(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx >= 1 And idx <= 9 And Not idx = 5 Then
                    Return (.Load(Image_DIR & Frameborders(idx)))
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Three states: 0 and 1 pick their own image, and any other index, 2 included, picks the
    ''' third. imgbtnMinimize and imgbtnSidebar follow the same rule.
    ''' </summary>
    Public ReadOnly Property imgbtnClose(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & btnClose(0)))
                ElseIf idx = 1 Then
                    Return (.Load(Image_DIR & btnClose(1)))
                Else
                    Return (.Load(Image_DIR & btnClose(2)))
                End If
            End With
        End Get
    End Property
    Public ReadOnly Property imgbtnMinimize(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & btnMinimize(0)))
                ElseIf idx = 1 Then
                    Return (.Load(Image_DIR & btnMinimize(1)))
                Else
                    Return (.Load(Image_DIR & btnMinimize(2)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgbtnSidebar(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & btnSidebar(0)))
                ElseIf idx = 1 Then
                    Return (.Load(Image_DIR & btnSidebar(1)))
                Else
                    Return (.Load(Image_DIR & btnSidebar(2)))
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Each desktop icon property from here on maps 0 to the first image and any other index to the
    ''' second.
    ''' </summary>
    Public ReadOnly Property imgIcon_Explorer(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Explorer(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Explorer(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Terminal(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Terminal(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Terminal(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Email(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Email(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Email(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Jukebox(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Jukebox(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Jukebox(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Notes(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Notes(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Notes(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Finance(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Finance(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Finance(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_PCQ(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_PCQ(0)))
                Else
                    Return (.Load(Image_DIR & Icon_PCQ(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Logoff(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Logoff(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Logoff(1)))
                End If
            End With
        End Get
    End Property

    Public ReadOnly Property imgIcon_Shutdown(ByVal idx As Short) As Image
        Get
            With New Tools.Tools.Load_Image
                If idx = 0 Then
                    Return (.Load(Image_DIR & Icon_Shutdown(0)))
                Else
                    Return (.Load(Image_DIR & Icon_Shutdown(1)))
                End If
            End With
        End Get
    End Property

    ''' <summary>
    ''' Returns the folder part including the trailing backslash or slash, e.g. "C:\skins\blue.skn"
    ''' gives "C:\skins\" and "/skins/blue.skn" gives "/skins/". With neither the result is "", so
    ''' images are looked up by bare file name.
    ''' </summary>
    Private Function Trim_Filepath(ByVal strComplete_FilePath As String) As String
        ' Scanning starts at the last character. Int16 holds at most 32767, so a longer path
        ' raises an overflow here.
        Dim intLength As Int16 = Len(strComplete_FilePath)
        Dim Done As Boolean = False
        Dim Ret As String = ""
        ' Stops at the first separator found from the right, or when the index reaches 0 without
        ' finding one, which leaves Ret empty.
        While Not (Done Or intLength = 0)
            ' Like with "[\/]" matches a single character that is either a backslash or a slash.
            If Mid(strComplete_FilePath, intLength, 1) Like "[\/]" Then
                Ret = Mid(strComplete_FilePath, 1, intLength)
                Done = True
            End If
            intLength -= 1
        End While
        Return (Ret)
    End Function

    ''' <summary>
    ''' Labels accept the four Label settings and also Slider_Standard, which paints a label in the
    ''' slider colours; any other value leaves the label's colours unchanged.
    ''' </summary>
    Public Sub Apply(ByRef Obj As Label, ByVal IXTADOR_Setting As Short)
        Select Case IXTADOR_Setting
            Case IXTADOR.Label_Standard
                Obj.ForeColor = Labels.Fore
                Obj.BackColor = Labels.Back
            Case IXTADOR.Label_Highlighted
                Obj.ForeColor = Labels.Fore_Highlight
                Obj.BackColor = Labels.Back_Highlight
            Case IXTADOR.Label_Transparent
                Obj.ForeColor = Labels.Fore
                Obj.BackColor = Labels.Back_Transparent
            Case IXTADOR.Label_Highlighted_Transparent
                Obj.ForeColor = Labels.Fore_Highlight
                Obj.BackColor = Labels.Back_Transparent
            Case IXTADOR.Slider_Standard
                Obj.ForeColor = Sliders.Front
                Obj.BackColor = Sliders.Back
        End Select
    End Sub

    ''' <summary>
    ''' Unlisted settings leave the colours alone, but the border is set to FixedSingle in every
    ''' case.
    ''' </summary>
    Public Sub Apply(ByRef Obj As TextBox, ByVal IXTADOR_Setting As Short)
        Select Case IXTADOR_Setting
            Case IXTADOR.Textbox_Standard
                Obj.ForeColor = Text.Fore
                Obj.BackColor = Text.Back
            Case IXTADOR.Textbox_Locked
                Obj.ForeColor = Text.Fore_Locked
                Obj.BackColor = Text.Back_Locked
            Case IXTADOR.Textbox_Highlighted
                Obj.ForeColor = Text.Fore_Highlighted
                Obj.BackColor = Text.Back_Highlighted
        End Select
        Obj.BorderStyle = BorderStyle.FixedSingle
    End Sub

    ''' <summary>
    ''' List boxes and combo boxes share the List_Boxes colours and take no setting.
    ''' </summary>
    Public Sub Apply(ByRef Obj As ListBox)
        Obj.ForeColor = List_Boxes.Fore
        Obj.BackColor = List_Boxes.Back
    End Sub

    Public Sub Apply(ByRef Obj As ComboBox)
        Obj.ForeColor = List_Boxes.Fore
        Obj.BackColor = List_Boxes.Back
    End Sub


    ''' <summary>
    ''' Button_Standard uses the Parent_Buttons pair and Button_Highlighted the Child_Buttons Back
    ''' and Fore; any other setting changes nothing.
    ''' </summary>
    Public Sub Apply(ByRef Obj As Button, ByVal IXTADOR_Setting As Short)
        Select Case IXTADOR_Setting
            Case IXTADOR.Button_Standard
                Obj.ForeColor = Parent_Buttons.Fore
                Obj.BackColor = Parent_Buttons.Back
            Case IXTADOR.Button_Highlighted
                Obj.ForeColor = Child_Buttons.Fore
                Obj.BackColor = Child_Buttons.Back
        End Select
    End Sub


    ''' <summary>
    ''' Forms and panels share the Forms colours.
    ''' </summary>
    Public Sub Apply(ByRef Obj As Form)
        Obj.ForeColor = Forms.Forecolor
        Obj.BackColor = Forms.Backcolor
    End Sub

    Public Sub Apply(ByRef Obj As Panel)
        Obj.ForeColor = Forms.Forecolor
        Obj.BackColor = Forms.Backcolor
    End Sub

    ''' <summary>
    ''' Writes the skin to Complete_File_Path as one record. Returns True once written, or False if
    ''' Open_Write fails. Load_Skin reads the items by slot index in the order added below, so any
    ''' item added, removed or moved here must be changed there as well.
    ''' </summary>
    Public Function Write_Skin(ByVal Complete_File_Path As String) As Boolean
        Dim UnvObject As New UnvAdapter.UnvAdapter("*SECRET_KEY_PLACEHOLDER*")
        Dim rsFile As New Skin_Container
        Dim Done As Boolean = False

        ' Image_DIR switches to the target folder before the open, so it changes even when the
        ' write fails.
        Image_DIR = Trim_Filepath(Complete_File_Path)
        ' Load_Skin also switches encryption off before it opens the file for reading.
        UnvObject.Encryption_Enabled = False
        ' Slots 0 to 2 hold the two desktop backdrops and the non-dither backdrop, slots 3 to 10
        ' the eight frame borders, and 11 and 12 the loading bar.
        If UnvObject.Open_Write(Complete_File_Path) Then
            'Add Desktop
            rsFile.Add_Item(Backdrop_Desktop(0))
            rsFile.Add_Item(Backdrop_Desktop(1))
            rsFile.Add_Item(Backdrop_NonDither)

            'Add Frameborders
            rsFile.Add_Item(Frameborders(1))
            rsFile.Add_Item(Frameborders(2))
            rsFile.Add_Item(Frameborders(3))
            rsFile.Add_Item(Frameborders(4))
            rsFile.Add_Item(Frameborders(6))
            rsFile.Add_Item(Frameborders(7))
            rsFile.Add_Item(Frameborders(8))
            rsFile.Add_Item(Frameborders(9))

            'Add Loading Bar
            rsFile.Add_Item(Loading_Bar(0))
            rsFile.Add_Item(Loading_Bar(1))

            'Add Window/ToolBar Buttons
            For Counter As Short = 0 To 2
                rsFile.Add_Item(btnClose(Counter))
                rsFile.Add_Item(btnMinimize(Counter))
                rsFile.Add_Item(btnSidebar(Counter))
            Next

            ' The button loop above interleaves by state, so slots 13 to 21 run Close, Minimize,
            ' Sidebar for state 0, then state 1, then state 2. This loop does the same for the
            ' nine icons: slots 22 to 30 hold state 0 and slots 31 to 39 state 1.
            For Counter As Short = 0 To 1
                rsFile.Add_Item(Icon_Explorer(Counter))
                rsFile.Add_Item(Icon_Terminal(Counter))
                rsFile.Add_Item(Icon_Email(Counter))
                rsFile.Add_Item(Icon_Jukebox(Counter))
                rsFile.Add_Item(Icon_Notes(Counter))
                rsFile.Add_Item(Icon_Finance(Counter))
                rsFile.Add_Item(Icon_PCQ(Counter))
                rsFile.Add_Item(Icon_Logoff(Counter))
                rsFile.Add_Item(Icon_Shutdown(Counter))
            Next

            'Add Textboxes
            rsFile.Add_Item(Text.Back)
            ' Colours begin at slot 40 with Text.Back just above, each in COLOR:= form: text boxes
            ' take slots 40 to 45, labels 46 to 49, sliders 50 and 51, list boxes 52 and 53, forms
            ' 54 and 55, and buttons 56 to 63.
            rsFile.Add_Item(Text.Fore)
            rsFile.Add_Item(Text.Back_Locked)
            rsFile.Add_Item(Text.Fore_Locked)
            rsFile.Add_Item(Text.Back_Highlighted)
            rsFile.Add_Item(Text.Fore_Highlighted)

            'Add Labels
            rsFile.Add_Item(Labels.Back)
            rsFile.Add_Item(Labels.Fore)
            rsFile.Add_Item(Labels.Back_Highlight)
            rsFile.Add_Item(Labels.Fore_Highlight)

            'Add Sliders
            rsFile.Add_Item(Sliders.Back)
            rsFile.Add_Item(Sliders.Front)

            'Add Listboxes
            rsFile.Add_Item(List_Boxes.Back)
            rsFile.Add_Item(List_Boxes.Fore)

            'Add Label Other (Text for Forms & Panels)
            rsFile.Add_Item(Forms.Backcolor)
            rsFile.Add_Item(Forms.Forecolor)

            'Add Buttons
            rsFile.Add_Item(Parent_Buttons.Back)
            rsFile.Add_Item(Parent_Buttons.Fore)
            rsFile.Add_Item(Parent_Buttons.Back_Highlight)
            rsFile.Add_Item(Parent_Buttons.Fore_Highlight)
            rsFile.Add_Item(Child_Buttons.Back)
            rsFile.Add_Item(Child_Buttons.Fore)
            rsFile.Add_Item(Child_Buttons.Back_Highlight)
            rsFile.Add_Item(Child_Buttons.Fore_Highlight)


            ' All 64 items go out in a single Write_Record call, and the file is closed before
            ' True is returned.
            UnvObject.Write_Record(rsFile)
            UnvObject.Close()

            Done = True

        End If
        Return (Done)
    End Function

    ''' <summary>
    ''' Reads the record from Complete_File_Path into strItems and copies each slot to its field.
    ''' Returns True only when both the open and the read succeed; on failure no field is assigned,
    ''' Image_DIR included. The slot numbers must match the order in which Write_Skin adds items.
    ''' </summary>
    Public Function Load_Skin(ByVal Complete_File_Path As String) As Boolean
        Dim UnvObject As New UnvAdapter.UnvAdapter("*SECRET_KEY_PLACEHOLDER*")
        Dim rsFile As New Skin_Container
        ' 101 slots, 0 to 100, of which the skin uses 0 to 63.
        Dim strItems(100) As String
        Dim Done As Boolean = False

        UnvObject.Encryption_Enabled = False
        If UnvObject.Open_Read(Complete_File_Path) Then
            If UnvObject.Read_Record(strItems) Then
                ' Image_DIR changes only after a successful read, so a failed load leaves the img
                ' properties on the old folder.
                Image_DIR = Trim_Filepath(Complete_File_Path)
                ' File names are copied unchecked; only the colour slots go through a conversion
                ' with a fallback.
                Backdrop_Desktop(0) = strItems(0)
                Backdrop_Desktop(1) = strItems(1)
                Backdrop_NonDither = strItems(2)
                'Add Frameborders
                Frameborders(1) = strItems(3)
                Frameborders(2) = strItems(4)
                Frameborders(3) = strItems(5)
                Frameborders(4) = strItems(6)
                Frameborders(6) = strItems(7)
                Frameborders(7) = strItems(8)
                Frameborders(8) = strItems(9)
                Frameborders(9) = strItems(10)
                'Add Loading Bar
                Loading_Bar(0) = strItems(11)
                Loading_Bar(1) = strItems(12)
                'Add Window/ToolBar Buttons
                btnClose(0) = strItems(13)
                ' Slots 13 to 21 run Close, Minimize, Sidebar for each state in turn, matching the
                ' nested loop in Write_Skin.
                btnMinimize(0) = strItems(14)
                btnSidebar(0) = strItems(15)
                btnClose(1) = strItems(16)
                btnMinimize(1) = strItems(17)
                btnSidebar(1) = strItems(18)
                btnClose(2) = strItems(19)
                btnMinimize(2) = strItems(20)
                btnSidebar(2) = strItems(21)

                'Add Desktop
                Icon_Explorer(0) = strItems(22)
                Icon_Terminal(0) = strItems(23)
                Icon_Email(0) = strItems(24)
                Icon_Jukebox(0) = strItems(25)
                Icon_Notes(0) = strItems(26)
                Icon_Finance(0) = strItems(27)
                Icon_PCQ(0) = strItems(28)
                Icon_Logoff(0) = strItems(29)
                Icon_Shutdown(0) = strItems(30)

                ' Second icon state, slots 31 to 39, in the same icon order as slots 22 to 30.
                Icon_Explorer(1) = strItems(31)
                Icon_Terminal(1) = strItems(32)
                Icon_Email(1) = strItems(33)
                Icon_Jukebox(1) = strItems(34)
                Icon_Notes(1) = strItems(35)
                Icon_Finance(1) = strItems(36)
                Icon_PCQ(1) = strItems(37)
                Icon_Logoff(1) = strItems(38)
                Icon_Shutdown(1) = strItems(39)

                'Add Textboxes
                Text.Back = rsFile.cString_to_Color(strItems(40))
                ' A colour slot whose text is not a valid COLOR:= entry loads as white rather than
                ' failing the load; for example, a blank slot 41 gives white text box text.
                Text.Fore = rsFile.cString_to_Color(strItems(41))
                Text.Back_Locked = rsFile.cString_to_Color(strItems(42))
                Text.Fore_Locked = rsFile.cString_to_Color(strItems(43))
                Text.Back_Highlighted = rsFile.cString_to_Color(strItems(44))
                Text.Fore_Highlighted = rsFile.cString_to_Color(strItems(45))

                'Add Labels
                Labels.Back = rsFile.cString_to_Color(strItems(46))
                Labels.Fore = rsFile.cString_to_Color(strItems(47))
                Labels.Back_Highlight = rsFile.cString_to_Color(strItems(48))
                Labels.Fore_Highlight = rsFile.cString_to_Color(strItems(49))

                'Add Sliders
                Sliders.Back = rsFile.cString_to_Color(strItems(50))
                Sliders.Front = rsFile.cString_to_Color(strItems(51))

                'Add Listboxes
                List_Boxes.Back = rsFile.cString_to_Color(strItems(52))
                List_Boxes.Fore = rsFile.cString_to_Color(strItems(53))

                'Add Label Other (Text for Forms & Panels)
                Forms.Backcolor = rsFile.cString_to_Color(strItems(54))
                Forms.Forecolor = rsFile.cString_to_Color(strItems(55))

                'Add Buttons
                Parent_Buttons.Back = rsFile.cString_to_Color(strItems(56))
                Parent_Buttons.Fore = rsFile.cString_to_Color(strItems(57))
                Parent_Buttons.Back_Highlight = rsFile.cString_to_Color(strItems(58))
                Parent_Buttons.Fore_Highlight = rsFile.cString_to_Color(strItems(59))
                Child_Buttons.Back = rsFile.cString_to_Color(strItems(60))
                Child_Buttons.Fore = rsFile.cString_to_Color(strItems(61))
                Child_Buttons.Back_Highlight = rsFile.cString_to_Color(strItems(62))
                Child_Buttons.Fore_Highlight = rsFile.cString_to_Color(strItems(63))

                Done = True
            End If
            ' Close runs whenever the open succeeded, even if the read then failed.
            UnvObject.Close()
        End If
        Return (Done)
    End Function

End Class
