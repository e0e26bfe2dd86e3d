Imports Tools

Partial Public Class explorer
    Inherits System.Windows.Forms.Form
    Public Skins As New IXTADORSkin()

    Public Sub New()
        InitializeComponent()
        ' The Load handler is attached after InitializeComponent, so the controls already exist
        ' when it runs.
        AddHandler Load, AddressOf explorer_Load
    End Sub

End Class
