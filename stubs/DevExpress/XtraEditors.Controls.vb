' Stand-in for the DevExpress WinForms controls: DevExpress.XtraEditors.Controls (editor buttons, radio items).
Imports DevExpress.Utils

Namespace DevExpress.XtraEditors.Controls

    Public Enum ButtonPredefines
        Ellipsis
        Glyph
        Combo
        Search
        Clear
        Close
        Delete
    End Enum

    Public Enum EditValueChangedFiringMode
        [Default]
    End Enum

    Public Class EditorButtonImageOptions
        Inherits ImageOptions
    End Class

    ''' <summary>A button on the right of a ButtonEdit; pressing it raises the editor's ButtonClick.</summary>
    Public Class EditorButton
        Public Sub New()
            Me.New(ButtonPredefines.Ellipsis)
        End Sub

        Public Sub New(kind As ButtonPredefines)
            Me.Kind = kind
        End Sub

        ''' <summary>
        ''' Width, isLeft, image, appearances, tool tip, tag and super tip are dropped in this stub,
        ''' so each button sits on the right, unlike DevExpress, where isLeft puts it on the left.
        ''' </summary>
        Public Sub New(kind As ButtonPredefines, caption As String, width As Integer, enabled As Boolean, visible As Boolean,
                       isLeft As Boolean, imageOptions As EditorButtonImageOptions, shortcut As KeyShortcut,
                       appearance As AppearanceObject, appearanceHovered As AppearanceObject,
                       appearancePressed As AppearanceObject, appearanceDisabled As AppearanceObject,
                       toolTip As String, tag As Object, superTip As Object, toolTipAnchor As ToolTipAnchor)
            Me.New(kind)
            Me.Caption = caption
            Me.Enabled = enabled
            Me.Visible = visible
            Me.Shortcut = shortcut
        End Sub

        Public ReadOnly Property Kind As ButtonPredefines
        Public ReadOnly Property Caption As String = ""
        Public ReadOnly Property Enabled As Boolean = True
        Public ReadOnly Property Visible As Boolean = True
        Public ReadOnly Property Shortcut As KeyShortcut
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class

    Public Delegate Sub ButtonPressedEventHandler(sender As Object, e As ButtonPressedEventArgs)

    ''' <summary>One choice of a RadioGroup: EditValue becomes Value when it is chosen.</summary>
    Public Class RadioGroupItem
        Public Sub New(value As Object, description As String)
            Me.Value = value
            Me.Description = description
        End Sub

        Public ReadOnly Property Value As Object
        Public ReadOnly Property Description As String
    End Class

End Namespace
