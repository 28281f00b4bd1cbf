' Stand-in for the DevExpress WinForms controls: DevExpress.XtraTab (tab control and pages).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraTab

    ''' <summary>
    ''' A TabControl whose TabPages keeps every page, hidden ones too: a page with PageVisible = False is
    ''' out of the tab strip, and comes back at its own place when PageVisible is True again.
    ''' </summary>
    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Private _wanted As XtraTabPage ' chosen before it was added

        Public Sub New()
            TabPages = New XtraTabPageCollection(Me)
        End Sub

        Public Shadows ReadOnly Property TabPages As XtraTabPageCollection

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                If value IsNot Nothing AndAlso MyBase.TabPages.Contains(value) Then
                    SelectedTab = value
                    _wanted = Nothing
                Else
                    _wanted = value
                End If
            End Set
        End Property

        ''' <summary>Puts page into the tab strip or takes it out, as its PageVisible says.</summary>
        Friend Sub ShowPage(page As XtraTabPage)
            Dim strip As TabPageCollection = MyBase.TabPages
            Dim shown = strip.Contains(page)
            If page.PageVisible AndAlso Not shown Then
                strip.Insert(TabPages.TakeWhile(Function(p) p IsNot page).Count(Function(p) strip.Contains(p)), page)
                If page Is _wanted Then SelectedTabPage = page
            ElseIf Not page.PageVisible AndAlso shown Then
                strip.Remove(page)
            End If
        End Sub

        Friend Sub ShowImages()
            Dim images = TabPages.Where(Function(p) p.ImageOptions.Image IsNot Nothing).ToList()
            If images.Count = 0 Then Return
            If ImageList Is Nothing Then ImageList = New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
            ImageList.Images.Clear()
            For Each page In TabPages
                If page.ImageOptions.Image Is Nothing Then
                    page.ImageIndex = -1
                Else
                    ImageList.Images.Add(page.ImageOptions.Image)
                    page.ImageIndex = ImageList.Images.Count - 1
                End If
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ShowImages()
        End Sub
    End Class

    Public Class XtraTabPageCollection
        Inherits ItemCollection(Of XtraTabPage)

        Private ReadOnly _owner As XtraTabControl

        Friend Sub New(owner As XtraTabControl)
            _owner = owner
        End Sub

        Friend Overrides Sub OnItemAdded(item As XtraTabPage)
            item.Owner = _owner
            _owner.ShowPage(item)
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage

        Friend Owner As XtraTabControl
        Private _visible As Boolean = True

        Public ReadOnly Property ImageOptions As New ImageOptions

        Public Sub New()
            ImageOptions.Changed = Sub() Owner?.ShowImages()
        End Sub

        ''' <summary>False takes the page out of the tab strip; True puts it back in its place.</summary>
        Public Property PageVisible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value
                Owner?.ShowPage(Me)
            End Set
        End Property
    End Class

End Namespace
