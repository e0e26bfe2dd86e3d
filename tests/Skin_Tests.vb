Imports System.IO

Public Class Skin_Tests
    Inherits Test_Skin

    <Fact>
    Public Sub Write_Skin_and_Load_Skin_round_trip_all_64_values()
        ' Every file name is renamed, so a value left unread keeps its default and shows.
        File.WriteAllText(Folder & "renamed.shx", File.ReadAllText(Skin_Path).Replace(".jpg", ".png"))
        Dim Copy As New IXTADORSkin
        Assert.True(Copy.Load_Skin(Folder & "renamed.shx"))
        Assert.True(Copy.Write_Skin(Folder & "copy.shx"))
        ' Equal text proves Write_Skin writes every value in the order Load_Skin reads them, each
        ' name carrying the .png suffix rather than a default.
        Assert.Equal(File.ReadAllText(Folder & "renamed.shx"), File.ReadAllText(Folder & "copy.shx"))
        Assert.Equal("desktop_shutdown1.png", Copy.Icon_Shutdown(1))
        Same_Color(Skin.Child_Buttons.Fore, Copy.Child_Buttons.Fore)
    End Sub

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub Load_Skin_of_an_empty_or_missing_file_fails_and_changes_nothing(ByVal File_Exists As Boolean)
        ' Run once with an empty file and once with no file at that path; either way the load
        ' fails and the earlier skin, colours and images alike, stays whole.
        Directory.CreateDirectory(Folder & "other")
        If File_Exists Then File.WriteAllText(Folder & "other/bad.shx", "")
        Dim Target As New IXTADORSkin
        Assert.True(Target.Load_Skin(Skin_Path))
        Assert.False(Target.Load_Skin(Folder & "other/bad.shx"))
        Same_Color(Skin.Labels.Back, Target.Labels.Back)
        Assert.Equal("desktop0.jpg", Image_Name(Target(0)))
    End Sub

    <Theory>
    <InlineData("COLOR:=19,x,21")>
    <InlineData("19,20,21")>
    <InlineData("COLOR:=19,20,300")>
    Public Sub A_malformed_colour_loads_as_White(ByVal Entry As String)
        ' Only the Labels.Back entry carries these numbers; the cases give a non-numeric part, no
        ' prefix, and a part above 255, and Labels.Fore checks that the damage stays in that one
        ' entry.
        File.WriteAllText(Folder & "bad.shx", File.ReadAllText(Skin_Path).Replace("COLOR:=19,20,21", Entry))
        Dim Target As New IXTADORSkin
        Assert.True(Target.Load_Skin(Folder & "bad.shx"))
        Same_Color(Color.White, Target.Labels.Back)
        Same_Color(Skin.Labels.Fore, Target.Labels.Fore)
    End Sub

End Class
