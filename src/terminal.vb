Partial Public Class terminal
    Inherits System.Windows.Forms.Form
    Public Skins As New IXTADORSkin

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf terminal_Load
    End Sub

    ''' <summary>
    ''' Paints the window in the skin's colours on its faded backdrop, the console's slider in the
    ''' skin's slider colour, and shows a console session longer than the console can show, so it
    ''' opens scrolled to its end with its slider in view.
    ''' </summary>
    Private Sub terminal_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BackgroundImage = Skins(1)
        Skins.Apply(Me)
        Console.ForeColor = Skins.Sliders.Front

        Console.Append(Console_Line("CMD", "connect host7"))
        Console.Append(Console_Line("TOPIC", "Remote host"))
        Console.Append(Console_Line("OPEN", "port 22 answers"))
        Console.Append(Console_Line("ERROR", "access denied"))
        Console.Append(Console_Line("START", "scan.exe"))
        Console.Append(Console_Line("ALERT", "trace at 40%"))
        Console.Append(Console_Line("DGRAY", "idle"))
        For Line As Integer = 1 To 30
            Console.Append(Console_Line("", "session line " & Line))
        Next
        Console.Append(Console_Line("", "session kept open"))
        Console.Append("Raw output is not formatted: a text longer than one console line is wrapped into as many lines as it takes.", False)
    End Sub

    ''' <summary>
    ''' A line laid out in the columns that Terminal_IO_Textbox cuts: margin 1-5, contents 10-74 and
    ''' timestamp from 79.
    ''' </summary>
    Friend Shared Function Console_Line(ByVal Margin As String, ByVal Contents As String) As String
        Return Margin.PadRight(Terminal_IO_Textbox.intMargin_Length) & Terminal_IO_Textbox.FIELD_PARSE_KEY & _
               Contents.PadRight(Terminal_IO_Textbox.intContent_Length) & Terminal_IO_Textbox.FIELD_PARSE_KEY & Now.ToString("HH:mm:ss")
    End Function

End Class
