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

    ''' <summary>
    ''' Paints the window in the skin's colours on its faded backdrop.
    ''' </summary>
    Private Sub notes_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.BackgroundImage = Skins(1)
        Skins.Apply(Me)
        Skins.Apply(Note_Container)
        Skins.Apply(lstNotes)
        Skins.Apply(txtNote, IXTADORSkin.IXTADOR.Textbox_Locked)
        Skins.Apply(txtSubject, IXTADORSkin.IXTADOR.Textbox_Locked)
        For Each Obj As Label In New Label() {lblTitle, lblField_Title, lblSubject, lblAlarm_Time, lblChars_Remaining, txtAlarm_Time}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Label_Transparent)
        Next
        For Each Obj As Button In New Button() {btnHour_Add, btnHour_Sub, btnMinute_Add, btnMinute_Sub, btnDay_Add, btnDay_Sub, btnSave, btnDelete, btnNew, btnCancel, btnEdit}
            Skins.Apply(Obj, IXTADORSkin.IXTADOR.Button_Standard)
        Next
    End Sub

End Class
