' Stand-in for ComponentOne's ribbon (C1.Win.C1Ribbon): only the types and members that Form1 uses.
' The ribbon is a tool strip at the top of the form that shows the buttons of its tabs' groups.
Namespace C1.Win.C1Ribbon
    Public Class C1RibbonForm
        Inherits Form
    End Class

    Public Class C1Ribbon
        Inherits ToolStrip
        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public Property ApplicationMenuHolder As RibbonApplicationMenu
        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat

        Public Sub New()
            MyBase.New(New ToolStripItem() {})
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each ribbonTab In Tabs
                For Each group In ribbonTab.Groups
                    Items.AddRange(group.Items.ToArray())
                Next
            Next
        End Sub
    End Class

    Public Class RibbonTab
        Public Property Text As String
        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class RibbonGroup
        Public Property Text As String
        Public ReadOnly Property Items As New List(Of RibbonButton)
    End Class

    Public Class RibbonButton
        Inherits ToolStripButton
    End Class

    Public Class RibbonApplicationMenu
    End Class

    Public Class RibbonConfigToolBar
    End Class

    Public Class RibbonQat
    End Class
End Namespace
