' Stand-in for the Infragistics dock manager and its dock controls.
Namespace Infragistics.Win.UltraWinDock

    Public Class UltraDockManager
        Inherits Component
        Implements ISupportInitialize

        Public Sub New(container As IContainer)
            container.Add(Me)
        End Sub

        Public Property CaptionStyle As CaptionStyle
        Public Property CompressUnpinnedTabs As Boolean
        Public ReadOnly Property DockAreas As New List(Of DockAreaPane)
        Public Property HostControl As Control
        Public Property ShowCloseButton As Boolean
        Public Property UnpinnedTabAreaAppearance As Appearance
        Public Property UnpinnedTabStyle As UltraWinTabs.TabStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class DockAreaPane
        Public Sub New(dockedLocation As DockedLocation, id As Guid)
            Me.DockedLocation = dockedLocation
        End Sub

        Public ReadOnly Property DockedLocation As DockedLocation
        Public ReadOnly Property Panes As New List(Of DockablePaneBase)
        Public Property Size As Size
    End Class

    Public MustInherit Class DockablePaneBase
    End Class

    Public Class DockableControlPane
        Inherits DockablePaneBase

        Public Sub New(id As Guid, floatingParentId As Guid, floatingIndex As Integer, dockedParentId As Guid, dockedIndex As Integer)
        End Sub

        Public Property Control As Control
        Public Property FlyoutSize As Size
        Public Property OriginalControlBounds As Rectangle
        Public Property Pinned As Boolean
        Public Property Size As Size
        Public Property Text As String
    End Class

    Public Class UnpinnedTabArea
        Inherits Control

        Public Property Owner As UltraDockManager
    End Class

    Public Class AutoHideControl
        Inherits Control

        Public Property Owner As UltraDockManager
    End Class

    Public Class WindowDockingArea
        Inherits Control

        Public Property Owner As UltraDockManager
    End Class

    Public Class DockableWindow
        Inherits Control

        Public Property Owner As UltraDockManager
    End Class

    Public Enum CaptionStyle
        VisualStudio2005
    End Enum

    Public Enum DockedLocation
        DockedRight
    End Enum

End Namespace
