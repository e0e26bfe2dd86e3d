' Shows terminal-style output in a user control: stored lines are turned into coloured RTF for
' txtOutput, and a drag thumb (slider in pnlSlider) scrolls by moving txtOutput itself. Text comes
' in through Append or the Text setter. A single line is cut by column into margin, contents and
' timestamp fields and coloured by keywords in its margin. Multi-line text is wrapped into
' unformatted 93-character pieces. Every stored line lives in the fixed Lines array, with Max
' counting the entries in use, and Reload rebuilds the whole RTF from them on each change. Load
' must fill the colour presets before any Reload, or the colour switches come out empty.
Option Explicit On
Imports Tools

Public Class Terminal_IO_Textbox

#Region " IO Color Enums "

    ''' <summary>
    ''' Values index RTFColor_Presets, so this order must match the presets set in Load.
    ''' </summary>
    Public Enum RTFColors
        ''' <summary>
        ''' Load maps these values to colour table entries: Standard is \cf3, Peripheral \cf2,
        ''' Command \cf1, Malfunction \cf4, Return_Query \cf5, Launch_External \cf6 and Alert_Abort
        ''' \cf7.
        ''' </summary>
        Standard = 0
        Peripheral = 1
        Command = 2
        Malfunction = 3
        Return_Query = 4
        Launch_External = 5
        Alert_Abort = 6
    End Enum

#End Region

#Region " Line Structure "

    ''' <summary>
    ''' A stored line is either parsed into three fields from a column-aligned input, or, when
    ''' Dont_Format is set, raw text kept only in Contents.
    ''' </summary>
    Public Structure sctLines
        Public Margin As String
        Public Timestamp As String
        Public Contents As String
        ''' <summary>
        ''' Holds an RTFColors value and is used as an index into RTFColor_Presets, so it must stay
        ''' within 0 to 6.
        ''' </summary>
        Public Color_Code As Short
        ''' <summary>
        ''' Set only by the multi-line path of Append. Reload and the Text getter then emit Contents
        ''' alone and ignore Margin and Timestamp.
        ''' </summary>
        Public Dont_Format As Boolean
    End Structure

#End Region

#Region " Constants "

    ''' <summary>
    ''' Column widths used to cut a formatted line: margin 5, key 4, contents 65, key 4, timestamp
    ''' 17.
    ''' </summary>
    Friend Const intContent_Length As Short = 65
    Private Const intTime_Stamp_Length As Short = 17
    Friend Const intMargin_Length As Short = 5
    ''' <summary>
    ''' Wrap width for raw text in Append: a longer piece is stored as several 93-character lines
    ''' plus a remainder.
    ''' </summary>
    Private Const intTotal_length As Short = 93
    Friend Const FIELD_PARSE_KEY As String = " // "
    ''' <summary>
    ''' Pixels per line. Viewable_Lines, Prepare_To_Scroll and Scroll_To_Line all convert between
    ''' lines and pixels with it.
    ''' </summary>
    Private Const Line_Height As Decimal = 16

#End Region

