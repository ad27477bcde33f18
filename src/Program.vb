''' <summary>
''' Checks a Turkish identity number that is typed or pasted into a masked text box, and reports the
''' result in a coloured label. The load handler focuses the box and sets an eleven-digit mask. The
''' check button rejects a leading zero, any space, or a length other than eleven. It then rebuilds
''' the tenth and eleventh digits from the first nine and compares the rebuilt number with the
''' input. Intermediate sums pass through four text controls and are read back with Val, and the
''' paste button loads clipboard text without checking it.
''' </summary>
Public Class Program
    Private Sub Program_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TCKimlikNoText.Select()
        TCKimlikNoText.Mask = "00000000000"
    End Sub
    Private Sub Doğrula_Click(sender As Object, e As EventArgs) Handles Doğrula.Click
        Dim rakam1
        ' This test runs before any length test, so an empty box passes it because Mid returns an
        ' empty string.
        If Mid(TCKimlikNoText.Text, 1, 1) = "0" Then
            BilgiLabel.BackColor = Color.Red
            BilgiLabel.Text = "TC Kimlik No kısmında ilk rakam 0 olamaz!"
        Else
            Dim boşluk = " "
            Dim secim, bosluk_yeri, rakam2, rakam3, rakam4, rakam5, rakam6, rakam7, rakam8, rakam9, rakam10
            secim = TCKimlikNoText.SelectionStart + TCKimlikNoText.SelectionLength
            If secim = 0 Or secim = Len(TCKimlikNoText.Text) Then
                secim = 1
            End If
            ' The space search starts at 1, wherever the caret is, so it covers the whole text.
            bosluk_yeri = InStr(1, TCKimlikNoText.Text, boşluk, CompareMethod.Text)
            ' A text with no space but a length other than eleven still gets the space message.
            If bosluk_yeri = 0 Then
                If Len(TCKimlikNoText.Text) = 11 Then
                    rakam1 = Mid(TCKimlikNoText.Text, 1, 1)
                    rakam2 = Mid(TCKimlikNoText.Text, 2, 1)
                    rakam3 = Mid(TCKimlikNoText.Text, 3, 1)
                    rakam4 = Mid(TCKimlikNoText.Text, 4, 1)
                    rakam5 = Mid(TCKimlikNoText.Text, 5, 1)
                    rakam6 = Mid(TCKimlikNoText.Text, 6, 1)
                    rakam7 = Mid(TCKimlikNoText.Text, 7, 1)
                    rakam8 = Mid(TCKimlikNoText.Text, 8, 1)
                    rakam9 = Mid(TCKimlikNoText.Text, 9, 1)
                    ' These controls hold the even-position sum, the odd-position sum and seven
                    ' times the odd sum, and the next line subtracts them.
                    TC10dogrulama1.Text = Val(rakam2) + Val(rakam4) + Val(rakam6) + Val(rakam8)
                    TC10dogrulama2.Text = Val(rakam1) + Val(rakam3) + Val(rakam5) + Val(rakam7) + Val(rakam9)
                    TC10dogrulama3.Text = Val(TC10dogrulama2.Text) * 7
                    TC10dogrulama.Text = Val(TC10dogrulama3.Text) - Val(TC10dogrulama1.Text)
                    ' The tenth digit is (7 × odd-position sum − even-position sum) modulo 10,
                    ' counted from 0 up to 9 also when the difference is negative. For example,
                    ' 140 − 12 = 128 gives 8, and 7 − 36 = −29 gives 1.
                    rakam10 = CStr((Val(TC10dogrulama.Text) Mod 10 + 10) Mod 10)
                    TC11dogrulama.Text = Val(rakam1) + Val(rakam2) + Val(rakam3) + Val(rakam4) + Val(rakam5) + Val(rakam6) + Val(rakam7) + Val(rakam8) + Val(rakam9) + Val(rakam10)
                    Dim rakam11
                    ' The eleventh digit is the last character of the ten-digit sum, so a sum of
                    ' 47 gives "7".
                    rakam11 = Mid(TC11dogrulama.Text, TC11dogrulama.TextLength, 1)
                    Dim dogrulama
                    ' Only the first nine digits come from the input, so the typed tenth and
                    ' eleventh digits must equal the computed ones for the comparison to succeed.
                    dogrulama = rakam1 & rakam2 & rakam3 & rakam4 & rakam5 & rakam6 & rakam7 & rakam8 & rakam9 & rakam10 & rakam11
                    If TCKimlikNoText.Text = dogrulama Then
                        BilgiLabel.BackColor = Color.Green
                        BilgiLabel.Text = "Yazdığınız TC Kimlik No doğrudur."
                    Else
                        BilgiLabel.BackColor = Color.Red
                        BilgiLabel.Text = "Yazdığınız TC Kimlik No yanlıştır."
                        TCKimlikNoText.Focus()
                    End If
                Else
                    BilgiLabel.BackColor = Color.Red
                    BilgiLabel.Text = "TC Kimlik No kısmında boşluk bırakılamaz!"
                    TCKimlikNoText.Focus()
                End If
            Else
                BilgiLabel.BackColor = Color.Red
                BilgiLabel.Text = "TC Kimlik No kısmında boşluk bırakılamaz!"
                TCKimlikNoText.Focus()
            End If
        End If
    End Sub
    Private Sub Yapıştır_Click(sender As Object, e As EventArgs) Handles Yapıştır.Click
        ' The whole box text is replaced, and the green label only confirms the paste, not the
        ' number.
        TCKimlikNoText.Text = Clipboard.GetText
        TCKimlikNoText.Focus()
        If TCKimlikNoText.Text = "" Then
            BilgiLabel.BackColor = Color.Transparent
            BilgiLabel.Text = ""
        Else
            BilgiLabel.BackColor = Color.Green
            BilgiLabel.Text = "TC Kimlik No yapıştırılmıştır"
        End If
    End Sub
End Class
