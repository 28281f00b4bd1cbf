' Stand-in for the DevExpress WinForms controls: DevExpress.Utils (shortcuts, appearances, formats, enums).
Imports System.Collections.ObjectModel

Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Enum GroupStyle
        [Default]
        Light
        Title
        Card
    End Enum

    Public Enum HorzAlignment
        [Default]
        Near
        Far
    End Enum

    Public Enum VertAlignment
        [Default]
        Center
    End Enum

    Public Enum ToolTipAnchor
        [Default]
    End Enum

    ''' <summary>A key combination that presses an editor button.</summary>
    Public Class KeyShortcut
        Public Sub New(key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
    End Class

    ''' <summary>How a value is shown: FormatString applies when FormatType is Numeric.</summary>
    Public Class FormatInfo
        Public Property FormatString As String = ""
        Public Property FormatType As FormatType
    End Class

    ''' <summary>An image the designer gives a control; the control hears when it changes.</summary>
    Public Class ImageOptions
        Friend Changed As Action
        Private _image As Image

        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    Public Class AppearanceOptions
        Public Property UseTextOptions As Boolean
    End Class

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
    End Class

    Public Class AppearanceObject
        Public ReadOnly Property Options As New AppearanceOptions
        Public ReadOnly Property TextOptions As New TextOptions
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    ''' <summary>
    ''' The collections the designer fills with AddRange; the owner hears of every change (not part of
    ''' DevExpress, the common base of this stand-in's collections).
    ''' </summary>
    Public Class ItemCollection(Of T)
        Inherits Collection(Of T)

        Friend Changed As Action

        Public Sub AddRange(values As T())
            For Each value As T In values
                Items.Add(value)
                OnItemAdded(value)
            Next
            Changed?.Invoke()
        End Sub

        Friend Overridable Sub OnItemAdded(item As T)
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As T)
            MyBase.InsertItem(index, item)
            OnItemAdded(item)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            Changed?.Invoke()
        End Sub

        Protected Overrides Sub SetItem(index As Integer, item As T)
            MyBase.SetItem(index, item)
            OnItemAdded(item)
            Changed?.Invoke()
        End Sub
    End Class

    ''' <summary>Value comparison shared by the editors (0 and CShort(0) are the same value).</summary>
    Friend Module Values
        Friend Function Same(a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then Return a Is Nothing AndAlso b Is Nothing
            If IsNumber(a) AndAlso IsNumber(b) Then Return Convert.ToDecimal(a) = Convert.ToDecimal(b)
            Return a.Equals(b)
        End Function

        Private Function IsNumber(v As Object) As Boolean
            Select Case Type.GetTypeCode(v.GetType())
                Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                     TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                    Return True
            End Select
            Return False
        End Function
    End Module

End Namespace
