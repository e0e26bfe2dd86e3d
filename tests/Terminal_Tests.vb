''' <summary>
''' Drives Terminal_IO_Textbox directly on a plain form that each test creates, shows and disposes.
''' Lines come from terminal.Console_Line, so their margin, separator and timestamp sit in the
''' columns the control cuts. Colours are read from the control's inner RichTextBox, and stored text
''' from Console.Text.
''' </summary>
Public Class Terminal_Tests
    Implements IDisposable

    Private ReadOnly Host As New Form
    Private ReadOnly Console As New Terminal_IO_Textbox

    Public Sub New()
        Host.Controls.Add(Console)
        Host.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Host.Dispose()
    End Sub

    <Theory>
    <InlineData("CMD", 0, 153, 255)>
    <InlineData("ERROR", 255, 102, 0)>
    <InlineData("OPEN", 255, 153, 0)>
    <InlineData("START", 255, 255, 0)>
    <InlineData("ALERT", 0, 255, 0)>
    <InlineData("", 245, 245, 245)>
    Public Sub A_margin_keyword_picks_the_colour_of_the_contents(ByVal Margin As String, ByVal Red As Integer, ByVal Green As Integer, ByVal Blue As Integer)
        Console.Append(terminal.Console_Line(Margin, "contents"))
        Dim Output As RichTextBox = Console.Controls.OfType(Of RichTextBox).Single()
        ' Find gives the index of the first match; selecting its first character reads the colour
        ' the margin keyword gave the contents column.
        Output.Select(Output.Find("contents"), 1)
        Assert.Equal(Color.FromArgb(Red, Green, Blue).ToArgb(), Output.SelectionColor.ToArgb())
    End Sub

    <Theory>
    <InlineData("TOPIC")>
    <InlineData("DGRAY")>
    Public Sub TOPIC_and_DGRAY_lines_get_a_blank_margin(ByVal Margin As String)
        Console.Append(terminal.Console_Line(Margin, "contents"))
        Assert.StartsWith(Space(5) & " // contents", Console.Text)
    End Sub

    <Fact>
    Public Sub A_line_is_cut_at_its_columns_and_shows_braces_and_backslashes_as_written()
        Dim Line As String = terminal.Console_Line("C:\", "{x} in C:\dir")
        Console.Append(Line)
        Assert.Equal(Line & ControlChars.NewLine, Console.Text)
        ' Braces and backslashes are RTF control characters, so the shown line must keep them
        ' literal while Console.Text keeps the whole line as it was passed.
        Assert.StartsWith("C:\   // {x} in C:\dir ", Console.Controls.OfType(Of RichTextBox).Single().Lines(0))
    End Sub

    <Fact>
    Public Sub A_line_without_the_separator_is_not_stored()
        Console.Append("CMD   no separator here")
        Assert.Equal("", Console.Text)
    End Sub

    <Fact>
    Public Sub Raw_text_wraps_at_93_characters_and_ResetText_empties_the_console()
        Console.Append(New String("x"c, 200), False)
        Dim Lines() As String = Console.Text.Split({ControlChars.NewLine}, StringSplitOptions.RemoveEmptyEntries)
        ' Raw text is not parsed into columns but wrapped: 200 characters give 93 + 93 + 14.
        Assert.Equal({93, 93, 14}, Lines.Select(Function(Line) Line.Length))
        Console.ResetText()
        Assert.Equal("", Console.Text)
    End Sub

    <Fact>
    Public Sub Raw_lines_past_5000_are_dropped()
        For Append_Count As Integer = 1 To 5
            ' Five appends of 1001 LF-separated lines make 5005; only 5000 are kept.
            Console.Append(String.Join(vbLf, Enumerable.Repeat("x", 1001)), False)
        Next
        Assert.Equal(5000, Console.Text.Split({ControlChars.NewLine}, StringSplitOptions.RemoveEmptyEntries).Length)
    End Sub

    <Fact>
    Public Sub Scrolled_to_the_end_after_more_lines_than_fit()
        For Line As Integer = 1 To 40
            Console.Append(terminal.Console_Line("CMD", "line " & Line))
        Next
        Assert.True(Console.Viewable_Lines < 40)
        ' The view ends at the last line, so the scroll value counts the lines above it: if 25
        ' lines fit, it is 15.
        Assert.Equal(40 - Console.Viewable_Lines, CInt(Console.Scroll_Value))
    End Sub

End Class
