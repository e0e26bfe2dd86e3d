Imports System.Drawing.Image
Imports System.Drawing.Drawing2D
Public Class Finance
    ''' <summary>
    ''' Each Finance form creates its own public skin object, so other code can reach the same
    ''' instance the form styles itself with.
    ''' </summary>
    Public Skins As IXTADORSkin = New IXTADORSkin()

    Public Sub New()
        InitializeComponent()
        ' The handler is attached here rather than by a Handles clause, after InitializeComponent,
        ' so every control it styles already exists when Load fires.
        AddHandler Load, AddressOf Finance_Load
    End Sub

    ''' <summary>
    ''' Paints the window in the skin's colours on its faded backdrop. Each control takes the
    ''' setting that matches the colour the designer gave it.
    ''' </summary>
    Private Sub Finance_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Skins(1) reads the skin's default indexed property, and its result becomes the form's
        ' background image.
        Me.BackgroundImage = Skins(1)
        Skins.Apply(Me)
        Skins.Apply(Command_Panel)
        Skins.Apply(lstFinance)
        Skins.Apply(Operation_Amount, IXTADORSkin.IXTADOR.Textbox_Standard)
        ' Each inline array groups controls that share one style, so restyling a control means
        ' moving it to another array.
        For Each Obj As Button In New Button() {Cancel, Loan, Transaction}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Button_Standard)
        Next
        For Each Obj As Button In New Button() {Loan_Pay, Loan_Get, Deduct, Deposit}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Button_Highlighted)
        Next
        For Each Obj As Label In New Label() {Border1, User_Total_Balance, lstlbl1, lstlbl2, lstlbl3, lstlbl4, lstlbl5}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Label_Highlighted)
        Next
        For Each Obj As Label In New Label() {User_Loan, User_Cash, User_Balance, dbAccount_Owner}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Label_Standard)
        Next
        For Each Obj As Label In New Label() {lblTotal_Balance, lblSubTotal_Loan, lblSubTotal_Cash, lblSubTotal_Balance}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Label_Transparent)
        Next
    End Sub
End Class
