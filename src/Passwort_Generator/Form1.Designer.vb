Namespace Passwort_Generator
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits C1.Win.C1Ribbon.C1RibbonForm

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
        components = New ComponentModel.Container()
        Timer1 = New Timer(components)
        ToolTip1 = New ToolTip(components)
        Timer2 = New Timer(components)
        C1Ribbon1 = New C1.Win.C1Ribbon.C1Ribbon()
        RibbonApplicationMenu1 = New C1.Win.C1Ribbon.RibbonApplicationMenu()
        RibbonConfigToolBar1 = New C1.Win.C1Ribbon.RibbonConfigToolBar()
        RibbonQat1 = New C1.Win.C1Ribbon.RibbonQat()
        RibbonTab1 = New C1.Win.C1Ribbon.RibbonTab()
        RibbonGroup1 = New C1.Win.C1Ribbon.RibbonGroup()
        Homepage = New C1.Win.C1Ribbon.RibbonButton()
        About = New C1.Win.C1Ribbon.RibbonButton()
        Translation = New C1.Win.C1Ribbon.RibbonButton()
        Label1 = New Label()
        lblPassword = New Label()
        cmdCopy = New Button()
        cmdGenerate = New Button()
        grpOptions = New GroupBox()
        chkmnemonisch = New CheckBox()
        txtCustom = New TextBox()
        chkUCAZ = New CheckBox()
        chkLCAZ = New CheckBox()
        numLen = New NumericUpDown()
        chk09 = New CheckBox()
        lblLen = New Label()
        chkSZ = New CheckBox()
        chkCustom = New CheckBox()
        C1Ribbon1.ApplicationMenuHolder = RibbonApplicationMenu1
        C1Ribbon1.ConfigToolBarHolder = RibbonConfigToolBar1
        C1Ribbon1.QatHolder = RibbonQat1
        C1Ribbon1.Tabs.Add(RibbonTab1)
        RibbonTab1.Text = "Start"
        RibbonTab1.Groups.Add(RibbonGroup1)
        RibbonGroup1.Text = "Info"
        RibbonGroup1.Items.Add(Homepage)
        RibbonGroup1.Items.Add(About)
        RibbonGroup1.Items.Add(Translation)
        Homepage.Text = "Homepage"
        About.Text = "Über"
        Translation.Text = "Übersetzung"
        Label1.Location = New Point(12, 40)
        Label1.Size = New Size(70, 23)
        Label1.Text = "Passwort:"
        lblPassword.BorderStyle = BorderStyle.Fixed3D
        lblPassword.Location = New Point(85, 36)
        lblPassword.Size = New Size(375, 23)
        cmdGenerate.Location = New Point(85, 68)
        cmdGenerate.Size = New Size(110, 25)
        cmdGenerate.Text = "Generieren"
        ToolTip1.SetToolTip(cmdGenerate, "Erzeugt ein neues Passwort")
        cmdCopy.Location = New Point(205, 68)
        cmdCopy.Size = New Size(110, 25)
        cmdCopy.Text = "Kopieren"
        grpOptions.Controls.AddRange(New Control() {chkUCAZ, chkLCAZ, chk09, chkSZ, chkCustom, txtCustom, chkmnemonisch, lblLen, numLen})
        grpOptions.Location = New Point(12, 102)
        grpOptions.Size = New Size(448, 150)
        grpOptions.Text = "Optionen"
        chkUCAZ.Checked = True
        chkUCAZ.Location = New Point(12, 20)
        chkUCAZ.Text = "A-Z"
        chkLCAZ.Checked = True
        chkLCAZ.Location = New Point(12, 45)
        chkLCAZ.Text = "a-z"
        chk09.Checked = True
        chk09.Location = New Point(12, 70)
        chk09.Text = "0-9"
        chkSZ.Location = New Point(12, 95)
        chkSZ.Size = New Size(150, 24)
        chkSZ.Text = "Sonderzeichen"
        chkCustom.Location = New Point(12, 120)
        chkCustom.Size = New Size(80, 24)
        chkCustom.Text = "Eigene:"
        txtCustom.Location = New Point(95, 120)
        txtCustom.Size = New Size(150, 20)
        chkmnemonisch.Location = New Point(220, 20)
        chkmnemonisch.Size = New Size(220, 24)
        chkmnemonisch.Text = "Mnemonisch (aussprechbar)"
        ToolTip1.SetToolTip(chkmnemonisch, "Wechselt Konsonanten und Vokale ab")
        lblLen.Location = New Point(220, 50)
        lblLen.Size = New Size(60, 23)
        lblLen.Text = "Länge:"
        numLen.Location = New Point(285, 48)
        numLen.Size = New Size(60, 20)
        numLen.Minimum = 4
        numLen.Maximum = 64
        numLen.Value = 12
        ClientSize = New Size(472, 264)
        Controls.AddRange(New Control() {grpOptions, cmdCopy, cmdGenerate, lblPassword, Label1, C1Ribbon1})
        FormBorderStyle = FormBorderStyle.FixedSingle
        MaximizeBox = False
        Text = "Passwort Generator"
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents C1Ribbon1 As C1.Win.C1Ribbon.C1Ribbon
    Friend WithEvents RibbonApplicationMenu1 As C1.Win.C1Ribbon.RibbonApplicationMenu
    Friend WithEvents RibbonConfigToolBar1 As C1.Win.C1Ribbon.RibbonConfigToolBar
    Friend WithEvents RibbonQat1 As C1.Win.C1Ribbon.RibbonQat
    Friend WithEvents RibbonTab1 As C1.Win.C1Ribbon.RibbonTab
    Friend WithEvents RibbonGroup1 As C1.Win.C1Ribbon.RibbonGroup
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblPassword As System.Windows.Forms.Label
    Friend WithEvents cmdCopy As System.Windows.Forms.Button
    Friend WithEvents cmdGenerate As System.Windows.Forms.Button
    Friend WithEvents grpOptions As System.Windows.Forms.GroupBox
    Friend WithEvents chkmnemonisch As System.Windows.Forms.CheckBox
    Friend WithEvents txtCustom As System.Windows.Forms.TextBox
    Friend WithEvents chkUCAZ As System.Windows.Forms.CheckBox
    Friend WithEvents chkLCAZ As System.Windows.Forms.CheckBox
    Friend WithEvents numLen As System.Windows.Forms.NumericUpDown
    Friend WithEvents chk09 As System.Windows.Forms.CheckBox
    Friend WithEvents lblLen As System.Windows.Forms.Label
    Friend WithEvents chkSZ As System.Windows.Forms.CheckBox
    Friend WithEvents chkCustom As System.Windows.Forms.CheckBox
    Friend WithEvents Homepage As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents About As C1.Win.C1Ribbon.RibbonButton
    Friend WithEvents Translation As C1.Win.C1Ribbon.RibbonButton
End Class
End Namespace
