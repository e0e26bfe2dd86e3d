Imports System.IO
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' A skin folder of its own for each test: every image the skin names, each a solid colour of its
''' own, and a skin whose 20 picker colours differ from the defaults. The user's saved skin is
''' put back afterwards.
''' </summary>
Public MustInherit Class Test_Skin
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "sd_test_" & Guid.NewGuid().ToString("N")) & "/"
    Protected ReadOnly Skin_Path As String = Folder & "skin_data.shx"
    Protected ReadOnly Skin As New IXTADORSkin
    Private ReadOnly Saved_MRU As String = Tools.Tools.Return_Reg_Key("SD MRU Skin")
    Private ReadOnly Image_Colors As New Dictionary(Of String, Integer)

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        Dim Names As New List(Of String) From {Skin.Backdrop_Desktop(0), Skin.Backdrop_Desktop(1), Skin.Loading_Bar(0), Skin.Loading_Bar(1)}
        For Each List() As String In {Skin.Frameborders, Skin.btnClose, Skin.btnMinimize, Skin.btnSidebar, Skin.Icon_Explorer, Skin.Icon_Terminal, Skin.Icon_Email, Skin.Icon_Jukebox, Skin.Icon_Notes, Skin.Icon_Finance, Skin.Icon_PCQ, Skin.Icon_Logoff, Skin.Icon_Shutdown}
            Names.AddRange(List.Where(Function(Name) Name IsNot Nothing))
        Next
        For Each Name As String In Names
            Dim Shade As Color = Color.FromArgb(Image_Colors.Count * 5, 255 - Image_Colors.Count * 5, 128)
            Using Picture As New Bitmap(8, 8)
                Graphics.FromImage(Picture).Clear(Shade)
                Picture.Save(Folder & Name, Imaging.ImageFormat.Png)
            End Using
            Image_Colors(Name) = Shade.ToArgb()
        Next

        With Skin
            .Text.Back = Color.FromArgb(1, 2, 3) : .Text.Fore = Color.FromArgb(4, 5, 6)
            .Text.Back_Locked = Color.FromArgb(7, 8, 9) : .Text.Fore_Locked = Color.FromArgb(10, 11, 12)
            .Text.Back_Highlighted = Color.FromArgb(13, 14, 15) : .Text.Fore_Highlighted = Color.FromArgb(16, 17, 18)
            .Labels.Back = Color.FromArgb(19, 20, 21) : .Labels.Fore = Color.FromArgb(22, 23, 24)
            .Labels.Back_Highlight = Color.FromArgb(25, 26, 27) : .Labels.Fore_Highlight = Color.FromArgb(28, 29, 30)
            .Sliders.Back = Color.FromArgb(31, 32, 33) : .Sliders.Front = Color.FromArgb(34, 35, 36)
            .List_Boxes.Back = Color.FromArgb(37, 38, 39) : .List_Boxes.Fore = Color.FromArgb(40, 41, 42)
            .Forms.Backcolor = Color.FromArgb(43, 44, 45) : .Forms.Forecolor = Color.FromArgb(46, 47, 48)
            .Parent_Buttons.Back = Color.FromArgb(49, 50, 51) : .Parent_Buttons.Fore = Color.FromArgb(52, 53, 54)
            .Child_Buttons.Back = Color.FromArgb(55, 56, 57) : .Child_Buttons.Fore = Color.FromArgb(58, 59, 60)
        End With
        Assert.True(Skin.Write_Skin(Skin_Path))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Tools.Tools.Create_Reg_Key("SD MRU Skin", Saved_MRU)
        Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' The name of the skin image that a picture shows, told by its colour.
    ''' </summary>
    Protected Function Image_Name(ByVal Picture As Image) As String
        If Picture Is Nothing Then Return Nothing
        Dim Shade As Integer = CType(Picture, Bitmap).GetPixel(0, 0).ToArgb()
        Return Image_Colors.First(Function(Pair) Pair.Value = Shade).Key
    End Function

    ''' <summary>
    ''' Runs Act and answers each window that opens over Main: a dialog by its accept button, a
    ''' preview window by closing it. Returns those windows in the order they opened.
    ''' </summary>
    Protected Shared Function With_Dialogs(ByVal Main As Form, ByVal Act As Action) As List(Of Form)
        Dim Seen As New List(Of Form)
        Dim Tick As New Timer With {.Interval = 50}
        AddHandler Tick.Tick, Sub()
                                  For Each Window As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                      If Window IsNot Main AndAlso Window.Visible Then
                                          Seen.Add(Window)
                                          If Window.AcceptButton IsNot Nothing Then Window.AcceptButton.PerformClick() Else Window.Close()
                                      End If
                                  Next
                              End Sub
        Tick.Start()
        Try
            Act()
        Finally
            Tick.Dispose()
        End Try
        Return Seen
    End Function

    ''' <summary>
    ''' The designer as the program starts it, with this test's skin saved last.
    ''' </summary>
    Protected Function Start_On_Skin() As Sdesigner
        Tools.Tools.Create_Reg_Key("SD MRU Skin", Skin_Path)
        Dim Designer As New Sdesigner
        Designer.Show()
        Return Designer
    End Function

    Protected Shared Sub Same_Color(ByVal Expected As Color, ByVal Actual As Color)
        Assert.Equal(Expected.ToArgb(), Actual.ToArgb())
    End Sub

    ''' <summary>
    ''' Raises a mouse or click event on a control as the user's action would, e.g. "OnClick".
    ''' </summary>
    Protected Shared Sub Raise(ByVal Target As Control, ByVal Handler As String, Optional ByVal Args As EventArgs = Nothing)
        Target.GetType().GetMethod(Handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Target, {If(Args, EventArgs.Empty)})
    End Sub

End Class