#Region " Properties "

    '// Content Type
    Private Lines(5000) As sctLines                       '// Holds All Lines
    ''' <summary>
    ''' Count of used entries in Lines, and also the index the next line is written to. Entries at
    ''' Max and above are not drawn.
    ''' </summary>
    Private Max As Short = 0                         '// Represents The Amount of Lines Held
    Private intViewable_Lines As Short            '// Represents The Maximum Displayable Lines
    ''' <summary>
    ''' When False, Reload draws every part in the Standard colour instead of the per-line colour.
    ''' </summary>
    Private Intelisense_Enabled As Boolean = True '// Represents Color Parsing Control
    ''' <summary>
    ''' Operations_Popup compares Me.Width with this value exactly to decide whether to offer
    ''' Collapse or Expand.
    ''' </summary>
    Public Full_Size_Width As Short = 768 '// Represents Expanded Width
    Public Mini_Size_Width As Short = 560 '// Represents Collapsed Width
#End Region

#Region " RTF Parsing Codes "

    ''' <summary>
    ''' One RTF colour switch per RTFColors value, indexed by that value.
    ''' </summary>
    Private RTFColor_Presets(6) As String
    ''' <summary>
    ''' This initialiser runs before Load fills RTFColor_Presets, so element 1 is Nothing here and
    ''' adds nothing. Reload appends \cf2 after the header itself. The empty first \colortbl entry
    ''' makes \cf0 the default colour.
    ''' </summary>
    Private RTFHeader As String = ("{\rtf1\ansi\ansicpg1252\deff0\deflang1033{\fonttbl{\f0\fmodern\fprq1\fcharset0 Courier New;}}" + ControlChars.NewLine + "{\colortbl ;\red0\green153\blue255;\red153\green153\blue153;\red245\green245\blue245;" + _
                                  "\red255\green102\blue0;\red255\green153\blue0;\red255\green255\blue0;\red0\green255\blue0;}" + ControlChars.NewLine + "\viewkind4\uc1\pard\f0\fs20 " + RTFColor_Presets(1))

#End Region

    Public Sub New()
        MyBase.New()

        '// Initialize Components
        InitializeComponent()

    End Sub

#Region " Control Functions "

#Region " Control Functions - Main "

    '// Load Terminal
    Private Sub Terminal_IO_Textbox_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        '// Initialize RTF Colors
        RTFColor_Presets(0) = "\cf3"
        ' Reload opens the body with element 1, so text written before the first switch takes the
        ' Peripheral colour.
        RTFColor_Presets(1) = "\cf2"
        RTFColor_Presets(2) = "\cf1"
        RTFColor_Presets(3) = "\cf4"
        RTFColor_Presets(4) = "\cf5"
        RTFColor_Presets(5) = "\cf6"
        RTFColor_Presets(6) = "\cf7"

        '// Align components for display
        txtOutput.Top = 0
        ' txtOutput fills the area left of pnlSlider. The thumb starts as tall as the panel, which
        ' makes Align_Components hide the panel until lines overflow.
        txtOutput.Left = 0
        txtOutput.Width = pnlSlider.Left
        txtOutput.Height = pnlSlider.Height

        slider.Top = pnlSlider.Top
        slider.Height = pnlSlider.Height

    End Sub

    Private Sub Terminal_IO_Textbox_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.SizeChanged

        ' Only lays the parts out again; the stored lines are not redrawn here.
        Align_Components()

    End Sub

#End Region

#Region " Control Functions - Popup Menu "

    Private Sub btnSensor_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSensor.Click

        ' Each branch flips the mode, labels the button with the opposite action, and redraws
        ' every stored line in the new colour mode.
        If Intelisense_Enabled Then
            Intelisense_Enabled = False
            btnSensor.Text = "Enable Intelisense"
            Reload()
        Else
            Intelisense_Enabled = True
            btnSensor.Text = "Disable Intelisense"
            Reload()
        End If

    End Sub

    Private Sub btnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClear.Click

        ' Calls this control's ResetText override, which clears the stored lines as well as the
        ' display.
        ResetText()

    End Sub

    Private Sub btnExpand_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExpand.Click
        ' Width changes first so that Align_Components sizes txtOutput against the new width
        ' before the redraw.
        Me.Width = Full_Size_Width

        Align_Components()
        Reload()
    End Sub

    Private Sub btnCollapse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCollapse.Click
        Me.Width = Mini_Size_Width

        Align_Components()
        Reload()
    End Sub

#End Region

#Region " Control Functions - Slider "

    Private blnmousedown As Boolean
    Private intdisplacement As Short

    '// Enable Scroll Feature
    Private Sub slider_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles slider.MouseDown

        ' The guard keeps a repeated MouseDown from resetting the grab offset. The offset is the
        ' screen Y of the cursor minus the thumb top, so while dragging the thumb stays at the
        ' same point under the cursor.
        If Not blnmousedown Then
            blnmousedown = True
            intdisplacement = System.Windows.Forms.Cursor.Position.Y - slider.Top

            ' Makes txtOutput tall enough to hold every line, so moving its Top reveals the lines
            ' beyond the first screen.
            Prepare_To_Scroll()
        End If

    End Sub
    '// Disable Scroll Feature
    Private Sub slider_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles slider.MouseUp

        blnmousedown = False

    End Sub

    '// Process Draging
    Private Sub slider_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles slider.MouseMove

        If blnmousedown Then

            ' Clamped to 0 through the free track length. With a 400-pixel panel and a 40-pixel
            ' thumb, y stays within 0 to 360.
            Dim y As Short = System.Windows.Forms.Cursor.Position.Y - intdisplacement

            If y < 0 Then y = 0
            If y > pnlSlider.Height - slider.Height Then y = pnlSlider.Height - slider.Height

            slider.Top = y

            ' Recomputes the first visible line from the new thumb position and shifts txtOutput
            ' to match.
            Scroll_To_Line()

        End If

    End Sub

#End Region

    Private Sub txtOutput_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtOutput.MouseDown

        ' Clicks in the output move focus to Focus_Target, so the output box does not keep
        ' keyboard focus.
        Focus_Target.Focus()

    End Sub

    Private Sub txtOutput_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtOutput.MouseUp

        Focus_Target.Focus()

    End Sub

    Private Sub Operations_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles Operations.Popup

        ' Only a width exactly equal to Full_Size_Width offers Collapse. Any other width,
        ' including one set by an outside resize, offers Expand.
        If Me.Width = Full_Size_Width Then
            btnCollapse.Visible = True
            btnExpand.Visible = False
        Else
            btnCollapse.Visible = False
            btnExpand.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' A new panel height changes Viewable_Lines, so the layout and the text are rebuilt.
    ''' </summary>
    Private Sub pnlSlider_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles pnlSlider.SizeChanged

        Align_Components()
        Reload()

    End Sub

