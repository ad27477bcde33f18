' The form as the program builds it: shown, its controls found by name, its buttons pressed.
Public Class ProgramTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh form, because xUnit builds a new instance of the class for every
    ''' Fact.
    ''' </summary>
    Private ReadOnly Form As New Program

    Public Sub New()
        ' The form is shown before any test runs, so the focus check sees whichever control the
        ' form activates when it opens.
        Form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Form.Close()
    End Sub

    Private ReadOnly Property Kutu As MaskedTextBox
        Get
            ' Controls looks the control up by its Name among the form's direct children.
            Return Form.Controls("TCKimlikNoText")
        End Get
    End Property

    Private ReadOnly Property Bilgi As Label
        Get
            Return Form.Controls("BilgiLabel")
        End Get
    End Property

    Private Sub Bas(düğme As String)
        CType(Form.Controls(düğme), Button).PerformClick()
    End Sub

    ''' <summary>
    ''' Sets the text, then clicks the button, then checks both the message and the colour.
    ''' </summary>
    Private Sub Doğrula(tc As String, renk As Color, yazı As String)
        Kutu.Text = tc
        Bas("Doğrula")
        Assert.Equal(yazı, Bilgi.Text)
        Assert.Equal(renk, Bilgi.BackColor)
    End Sub

    <Fact>
    Public Sub Açılınca_kutuya_11_haneli_maske_verilir()
        Assert.Equal("TC Kimlik No Doğrulama", Form.Text)
        Assert.Equal("00000000000", Kutu.Mask)
        Assert.Same(Kutu, Form.ActiveControl)
    End Sub

    <Fact>
    Public Sub Doğrula_numarayı_denetler()
        Doğrula("12345678950", Color.Green, "Yazdığınız TC Kimlik No doğrudur.")
        Doğrula("19090909018", Color.Green, "Yazdığınız TC Kimlik No doğrudur.")
        ' Differs from the first valid number only in its last digit.
        Doğrula("12345678951", Color.Red, "Yazdığınız TC Kimlik No yanlıştır.")
        Doğrula("01234567890", Color.Red, "TC Kimlik No kısmında ilk rakam 0 olamaz!")
        ' A number too short for the mask and one with a gap inside it get the same message.
        Doğrula("12345", Color.Red, "TC Kimlik No kısmında boşluk bırakılamaz!")
        Doğrula("12345 78950", Color.Red, "TC Kimlik No kısmında boşluk bırakılamaz!")
    End Sub

    <Fact>
    Public Sub Yapıştır_panodaki_numarayı_kutuya_koyar()
        Clipboard.SetText("12345678950")
        Bas("Yapıştır")
        Assert.Equal("12345678950", Kutu.Text)
        Assert.Equal("TC Kimlik No yapıştırılmıştır", Bilgi.Text)
        Assert.Equal(Color.Green, Bilgi.BackColor)

        ' An empty clipboard resets the label to no text on a transparent background.
        Clipboard.Clear()
        Bas("Yapıştır")
        Assert.Equal("", Bilgi.Text)
        Assert.Equal(Color.Transparent, Bilgi.BackColor)
    End Sub
End Class
