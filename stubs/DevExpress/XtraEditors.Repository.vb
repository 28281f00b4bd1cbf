' Stand-in for the DevExpress WinForms controls: DevExpress.XtraEditors.Repository (the editors' Properties).
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository

    ''' <summary>
    ''' What the designer sets on an editor's Properties. A change that the user would see is handed to
    ''' the owning editor at once, or at EndInit while the designer is still filling it in.
    ''' </summary>
    Public Class RepositoryItem
        Implements ISupportInitialize

        Friend Owner As BaseEdit
        Private _initCount As Integer

        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property AutoHeight As Boolean = True

        Protected Sub OnChanged()
            If _initCount = 0 Then Owner?.ApplyProperties()
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _initCount += 1
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            If _initCount > 0 Then _initCount -= 1
            OnChanged()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem

        Private _maxLength As Integer
        Private _nullText As String = ""
        Private _password As Boolean

        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo

        Public Property MaxLength As Integer
            Get
                Return _maxLength
            End Get
            Set(value As Integer)
                _maxLength = value
                OnChanged()
            End Set
        End Property

        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property UseSystemPasswordChar As Boolean
            Get
                Return _password
            End Get
            Set(value As Boolean)
                _password = value
                OnChanged()
            End Set
        End Property

        Friend ReadOnly Property IsNumeric As Boolean
            Get
                Return DisplayFormat.FormatType = FormatType.Numeric OrElse EditFormat.FormatType = FormatType.Numeric
            End Get
        End Property
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit

        Public Sub New()
            Buttons.Changed = AddressOf OnChanged
        End Sub

        Public ReadOnly Property Buttons As New ItemCollection(Of EditorButton)
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemButtonEdit

        ''' <summary>
        ''' This is a plain button-edit item in this stub, unlike DevExpress, where
        ''' CalendarTimeProperties is a RepositoryItemTimeEdit.
        ''' </summary>
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemButtonEdit
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit

        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
    End Class

    ''' <summary>The list a LookUpEdit offers: the rows of DataSource, keyed by ValueMember, shown by DisplayMember.</summary>
    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemButtonEdit

        Private _dataSource As Object
        Private _valueMember As String = ""
        Private _displayMember As String = ""

        Public Property DataSource As Object
            Get
                Return _dataSource
            End Get
            Set(value As Object)
                _dataSource = value
                OnChanged()
            End Set
        End Property

        Public Property ValueMember As String
            Get
                Return _valueMember
            End Get
            Set(value As String)
                _valueMember = If(value, "")
                OnChanged()
            End Set
        End Property

        Public Property DisplayMember As String
            Get
                Return _displayMember
            End Get
            Set(value As String)
                _displayMember = If(value, "")
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem

        Private _caption As String = ""

        ''' <summary>
        ''' These three are set without OnChanged in this stub, so a change after loading is not
        ''' handed to the editor until another property changes, unlike DevExpress, which updates
        ''' the editor at once.
        ''' </summary>
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property ContentAlignment As HorzAlignment
        Public Property GlyphAlignment As HorzAlignment

        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "")
                OnChanged()
            End Set
        End Property
    End Class

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem

        Public Sub New()
            Items.Changed = AddressOf OnChanged
        End Sub

        Public ReadOnly Property Items As New ItemCollection(Of RadioGroupItem)
    End Class

End Namespace