#End Region

#Region " Public Properties "

    '// Returns Maximum Lines Viewable
    Public ReadOnly Property Viewable_Lines() As Short
        Get
            ' Panel height over 16, rounded to Short on return. A 400-pixel panel gives 25 lines,
            ' and a 410-pixel panel gives 25.625, which rounds to 26.
            Return pnlSlider.Height / Line_Height
        End Get
    End Property

    '// Returns Scroll Distance
    Public ReadOnly Property Scroll_Value As Short
        Get

            If Me.Max > 0 Then

                '// Get Percent Scrolled
                ' Thumb position over the free track length. With 100 lines, 25 viewable and the
                ' thumb halfway, 0.5 * 75 = 37.5 rounds to 38 as the first visible line.
                Dim percent As Double = slider.Top / (pnlSlider.Height - slider.Height)

                '// If Scrolled To Top
                If percent <= 0 Then
                    Return 0

                    '// If Scrolled To Bottom
                ElseIf percent >= 1 Then
                    Return Max - Viewable_Lines

                    '// If Scrolled In The Middle
                Else

                    '// If Max <= Viewable Lines
                    If Max - Viewable_Lines <= 0 Then
                        Return 0
                    Else
                        ' The Double product is rounded when it is converted to the Short return
                        ' value.
                        Return percent * (Max - Viewable_Lines)
                    End If

                End If

            End If
            Return 0
        End Get
    End Property

    '// Enables Color Separation
    Public Property Intelisense() As Boolean
        Get
            Return Intelisense_Enabled
        End Get
        Set(ByVal Value As Boolean)
            Intelisense_Enabled = Value
            ' Setting the property redraws at once, just as the popup button does.
            Reload()
        End Set
    End Property

    '// Returns Stored Chars
    Public ReadOnly Property Stored_Chars() As Object
        Get
            ' An estimate of stored characters, not a count: each line counts as 5 + 65 + 17 + 2 *
            ' 4 = 95 characters whatever its real length, so 10 lines give 950.
            Return Max * (intContent_Length + intTime_Stamp_Length + intMargin_Length + Len(FIELD_PARSE_KEY) * 2)
        End Get
    End Property

    '// Changes Background
    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            ' Background colour is passed through to the output box, and ForeColor below is used
            ' for the thumb colour instead of text.
            Return txtOutput.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            txtOutput.BackColor = Value
        End Set
    End Property

    '// Changes Slider Color
    Public Overrides Property ForeColor() As System.Drawing.Color
        Get
            Return slider.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            slider.BackColor = Value
        End Set
    End Property

    '// Reads, Write Control Text
    Public Overrides Property Text() As String
        Get

            ' Rebuilds plain text from the stored lines. A formatted line is rejoined as margin,
            ' key, contents, key, timestamp, and a raw line is returned as stored. Each line ends
            ' with a newline.
            If Me.Max > 0 Then

                Dim strText As String

                '// Display Lines
                For i As Short = 0 To Me.Max - 1

                    If Lines(i).Dont_Format Then
                        strText &= Lines(i).Contents & ControlChars.NewLine
                    Else
                        strText &= Lines(i).Margin & FIELD_PARSE_KEY & Lines(i).Contents & _
                                   FIELD_PARSE_KEY & Lines(i).Timestamp & ControlChars.NewLine
                    End If

                Next

                '// Return Text
                Return strText

            Else

                '// No Text
                Return ""

            End If

        End Get
        Set(ByVal Value As String)
            ' Setting Text appends one single line and keeps the lines already stored. A value
            ' without " // " stores nothing, because Create_Line drops it.
            Append(Value)
        End Set
    End Property

