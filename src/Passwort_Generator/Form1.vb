' Supplies the character groups a password can be built from as public constants, beside public
' character arrays and a string field.
Namespace Passwort_Generator
Public Class Form1
    Public Const UppercaseLetters = "ABCDEFGHIJKLMNOPQRSTUVWXYZ"
    Public Const LowercaseLetters = "abcdefghijklmnopqrstuvwxyz"
    Public Const Digits = "0123456789"
    Public Const SpecialCharacters = "°!§$%&/()=?*+#;:,.<>\~-_|"
    Public Konsonanten() As Char
    Public Vokale() As Char
    Public strpass As String
End Class
End Namespace
