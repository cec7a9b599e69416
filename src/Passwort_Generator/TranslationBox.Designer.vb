Namespace Passwort_Generator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TranslationBox
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Button1 = New Button()
        Label1 = New Label()
        LinkLabel1 = New LinkLabel()
        Label1.Location = New Point(12, 12)
        Label1.Size = New Size(310, 45)
        Label1.Text = "Möchten Sie den Passwort Generator in Ihre Sprache übersetzen? Informationen dazu finden Sie auf der Homepage:"
        LinkLabel1.Location = New Point(12, 60)
        LinkLabel1.Size = New Size(310, 23)
        LinkLabel1.Text = Form1.HomepageAddress
        Button1.DialogResult = DialogResult.OK
        Button1.Location = New Point(247, 90)
        Button1.Text = "OK"
        AcceptButton = Button1
        ClientSize = New Size(334, 125)
        Controls.AddRange(New Control() {Button1, LinkLabel1, Label1})
        FormBorderStyle = FormBorderStyle.FixedDialog
        MaximizeBox = False
        MinimizeBox = False
        StartPosition = FormStartPosition.CenterParent
        Text = "Übersetzung"
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Form1.OpenAddress(LinkLabel1.Text)
    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
End Namespace
