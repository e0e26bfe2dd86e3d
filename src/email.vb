Partial Public Class email
    Inherits System.Windows.Forms.Form
    Public Skins As New IXTADORSkin

    Public Sub New()
        InitializeComponent()
        AddHandler Load, AddressOf email_Load
    End Sub

    ''' <summary>
    ''' Paints the window in the skin's colours on its faded backdrop.
    ''' </summary>
    Private Sub email_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BackgroundImage = Skins(1)
        Skins.Apply(Me)
        Skins.Apply(lstMail)
        Skins.Apply(lblTitle, IXTADORSkin.IXTADOR.Label_Highlighted)
        Skins.Apply(txtMessage, IXTADORSkin.IXTADOR.Textbox_Locked)
        Skins.Apply(btnReply, IXTADORSkin.IXTADOR.Button_Standard)
    End Sub

End Class
