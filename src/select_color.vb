''' <summary>
''' One colour picker of the Color Theme tab: it shows the colour it holds, and a click lets the
''' user pick another.
''' </summary>
Public Class select_color
    Inherits System.Windows.Forms.UserControl

    Private Current_Color As Color = Color.White

    Public Sub Set_Color(ByVal New_Color As Color)
        Current_Color = New_Color
        Invalidate()
    End Sub

    Public Function Get_Color() As Color
        Return Current_Color
    End Function

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        MyBase.OnPaint(e)
        ' The caption label above the picker covers its top edge, so the swatch starts below it.
        Using Swatch As New SolidBrush(Current_Color), Border As New Pen(ForeColor)
            e.Graphics.FillRectangle(Swatch, 8, 10, Width - 16, Height - 14)
            e.Graphics.DrawRectangle(Border, 8, 10, Width - 17, Height - 15)
        End Using
    End Sub

    Private Sub select_color_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        Using Picker As New ColorDialog
            Picker.Color = Current_Color
            If Picker.ShowDialog() = DialogResult.OK Then Set_Color(Picker.Color)
        End Using
    End Sub

End Class