#End Region

#Region " Methods "


    ''' <summary>
    ''' The used entries are blanked before Reload runs, so Reload's check for empty contents skips
    ''' all of them even though Max still holds the old count. Max returns to 0 only at the end.
    ''' </summary>
    Public Overrides Sub ResetText()

        For i As Short = 0 To Me.Max - 1
            Me.Lines(i).Contents = ""
            Me.Lines(i).Margin = ""
            Me.Lines(i).Timestamp = ""
            Me.Lines(i).Color_Code = RTFColors.Standard
            Me.Lines(i).Dont_Format = False
        Next

        Reload()
        Align_Components()
        Me.Max = 0
    End Sub

    Private Sub Reload()

        ' The whole RTF document is rebuilt from scratch on every call, so the cost grows with the
        ' number of stored lines.
        Dim RTFText As String = RTFHeader & RTFColor_Presets(1)

        '// Draw Lines
        If Me.Max > 0 Then

            '// Display Lines
            For i As Short = 0 To Me.Max - 1

                '// Draw Visible Lines Only
                If Lines(i).Contents <> "" Then
                    ' The margin is written before any colour switch, so it takes whichever colour
                    ' the previous line left active. In this mode every line ends on Peripheral,
                    ' and so does the header.
                    If Intelisense_Enabled Then
                        If Lines(i).Dont_Format Then
                            ' For raw lines, Standard is used for the contents, and the colour is
                            ' switched back to Peripheral after \par.
                            RTFText &= RTFColor_Presets(RTFColors.Standard) & RTF_Escape(Lines(i).Contents) & "\par" & RTFColor_Presets(RTFColors.Peripheral) & ControlChars.NewLine
                        Else
                            ' Only the contents take the line's colour; the separator and
                            ' timestamp switch back to Peripheral. RTF_Escape escapes each field's
                            ' backslashes and braces so RTF reads them as text.
                            RTFText &= RTF_Escape(Lines(i).Margin) & FIELD_PARSE_KEY & RTFColor_Presets(Lines(i).Color_Code) & RTF_Escape(Lines(i).Contents) & RTFColor_Presets(RTFColors.Peripheral) & FIELD_PARSE_KEY & RTF_Escape(Lines(i).Timestamp) & "\par" & ControlChars.NewLine
                        End If
                    Else
                        ' With colour parsing off, every switch is Standard, so all lines share
                        ' one colour. The exception is the first line's margin, which still
                        ' follows the header's Peripheral switch.
                        If Lines(i).Dont_Format Then
                            RTFText &= RTFColor_Presets(RTFColors.Standard) & RTF_Escape(Lines(i).Contents) & "\par" & RTFColor_Presets(RTFColors.Standard) & ControlChars.NewLine
                        Else
                            RTFText &= RTF_Escape(Lines(i).Margin) & FIELD_PARSE_KEY & RTFColor_Presets(RTFColors.Standard) & RTF_Escape(Lines(i).Contents) & RTFColor_Presets(RTFColors.Standard) & FIELD_PARSE_KEY & RTF_Escape(Lines(i).Timestamp) & "\par" & ControlChars.NewLine
                        End If
                    End If
                End If

            Next

            '// End File
            RTFText &= "}"

        End If

        '// Display Lines
        txtOutput.Rtf = RTFText

    End Sub

    ''' <summary>
    ''' With more lines than fit, the thumb goes to the bottom so that Scroll_Value returns Max -
    ''' Viewable_Lines. Otherwise it returns to pnlSlider.Top, as in Load. In both cases the order
    ''' is: height, then offset, then text.
    ''' </summary>
    Public Sub Scroll_To_End()

        If Viewable_Lines < Max Then
            slider.Top = pnlSlider.Height - slider.Height
            Prepare_To_Scroll()
            Scroll_To_Line()
            Reload()
        Else
            slider.Top = pnlSlider.Top
            Prepare_To_Scroll()
            Scroll_To_Line()
            Reload()
        End If

    End Sub

    Private Sub Prepare_To_Scroll()

        ' A tall box lets the control clip it to a window. For example, 100 lines give 1600
        ' pixels, and the height is never smaller than the control itself.
        txtOutput.Height = Line_Height * Max

        '// To Prevent DBZ
        If txtOutput.Height < Me.Height Then
            txtOutput.Height = Me.Height
        End If

    End Sub

    Private Sub Scroll_To_Line()

        ' Shifts the box up by the first visible line times 16. A Scroll_Value of 38 puts Top at
        ' -608.
        txtOutput.Top = -(Scroll_Value * Line_Height)

    End Sub

    '// Append Text To Control
    Public Sub Append(ByVal strText As String, Optional ByVal blnSingle_Line As Boolean = True)

        ' Single-line text goes through Create_Line, which keeps it only if it contains " // ".
        ' Scroll_To_End runs either way for any non-empty text.
        If blnSingle_Line Then

            '// Check String
            If strText <> "" Then

                Create_Line(strText)
                Scroll_To_End()

            End If

        Else

            ' The Tools converter runs first. The text is then split on the two characters
            ' backslash and n, since a VB string literal does not treat "\n" as a line feed.
            Dim ML_Converter As New Tools.Tools.String_Manip.Multiline_Converter
            Dim emb_Value As New Tools.Tools.Embedded_Value

            '// Convert Embedded Line Feeds
            strText = ML_Converter.Converter(strText, True, False)

            '// If Has Embedded Line Feeds
            If emb_Value.HAS_Embedded_Value(strText, "\n", False) Then

                '// Array Data
                Dim Lines(1000) As String
                ' This local array hides the Lines field within this branch, so the stored lines
                ' are reached through Me.Lines.
                Dim x As Short

                '// Create Multiline
                If Tools.Tools.Parse_to_Array(strText, Lines, "\n") Then

                    For x = 0 To Lines.GetLength(0) - 1

                        '// Check Data And Range
                        If Lines(x) <> "" And Raw_Line_Fits(Lines(x)) Then

                            '// Write MultiLine String
                            If Len(Lines(x)) <= intTotal_length Then

                                '// Simple Lines
                                Me.Lines(Max).Dont_Format = True
                                Me.Lines(Max).Contents = Lines(x)
                                Max += 1

                            Else

                                ' A 200-character piece is stored as 93, 93 and then 14
                                ' characters, which adds 3 to Max. A piece of exactly 186
                                ' characters leaves 93 after the first cut, the loop ends, and the
                                ' remainder is stored as the second line.
                                Do

                                    '// Long Lines
                                    Me.Lines(Max).Dont_Format = True
                                    Me.Lines(Max).Contents = Mid(Lines(x), 1, intTotal_length)
                                    Max += 1

                                    '// Assign Rest
                                    Lines(x) = Mid(Lines(x), intTotal_length + 1, 25000)

                                Loop While Len(Lines(x)) > intTotal_length

                                '// Assign Rest
                                Me.Lines(Max).Dont_Format = True
                                Me.Lines(Max).Contents = Lines(x)
                                Max += 1

                            End If

                        End If

                    Next

                    '// Adjust Slider
                    Adjust_Slider_Size()
                    ' The thumb is resized and the view jumps to the end only once, after every
                    ' piece has been stored, and only if Parse_to_Array returned True.
                    Scroll_To_End()

                End If


            Else

                '// Check Data And Range
                If strText <> "" And Raw_Line_Fits(strText) Then

                    '// Write MultiLine String
                    If Len(strText) <= intTotal_length Then

                        '// Simple Lines
                        Me.Lines(Max).Dont_Format = True
                        Me.Lines(Max).Contents = strText
                        Max += 1

                    Else

                        Do

                            '// Long Lines
                            Me.Lines(Max).Dont_Format = True
                            Me.Lines(Max).Contents = Mid(strText, 1, intTotal_length)
                            Max += 1

                            '// Assign Rest
                            strText = Mid(strText, intTotal_length + 1, 25000)

                        Loop While Len(strText) > intTotal_length

                        '// Assign Rest
                        Me.Lines(Max).Dont_Format = True
                        Me.Lines(Max).Contents = strText
                        Max += 1

                    End If

                    '// Adjust Slider
                    Adjust_Slider_Size()
                    Scroll_To_End()

                End If

            End If

        End If

    End Sub

#End Region

#Region " Private Functions "

    ''' <summary>
    ''' Text as RTF shows it as written: backslashes and braces are escaped.
    ''' </summary>
    Private Shared Function RTF_Escape(ByVal strText As String) As String
        ' Backslashes are escaped first. Otherwise the backslashes added before braces would be
        ' doubled too. For example, "{a}" becomes "\{a\}".
        Return strText.Replace("\", "\\").Replace("{", "\{").Replace("}", "\}")
    End Function

    ''' <summary>
    ''' As in Create_Line, raw text is stored only when all the pieces Append wraps it into fit
    ''' below 5000; Append's cut keeps at most 25000 characters after the first piece.
    ''' </summary>
    Private Function Raw_Line_Fits(ByVal strText As String) As Boolean
        ' Pieces needed = (length - 1) \ 93 + 1, and the last index written, Max + pieces - 1,
        ' must stay below 5000. With Max at 4998 and 200 characters, 4998 + 2 = 5000 fails,
        ' because the pieces would need indexes 4998 to 5000.
        Return Max + (Math.Min(Len(strText), intTotal_length + 25000) - 1) \ intTotal_length < Lines.GetLength(0) - 1
    End Function

    ''' <summary>
    ''' Stores one formatted line only when there is room below index 5000, the text is non-empty
    ''' and it contains " // ". Any other text is dropped without notice.
    ''' </summary>
    Private Sub Create_Line(ByVal strLine As String)

        '// Required Classes
        Dim emb_Value As New Tools.Tools.Embedded_Value
        Dim ML_Converter As New Tools.Tools.String_Manip.Multiline_Converter
        Dim str_Inf As New Tools.Tools.String_Manip.Inflate

        '// Verify Range
        If Max < Lines.GetLength(0) - 1 Then

            '// Check Data
            If strLine <> "" Then

                '// Check Assignment
                If emb_Value.HAS_Embedded_Value(strLine, FIELD_PARSE_KEY, False) Then

                    '// Assign Values
                    Lines(Max).Margin = Mid(strLine, 1, intMargin_Length)
                    Lines(Max).Contents = Mid(strLine, intMargin_Length + Len(FIELD_PARSE_KEY) + 1, intContent_Length)
                    ' With these constants Margin is Mid(1, 5), Contents is Mid(10, 65) and
                    ' Timestamp is Mid(79, 17). Fields are cut by position, so the line must be
                    ' column aligned; the key check only tests that " // " is present somewhere.
                    Lines(Max).Timestamp = Mid(strLine, intMargin_Length + (Len(FIELD_PARSE_KEY) * 2) + intContent_Length + 1, intTime_Stamp_Length)
                    Lines(Max).Dont_Format = False

                    '// Parse For Color Code
                    If emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "CMD", False) Then
                        Lines(Max).Color_Code = RTFColors.Command
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "TOPIC", False) Then
                        Lines(Max).Color_Code = RTFColors.Command
                        ' For TOPIC and DGRAY, the margin is replaced by the result of Inflate on
                        ' an empty string, so the keyword itself is no longer stored.
                        Lines(Max).Margin = str_Inf.Inflate("", intMargin_Length, False, " "c)
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "DGRAY", False) Then
                        Lines(Max).Color_Code = RTFColors.Peripheral
                        Lines(Max).Margin = str_Inf.Inflate("", intMargin_Length, False, " "c)
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "ABORT", False) Then
                        Lines(Max).Color_Code = RTFColors.Alert_Abort
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "ALERT", False) Then
                        Lines(Max).Color_Code = RTFColors.Alert_Abort
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "LINK", False) Then
                        Lines(Max).Color_Code = RTFColors.Alert_Abort
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "ERROR", False) Then
                        Lines(Max).Color_Code = RTFColors.Malfunction
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "OPEN", False) Then
                        Lines(Max).Color_Code = RTFColors.Return_Query
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "WHOIS", False) Then
                        Lines(Max).Color_Code = RTFColors.Return_Query
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "START", False) Then
                        Lines(Max).Color_Code = RTFColors.Launch_External
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "RUN", False) Then
                        Lines(Max).Color_Code = RTFColors.Launch_External
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "LAUNCH", False) Then
                        Lines(Max).Color_Code = RTFColors.Launch_External
                    ElseIf emb_Value.HAS_Embedded_Value(Lines(Max).Margin, "EXIT", False) Then
                        Lines(Max).Color_Code = RTFColors.Launch_External
                    Else
                        Lines(Max).Color_Code = RTFColors.Standard
                    End If

                    '// Update
                    Max += 1

                    '// Adjust Slider
                    Adjust_Slider_Size()

                End If

            End If

        End If
    End Sub

    ''' <summary>
    ''' The thumb height is the panel height divided by the line count, with a minimum of 20. A
    ''' 400-pixel panel gives 40 pixels for 10 lines. For 100 lines it gives 4, which is raised to
    ''' 20.
    ''' </summary>
    Private Sub Adjust_Slider_Size()

        '// Verify Divisor
        If Max <= 0 Then

            '// Set Slider Length
            slider.Height = pnlSlider.Height

        Else

            '// Set Slider Length
            slider.Height = pnlSlider.Height / Max

        End If

        '// Set Minimum Slider Length
        If slider.Height < 20 Then slider.Height = 20

        '// Update Control Locations
        Align_Components()

    End Sub

    Private Sub Align_Components()

        '// Check
        If slider.Height = pnlSlider.Height Then
            ' A thumb filling the whole panel hides it. The panel shows again only when there are
            ' more lines than fit; otherwise its visibility is left as it was.
            pnlSlider.Visible = False
        ElseIf Max > Viewable_Lines Then
            pnlSlider.Visible = True
        End If

        ' Both branches reset txtOutput to the panel height, which undoes the tall height from
        ' Prepare_To_Scroll. Scroll_To_End therefore calls Prepare_To_Scroll after the slider has
        ' been adjusted.
        If pnlSlider.Visible Then

            '// Align components for display
            txtOutput.Top = 0
            txtOutput.Left = 0
            txtOutput.Width = pnlSlider.Left
            txtOutput.Height = pnlSlider.Height

        Else

            '// Align components for display
            txtOutput.Top = 0
            txtOutput.Left = 0
            ' Without the scroll panel, the output takes the full control width.
            txtOutput.Width = Me.Width
            txtOutput.Height = pnlSlider.Height


        End If

    End Sub

#End Region

End Class
