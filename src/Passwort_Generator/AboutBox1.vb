' Sealed code part of the about window, whose controls its designer part declares.
Namespace Passwort_Generator
Public NotInheritable Class AboutBox1
End Class
End Namespace
