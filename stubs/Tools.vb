' Stand-in for the outside library Tools, which cannot be had: only the members that the skin
' designer calls, written from its callers.
Imports System.Drawing
Imports System.IO
Imports Microsoft.Win32

Namespace Tools

    Public Class Tools

        Private Const REG_PATH As String = "Software\Tools"

        ''' <summary>
        ''' The value kept under name in the user's registry, or "" when it was never written.
        ''' </summary>
        Public Shared Function Return_Reg_Key(ByVal Name As String) As String
            Using Key As RegistryKey = Registry.CurrentUser.OpenSubKey(REG_PATH)
                If Key Is Nothing Then Return ""
                Return CStr(Key.GetValue(Name, ""))
            End Using
        End Function

        Public Shared Sub Create_Reg_Key(ByVal Name As String, ByVal Value As String)
            Using Key As RegistryKey = Registry.CurrentUser.CreateSubKey(REG_PATH)
                Key.SetValue(Name, Value)
            End Using
        End Sub

        ''' <summary>
        ''' Splits Source at Delimiter into Items from index 0. False when there are more parts than
        ''' Items holds; those that fit are filled all the same.
        ''' </summary>
        Public Shared Function Parse_to_Array(ByVal Source As String, ByVal Items() As String, ByVal Delimiter As String) As Boolean
            Dim Parts() As String = Source.Split(New String() {Delimiter}, StringSplitOptions.None)
            Array.Copy(Parts, Items, Math.Min(Parts.Length, Items.Length))
            Return Parts.Length <= Items.Length
        End Function

        Public Class Load_Image
            ''' <summary>
            ''' The picture in that file, or Nothing where there is none. The bytes are read through
            ''' managed file I/O, so the file is not kept locked.
            ''' </summary>
            Public Function Load(ByVal Path As String) As Image
                Try
                    Return Image.FromStream(New MemoryStream(File.ReadAllBytes(Path)))
                Catch
                    Return Nothing
                End Try
            End Function
        End Class

        Public Class Embedded_Value
            Public Function HAS_Embedded_Value(ByVal Source As String, ByVal Value As String, ByVal Ignore_Case As Boolean) As Boolean
                Return InStr(1, Source, Value, If(Ignore_Case, CompareMethod.Text, CompareMethod.Binary)) > 0
            End Function
        End Class

        Public Class String_Manip

            Public Class Multiline_Converter
                ''' <summary>
                ''' With To_Marker, each line break (CR LF, CR or LF) becomes the two characters "\n";
                ''' with From_Marker, each "\n" becomes CR LF.
                ''' </summary>
                Public Function Converter(ByVal Text As String, ByVal To_Marker As Boolean, ByVal From_Marker As Boolean) As String
                    If To_Marker Then Text = Text.Replace(vbCrLf, "\n").Replace(vbCr, "\n").Replace(vbLf, "\n")
                    If From_Marker Then Text = Text.Replace("\n", vbCrLf)
                    Return Text
                End Function
            End Class

            Public Class Inflate
                ''' <summary>
                ''' Pads Text with Fill up to Length characters, on the left when Pad_Left is set.
                ''' </summary>
                Public Function Inflate(ByVal Text As String, ByVal Length As Integer, ByVal Pad_Left As Boolean, ByVal Fill As Char) As String
                    If Pad_Left Then Return Text.PadLeft(Length, Fill)
                    Return Text.PadRight(Length, Fill)
                End Function
            End Class

        End Class

    End Class

End Namespace
