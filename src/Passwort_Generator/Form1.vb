' Supplies the character groups a password can be built from as public constants, beside public
' character arrays and a string field.
Namespace Passwort_Generator
''' <summary>
''' Builds a random password from the ticked character groups or, in mnemonic mode, from alternating
''' consonants and vowels, then shows it and keeps it in strpass for the copy button. The load
''' handler fills the vowel and consonant arrays, which mnemonic generation relies on. Other
''' handlers open the homepage and the about and translation dialogs.
''' </summary>
Public Class Form1
    Public Const UppercaseLetters = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Public Const LowercaseLetters = "abcdefghijklmnopqrstuvwxyz"
    Public Const Digits = "0123456789"
    Public Const SpecialCharacters = "°!§$%&/()=?*+#;:,.<>\~-_|"
    Public Konsonanten() As Char
    Public Vokale() As Char
    Public strpass As String
    Public Const HomepageAddress = "https://example.org/passwort-generator"
    Private ReadOnly Zufall As New Random()

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Vokale = "aeiou".ToCharArray()
        ' Except keeps the distinct lowercase letters not found in Vokale, giving 21 consonants in
        ' alphabet order.
        Konsonanten = LowercaseLetters.Except(Vokale).ToArray()
    End Sub

    Private Sub cmdGenerate_Click(sender As Object, e As EventArgs) Handles cmdGenerate.Click
        Dim zeichen = ""
        If chkUCAZ.Checked Then zeichen &= UppercaseLetters
        If chkLCAZ.Checked Then zeichen &= LowercaseLetters
        If chk09.Checked Then zeichen &= Digits
        If chkSZ.Checked Then zeichen &= SpecialCharacters
        If chkCustom.Checked Then zeichen &= txtCustom.Text
        ' Clearing strpass before the check means a rejected click also leaves nothing for the
        ' copy button.
        strpass = ""
        ' Mnemonic mode ignores the groups, so an empty selection only blocks ordinary mode.
        If zeichen = "" AndAlso Not chkmnemonisch.Checked Then
            lblPassword.Text = "Bitte mindestens eine Zeichengruppe auswählen."
            Return
        End If
        For i = 1 To CInt(numLen.Value)
            ' Odd positions take consonants and even positions take vowels, so a length of 5 gives
            ' consonant, vowel, consonant, vowel, consonant.
            Dim gruppe As String = If(Not chkmnemonisch.Checked, zeichen, If(i Mod 2 = 1, Konsonanten, Vokale))
            ' Next returns an index from 0 to Length-1 with equal chance. A character that appears
            ' twice, such as one in the custom text that is also in a ticked group, is drawn twice
            ' as often.
            strpass &= gruppe(Zufall.Next(gruppe.Length))
        Next
        lblPassword.Text = strpass
    End Sub

    Private Sub cmdCopy_Click(sender As Object, e As EventArgs) Handles cmdCopy.Click
        ' Skipped when nothing has been generated yet or the length was zero, because strpass is
        ' empty then.
        If strpass <> "" Then Clipboard.SetText(strpass)
    End Sub

    Private Sub Homepage_Click(sender As Object, e As EventArgs) Handles Homepage.Click
        OpenAddress(HomepageAddress)
    End Sub

    ' Mono's Process.Start(address) never reaches xdg-open, so Unix calls it directly.
    Public Shared Sub OpenAddress(address As String)
        If Environment.OSVersion.Platform = PlatformID.Unix Then Process.Start("xdg-open", address) Else Process.Start(address)
    End Sub

    Private Sub About_Click(sender As Object, e As EventArgs) Handles About.Click
        AboutBox1.ShowDialog()
    End Sub

    Private Sub Translation_Click(sender As Object, e As EventArgs) Handles Translation.Click
        TranslationBox.ShowDialog()
    End Sub
End Class
End Namespace
