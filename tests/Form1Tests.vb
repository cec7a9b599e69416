' Drives the program's windows through their own buttons, as a user would.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test-class instance for each test, so every test gets its own Form1,
    ''' shown here and closed in Dispose.
    ''' </summary>
    Private ReadOnly Fenster As New Form1

    Public Sub New()
        ' Showing the form lets PerformClick on its buttons take effect and creates the ribbon,
        ' whose buttons are added to its strip at that point.
        Fenster.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Fenster.Close()
    End Sub

    ' Clicks, hands the dialog T to reply, closes it if reply did not; says whether reply closed it.
    Private Shared Function Antworte(Of T As Form)(click As Action, reply As Action(Of T)) As Boolean
        ' box stays Nothing until an Idle pass finds a visible T; offen records that reply left
        ' the dialog open.
        Dim box As T = Nothing, offen = False
        ' click() shows the dialog modally, so Idle fires from inside its message loop: the first
        ' pass with a visible T hands it to reply, and any later pass that still sees it open with
        ' no DialogResult closes it so that click() can return.
        Dim handler As EventHandler =
            Sub(s, e)
                If box Is Nothing Then
                    box = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                    If box IsNot Nothing Then reply(box)
                ElseIf box.Visible AndAlso box.DialogResult = DialogResult.None Then
                    offen = True
                    box.Close()
                End If
            End Sub
        AddHandler Application.Idle, handler
        Try
            click()
        Finally
            ' Removing the handler in Finally keeps it from running during later tests, even when
            ' click throws.
            RemoveHandler Application.Idle, handler
        End Try
        ' True only if a dialog appeared and reply closed it; a reply that never presses OK
        ' returns False.
        Return box IsNot Nothing AndAlso Not offen
    End Function

    Private Sub Waehle(ucaz As Boolean, lcaz As Boolean, ziffern As Boolean, sz As Boolean, eigene As String)
        Fenster.chkUCAZ.Checked = ucaz
        Fenster.chkLCAZ.Checked = lcaz
        Fenster.chk09.Checked = ziffern
        Fenster.chkSZ.Checked = sz
        ' Only Nothing unchecks the custom group; any string, even an empty one, checks it.
        Fenster.chkCustom.Checked = eigene IsNot Nothing
        Fenster.txtCustom.Text = eigene
    End Sub

    <Fact> Sub Generate_DrawsOnlyFromCheckedGroups()
        Waehle(False, False, True, True, "äö")
        Fenster.numLen.Value = 40
        Fenster.cmdGenerate.PerformClick()
        Assert.Equal(40, Fenster.strpass.Length)
        ' Both letter groups are off, so every character must come from the digits, the special
        ' characters or the custom "äö".
        Assert.All(Fenster.strpass, Sub(c) Assert.Contains(CStr(c), Form1.Digits & Form1.SpecialCharacters & "äö"))
        Assert.Equal(Fenster.strpass, Fenster.lblPassword.Text)
    End Sub

    <Fact> Sub Generate_WithNoCharactersMakesNoPasswordAndSaysSo()
        ' Generating first gives strpass a value, so the later assert shows the empty selection
        ' clears it rather than leaving the old password.
        Fenster.cmdGenerate.PerformClick()
        Waehle(False, False, False, False, "")
        Fenster.cmdGenerate.PerformClick()
        Assert.Equal("", Fenster.strpass)
        Assert.Contains("Zeichengruppe", Fenster.lblPassword.Text)
    End Sub

    <Fact> Sub Mnemonic_AlternatesConsonantsAndVowels()
        Fenster.chkmnemonisch.Checked = True
        Fenster.numLen.Value = 9
        Fenster.cmdGenerate.PerformClick()
        ' With length 9, even positions 0, 2, 4, 6, 8 must be consonants and odd positions 1, 3,
        ' 5, 7 vowels.
        For i = 0 To 8
            Assert.Contains(CStr(Fenster.strpass(i)), If(i Mod 2 = 0, "bcdfghjklmnpqrstvwxyz", "aeiou"))
        Next
    End Sub

    <Fact> Sub Copy_PutsPasswordOnClipboardOnlyWhenThereIsOne()
        ' Seeding the clipboard shows that copying with no password leaves it untouched.
        Clipboard.SetText("alt")
        Fenster.cmdCopy.PerformClick()
        Assert.Equal("alt", Clipboard.GetText())
        Fenster.cmdGenerate.PerformClick()
        Fenster.cmdCopy.PerformClick()
        Assert.Equal(Fenster.strpass, Clipboard.GetText())
    End Sub

    <Fact> Sub About_ShowsAssemblyValuesAndOkCloses()
        Assert.True(Antworte(Of AboutBox1)(AddressOf Fenster.About.PerformClick,
            Sub(box)
                Assert.Equal("Passwort Generator", box.LabelProductName.Text)
                Assert.Equal("Version 1.0.0.0", box.LabelVersion.Text)
                Assert.Equal("Passwort Generator Entwickler", box.LabelCompanyName.Text)
                Assert.Contains("2026", box.LabelCopyright.Text)
                Assert.Contains("Passwörter", box.TextBoxDescription.Text)
                box.OKButton.PerformClick()
            End Sub))
    End Sub

    <Fact> Sub Translation_ShowsNoticeWithLinkAndButton1Closes()
        Assert.True(Antworte(Of TranslationBox)(AddressOf Fenster.Translation.PerformClick,
            Sub(box)
                Assert.Contains("übersetzen", box.Label1.Text)
                Assert.Equal(Form1.HomepageAddress, box.LinkLabel1.Text)
                box.Button1.PerformClick()
            End Sub))
    End Sub

    <Fact> Sub Homepage_HandsAddressToXdgOpen()
        Dim ordner = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "opener")).FullName
        Dim ziel = IO.Path.Combine(ordner, "adresse")
        IO.File.Delete(ziel)
        ' This script is found ahead of any real xdg-open because its folder is put first on PATH.
        ' It writes its argument to a .t file and then renames it, so the file appears only when
        ' complete.
        IO.File.WriteAllText(ordner & "/xdg-open", "#!/bin/sh" & vbLf & "printf %s ""$1"" >" & ziel & ".t; mv " & ziel & ".t " & ziel & vbLf)
        Process.Start("chmod", "+x " & ordner & "/xdg-open").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", ordner & ":" & Environment.GetEnvironmentVariable("PATH"))
        Fenster.Homepage.PerformClick()
        ' The opener runs as a separate process, so the test polls for up to 5000 ms.
        Assert.True(Threading.SpinWait.SpinUntil(Function() IO.File.Exists(ziel), 5000))
        Assert.Equal(Form1.HomepageAddress, IO.File.ReadAllText(ziel))
    End Sub

    <Fact> Sub Start_OpensForm1AndSavesSettingsOnShutdown()
        Dim gespeichert = False
        AddHandler Global.My.MySettings.Default.SettingsSaving, Sub(s, e) gespeichert = True
        Dim hauptfenster As Form = Nothing
        ' Once Run's message loop goes idle, the handler records the main form and closes it,
        ' which ends Run and triggers shutdown.
        Dim handler As EventHandler = Sub(s, e)
                                          hauptfenster = Global.My.Application.ApplicationContext.MainForm
                                          hauptfenster?.Close()
                                      End Sub
        AddHandler Application.Idle, handler
        Try
            Global.My.Application.Run(New String() {})
        Finally
            RemoveHandler Application.Idle, handler
        End Try
        Assert.IsType(Of Form1)(hauptfenster)
        ' The flag shows that SettingsSaving fired while the application shut down.
        Assert.True(gespeichert)
    End Sub
End Class
