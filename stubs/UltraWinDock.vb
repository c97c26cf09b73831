' Stand-in for the Infragistics dock manager and its dock controls: an unpinned pane gets a tab
' on the host's tab strip of its side, and a click on the tab shows or hides the pane beside it.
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

        ' Gives each unpinned pane a tab on the strip of its side; a docking area shows only
        ' while a pinned pane is on its side.
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            For Each c As Control In HostControl.Controls
                Dim panes = DockAreas.Where(Function(a) a.DockedLocation = c.Dock).SelectMany(Function(a) a.Panes).Cast(Of DockableControlPane)()
                If TypeOf c Is UnpinnedTabArea Then
                    For Each pane In panes.Where(Function(p) Not p.Pinned)
                        c.Controls.Add(New UnpinnedTab(pane))
                    Next
                ElseIf TypeOf c Is WindowDockingArea Then
                    c.Visible = panes.Any(Function(p) p.Pinned)
                End If
            Next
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

    ' A tab of an unpinned pane: a click flies the pane out beside the tab strip, another hides it.
    Friend Class UnpinnedTab
        Inherits Button

        Private ReadOnly Pane As DockableControlPane

        Public Sub New(pane As DockableControlPane)
            Me.Pane = pane
            Text = pane.Text
            Dock = DockStyle.Top
            TabStop = False
            Height = TextRenderer.MeasureText(Text, Font).Width + 12
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            e.Graphics.Clear(SystemColors.ButtonFace)
            e.Graphics.DrawRectangle(SystemPens.ControlDark, 0, 0, Width - 1, Height - 1)
            e.Graphics.RotateTransform(90)
            e.Graphics.DrawString(Text, Font, SystemBrushes.ControlText, 6, 3 - Width)
        End Sub

        Protected Overrides Sub OnClick(e As EventArgs)
            MyBase.OnClick(e)
            Dim flyout = Parent.Parent.Controls.OfType(Of AutoHideControl)().First()
            If Pane.Control.Visible Then
                flyout.Hide()
                Return
            End If
            For Each window In flyout.Controls.OfType(Of DockableWindow)()
                window.Visible = window.Contains(Pane.Control)
                window.Dock = DockStyle.Fill
            Next
            Dim width = Pane.FlyoutSize.Width
            flyout.SetBounds(If(Parent.Dock = DockStyle.Right, Parent.Left - width, Parent.Right), 0, width, Parent.Parent.ClientSize.Height)
            flyout.Show()
            flyout.BringToFront()
        End Sub
    End Class

    ' Holds the unpinned panes' windows; hidden until a tab flies a pane out.
    Public Class AutoHideControl
        Inherits Control

        Public Sub New()
            Visible = False
            BackColor = SystemColors.Window
        End Sub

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

    ' Each value is the DockStyle of its side.
    Public Enum DockedLocation
        DockedRight = DockStyle.Right
    End Enum

End Namespace
