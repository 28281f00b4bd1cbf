' Stand-in for the DevExpress WinForms controls: DevExpress.XtraBars (bar manager, bars, bar buttons).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraBars

    Public Enum BarDockStyle
        None
        Top
    End Enum

    <Flags>
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        PaintStyle = 2
    End Enum

    Public Enum BarItemPaintStyle
        [Default]
        CaptionGlyph
    End Enum

    Public Class BarShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    Public Class ItemClickEventArgs
        Inherits EventArgs
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
    End Class

    Public Delegate Sub ItemClickEventHandler(sender As Object, e As ItemClickEventArgs)

    Public Class BarItemImageOptions
        Inherits ImageOptions
        Public Property LargeImage As Image
    End Class

    ''' <summary>An item of a bar: a click on its button, or its ItemShortcut, raises ItemClick.</summary>
    Public MustInherit Class BarItem
        Inherits Component

        Public Event ItemClick As ItemClickEventHandler

        Public Property Caption As String = ""
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property ItemShortcut As BarShortcut
        Public ReadOnly Property ImageOptions As New BarItemImageOptions

        ''' <summary>Raises ItemClick as a click on the item's button would.</summary>
        Public Sub PerformClick()
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(Me))
        End Sub
    End Class

    Public Class BarButtonItem
        Inherits BarItem
    End Class

    ''' <summary>One item on a bar; Caption replaces the item's own when BarLinkUserDefines.Caption is given.</summary>
    Public Class LinkPersistInfo
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, paintStyle As BarItemPaintStyle)
            Me.New(userDefine, item, "", False, True, True, 0, Nothing, paintStyle)
        End Sub

        ''' <summary>
        ''' In this stub beginGroup, mostRecentlyUsed, width, glyph and paintStyle are dropped, so
        ''' no separator comes before the link, unlike DevExpress, where beginGroup starts a new
        ''' group with a separator.
        ''' </summary>
        Public Sub New(userDefine As BarLinkUserDefines, item As BarItem, caption As String, beginGroup As Boolean,
                       mostRecentlyUsed As Boolean, visible As Boolean, width As Integer, glyph As Image,
                       paintStyle As BarItemPaintStyle)
            Me.Item = item
            Me.Caption = If((userDefine And BarLinkUserDefines.Caption) <> 0 AndAlso caption <> "", caption, Nothing)
            Me.Visible = visible
        End Sub

        Public ReadOnly Property Item As BarItem
        Public ReadOnly Property Caption As String
        Public ReadOnly Property Visible As Boolean
    End Class

    Public Class BarOptions
        Public Property AllowQuickCustomization As Boolean = True
        Public Property DrawBorder As Boolean = True
        Public Property DrawDragBorder As Boolean = True
        Public Property RotateWhenVertical As Boolean = True
        Public Property UseWholeRow As Boolean
    End Class

    Public Class Bar
        Public Property BarName As String = ""
        Public Property Text As String = ""
        Public Property DockCol As Integer
        Public Property DockRow As Integer
        Public Property DockStyle As BarDockStyle = BarDockStyle.Top
        Public ReadOnly Property LinksPersistInfo As New ItemCollection(Of LinkPersistInfo)
        Public ReadOnly Property OptionsBar As New BarOptions
    End Class

    ''' <summary>The strip along a side of the form where the manager puts its bars.</summary>
    Public Class BarDockControl
        Inherits Panel

        Public Property Manager As BarManager
    End Class

    ''' <summary>
    ''' Puts each bar docked at the top on a ToolStrip in the top BarDockControl, one button per item,
    ''' and presses an item when its ItemShortcut is pressed on Form (an XtraForm).
    ''' </summary>
    Public Class BarManager
        Inherits Component
        Implements ISupportInitialize

        Private _form As Control

        Public Sub New(container As IContainer)
            container?.Add(Me)
        End Sub

        Public ReadOnly Property Bars As New ItemCollection(Of Bar)
        Public ReadOnly Property DockControls As New ItemCollection(Of BarDockControl)
        Public ReadOnly Property Items As New ItemCollection(Of BarItem)
        Public Property MainMenu As Bar
        Public Property MaxItemId As Integer

        Public Property Form As Control
            Get
                Return _form
            End Get
            Set(value As Control)
                TryCast(_form, XtraEditors.XtraForm)?.BarManagers.Remove(Me)
                _form = value
                TryCast(_form, XtraEditors.XtraForm)?.BarManagers.Add(Me)
            End Set
        End Property

        ''' <summary>Presses the item whose shortcut is keyData; True when there is one.</summary>
        Friend Function PressShortcut(keyData As Keys) As Boolean
            If keyData = Keys.None Then Return False
            Dim item = Items.FirstOrDefault(Function(i) i.ItemShortcut IsNot Nothing AndAlso i.ItemShortcut.Key = keyData)
            item?.PerformClick()
            Return item IsNot Nothing
        End Function

        Private Sub ShowBars()
            Dim dock = DockControls.FirstOrDefault(Function(d) d.Dock = DockStyle.Top)
            If dock Is Nothing Then Return
            dock.Controls.Clear()
            Dim height = 0
            ' Only bars docked at the top are shown in this stub, so a bar with BarDockStyle.None
            ' never appears, unlike DevExpress, where such a bar floats.
            For Each bar In Bars.Where(Function(b) b.DockStyle = BarDockStyle.Top).Reverse()
                Dim strip As New ToolStrip With {.GripStyle = ToolStripGripStyle.Hidden, .Dock = DockStyle.Top, .Text = bar.Text}
                For Each link In bar.LinksPersistInfo.Where(Function(l) l.Visible AndAlso l.Item IsNot Nothing)
                    Dim item = link.Item
                    Dim button As New ToolStripButton(If(link.Caption, item.Caption), item.ImageOptions.Image) With {
                        .Name = item.Name, .DisplayStyle = ToolStripItemDisplayStyle.ImageAndText}
                    AddHandler button.Click, Sub() item.PerformClick()
                    strip.Items.Add(button)
                Next
                dock.Controls.Add(strip)
                height += strip.Height
            Next
            If height > 0 Then dock.Height = height
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' The strips are built only here, so bars or links added after EndInit never appear in
        ''' this stub, unlike DevExpress, which shows them as they are added.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowBars()
        End Sub
    End Class

End Namespace
