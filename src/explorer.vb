' Sets up a form whose Load handler, attached in the constructor, sets a backdrop image from the
' shared skin object and has it style the form and its list, address bar, label and buttons.
Imports Tools

Partial Public Class explorer
    Inherits System.Windows.Forms.Form
    Public Skins As New IXTADORSkin()

    Public Sub New()
        InitializeComponent()
        ' Load fires before the form is first shown, so the skin is applied before anything
        ' appears.
        AddHandler Load, AddressOf explorer_Load
    End Sub

    ''' <summary>
    ''' Paints the window in the skin's colours on its faded backdrop.
    ''' </summary>
    Private Sub explorer_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BackgroundImage = Skins(1)
        Skins.Apply(Me)
        Skins.Apply(File_List)
        ' Only the last four controls are given an explicit skin style.
        Skins.Apply(AddressBar, IXTADORSkin.IXTADOR.Textbox_Standard)
        Skins.Apply(Label1, IXTADORSkin.IXTADOR.Label_Standard)
        Skins.Apply(btnEnter, IXTADORSkin.IXTADOR.Button_Standard)
        Skins.Apply(btnDIRUP, IXTADORSkin.IXTADOR.Button_Standard)
    End Sub

End Class
