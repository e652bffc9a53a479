' Stands in for ComponentOne's C1.Win.C1Ribbon: a plain stand-in that holds the ribbon's tabs, groups
' and items as MainForm's designer sets them. It draws no ribbon.
Namespace C1.Win.C1Ribbon

    Public Enum QatLocationEnum
        Bottom
    End Enum

    Public Enum RoundedCornerEnum
        TopLeft
    End Enum

    Public Class C1Ribbon
        Inherits Control

        Public ReadOnly Property Tabs As New List(Of RibbonTab)
        Public Property ApplicationMenuHolder As RibbonApplicationMenu
        Public Property ConfigToolBarHolder As RibbonConfigToolBar
        Public Property QatHolder As RibbonQat
        Public Property QatLocation As QatLocationEnum
        Public Property RoundedCornersOptions As RoundedCornerEnum
        Public Property ShowQatButton As Boolean
        Public Property TaskbarItem As Object
        Public Property ThemeName As String

        Public Sub New()
            Me.Dock = DockStyle.Top
        End Sub
    End Class

    Public Class C1StatusBar
        Inherits Control

        Public ReadOnly Property LeftPaneItems As New List(Of RibbonItem)

        Public Sub New()
            Me.Dock = DockStyle.Bottom
        End Sub
    End Class

    Public Class RibbonItem
        Public Property Name As String
        ''' <summary>
        ''' Setting Enabled or Visible here only stores the flag, whereas ComponentOne's items grey
        ''' out or hide their drawn element, which this stub never draws.
        ''' </summary>
        Public Property Enabled As Boolean = True
        Public Property Visible As Boolean = True
    End Class

    Public Class RibbonTab
        Inherits RibbonItem

        Public ReadOnly Property Groups As New List(Of RibbonGroup)
    End Class

    Public Class RibbonGroup
        Inherits RibbonItem

        Public ReadOnly Property Items As New List(Of RibbonItem)
    End Class

    Public Class RibbonButton
        Inherits RibbonItem

        Public Property Image As Image
        Public Property LargeImage As Image
        Public Property Tooltip As String
        Public Property Keys As String
    End Class

    Public Class RibbonLabel
        Inherits RibbonItem
    End Class

    Public Class RibbonProgressBar
        Inherits RibbonItem
    End Class

    Public Class RibbonSeparator
        Inherits RibbonItem
    End Class

    Public Class RibbonApplicationMenu
    End Class

    Public Class RibbonConfigToolBar
    End Class

    Public Class RibbonQat
    End Class

End Namespace
