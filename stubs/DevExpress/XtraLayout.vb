' Stand-in for the DevExpress WinForms controls: DevExpress.XtraLayout (layout control, groups, items).
Imports System.ComponentModel
Imports DevExpress.Utils

Namespace DevExpress.XtraLayout.Utils

    Public Enum LayoutMode
        Regular
        Table
    End Enum

    Public Structure Padding
        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub

        Public ReadOnly Property Left As Integer
        Public ReadOnly Property Right As Integer
        Public ReadOnly Property Top As Integer
        Public ReadOnly Property Bottom As Integer
    End Structure

End Namespace

Namespace DevExpress.XtraLayout

    Public Class OptionsTableLayoutItem
        Public Property ColumnIndex As Integer
        Public Property RowIndex As Integer
        Public Property ColumnSpan As Integer = 1
    End Class

    Public Class ColumnDefinition
        Public Property SizeType As SizeType
        Public Property Width As Double
    End Class

    Public Class RowDefinition
        Public Property SizeType As SizeType
        Public Property Height As Double
    End Class

    Public Class OptionsTableLayoutGroup
        Public ReadOnly Property ColumnDefinitions As New ItemCollection(Of ColumnDefinition)
        Public ReadOnly Property RowDefinitions As New ItemCollection(Of RowDefinition)
    End Class

    ''' <summary>A place in a group: Location and Size are within the group's inner area.</summary>
    Public MustInherit Class BaseLayoutItem
        Inherits Component
        Implements ISupportInitialize

        Public Property Location As Point
        Public Property Size As Size
        Public Property Name As String = ""
        Public Property Text As String = ""
        Public Property TextSize As Size
        Public Property TextVisible As Boolean = True
        Public ReadOnly Property OptionsTableLayoutItem As New OptionsTableLayoutItem

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>Holds Control, with Text as its caption on the left.</summary>
    Public Class LayoutControlItem
        Inherits BaseLayoutItem

        Public Property Control As System.Windows.Forms.Control
    End Class

    Public Class EmptySpaceItem
        Inherits BaseLayoutItem

        Public Property AllowHotTrack As Boolean = True
    End Class

    ''' <summary>A frame with Text as its header around its Items (no frame when GroupBordersVisible is False).</summary>
    Public Class LayoutControlGroup
        Inherits BaseLayoutItem

        Public ReadOnly Property Items As New ItemCollection(Of BaseLayoutItem)
        ''' <summary>
        ''' LayoutMode and OptionsTableLayoutGroup, and each item's OptionsTableLayoutItem, are
        ''' ignored here: items are placed only by Location and Size. DevExpress places the items of
        ''' a Table-mode group by its row and column definitions.
        ''' </summary>
        Public Property LayoutMode As Utils.LayoutMode
        Public Property GroupBordersVisible As Boolean = True
        Public Property EnableIndentsWithoutBorders As DefaultBoolean
        Public Property Padding As Utils.Padding
        Public ReadOnly Property OptionsTableLayoutGroup As New OptionsTableLayoutGroup
    End Class

    ''' <summary>
    ''' Places the controls of Root's items (its children) where the items are, and paints the groups'
    ''' frames and headers and the items' captions.
    ''' </summary>
    Public Class LayoutControl
        Inherits System.Windows.Forms.Control
        Implements ISupportInitialize

        Private Const HeaderHeight As Integer = 22
        Private ReadOnly _frames As New List(Of (Bounds As Rectangle, Caption As String))
        Private ReadOnly _captions As New List(Of (Bounds As Rectangle, Caption As String))

        ''' <summary>
        ''' AllowCustomization is only stored, and this stub offers no run-time customization,
        ''' unlike DevExpress.
        ''' </summary>
        Public Property AllowCustomization As Boolean = True
        Public Property Root As LayoutControlGroup

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            DoubleBuffered = True
        End Sub

        Private _scale As New SizeF(1, 1) ' what the form's automatic scaling has done to the children

        Private Sub Arrange()
            _frames.Clear()
            _captions.Clear()
            If Root IsNot Nothing Then Place(Root, Point.Empty)
            Invalidate()
        End Sub

        Private Function Scaled(r As Rectangle) As Rectangle
            Return Rectangle.Round(New RectangleF(r.X * _scale.Width, r.Y * _scale.Height, r.Width * _scale.Width, r.Height * _scale.Height))
        End Function

        ''' <summary>The children scale themselves; the painted frames and captions follow them.</summary>
        Protected Overrides Sub ScaleControl(factor As SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            _scale = New SizeF(_scale.Width * factor.Width, _scale.Height * factor.Height)
            Invalidate()
        End Sub

        Private Sub Place(item As BaseLayoutItem, origin As Point)
            Dim bounds As New Rectangle(origin + New Size(item.Location), item.Size)
            Dim group = TryCast(item, LayoutControlGroup)
            If group IsNot Nothing Then
                Dim inner As New Point(bounds.X + group.Padding.Left, bounds.Y + group.Padding.Top)
                If group.GroupBordersVisible Then
                    _frames.Add((bounds, If(group.TextVisible, group.Text, "")))
                    inner.Offset(1, HeaderHeight)
                End If
                For Each child In group.Items
                    Place(child, inner)
                Next
                Return
            End If
            Dim controlItem = TryCast(item, LayoutControlItem)
            If controlItem?.Control Is Nothing Then Return
            Dim x = bounds.X + 2
            If controlItem.TextVisible AndAlso controlItem.Text <> "" Then
                Dim width = Math.Max(controlItem.TextSize.Width, TextRenderer.MeasureText(controlItem.Text, Font).Width)
                _captions.Add((New Rectangle(x, bounds.Y, width, bounds.Height), controlItem.Text))
                x += width + 5
            End If
            controlItem.Control.Bounds = Scaled(New Rectangle(x, bounds.Y + 2, Math.Max(0, bounds.Right - 2 - x), Math.Max(0, bounds.Height - 4)))
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Const Flags = TextFormatFlags.Left Or TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis
            Using bold As New Font(Font, FontStyle.Bold)
                For Each frame In _frames
                    Dim header = Scaled(New Rectangle(frame.Bounds.X, frame.Bounds.Y, frame.Bounds.Width, HeaderHeight - 2))
                    e.Graphics.FillRectangle(SystemBrushes.ControlLight, header)
                    ControlPaint.DrawBorder(e.Graphics, Scaled(frame.Bounds), SystemColors.ControlDark, ButtonBorderStyle.Solid)
                    TextRenderer.DrawText(e.Graphics, frame.Caption, bold, Rectangle.Inflate(header, -6, 0), ForeColor, Flags)
                Next
            End Using
            For Each caption In _captions
                TextRenderer.DrawText(e.Graphics, caption.Caption, Font, Scaled(caption.Bounds), ForeColor, Flags)
            Next
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        ''' <summary>
        ''' Items are placed only here, once. Unlike DevExpress, the layout does not follow later
        ''' changes to the items or a resizing of the control.
        ''' </summary>
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Arrange()
        End Sub
    End Class

End Namespace
