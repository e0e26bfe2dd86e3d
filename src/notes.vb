Partial Public Class notes
    Inherits System.Windows.Forms.Form
    Public Skins As New IXTADORSkin

    ''' <summary>
    ''' Load is hooked here, so notes_Load runs before first display.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        AddHandler Load, AddressOf notes_Load
    End Sub

End Class
