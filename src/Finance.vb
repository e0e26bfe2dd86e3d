Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Public Class Finance
    Public Skins As IXTADORSkin = New IXTADORSkin()

    Public Sub New()
        InitializeComponent()
        ' Wired by hand, so adding Handles Load too would run Finance_Load twice.
        AddHandler Load, AddressOf Finance_Load
    End Sub
End Class
