' Code part of the translation notice window, adding no members here.
Namespace Passwort_Generator
Public Class TranslationBox
End Class
End Namespace
