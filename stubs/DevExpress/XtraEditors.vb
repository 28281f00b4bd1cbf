' Stand-in for the DevExpress WinForms controls: DevExpress.XtraEditors (form, editors, labels, groups, buttons).
Imports System.ComponentModel
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors

    Public Enum ImageAlignToText
        None
        TopCenter
    End Enum

    ''' <summary>A Form whose bar managers' item shortcuts (F2, Esc...) press their items.</summary>
    Public Class XtraForm
        Inherits Form

        Friend ReadOnly BarManagers As New List(Of XtraBars.BarManager)
        Public ReadOnly Property IconOptions As New ImageOptions

        Public Sub New()
            IconOptions.Changed = AddressOf SetIconFromImage
        End Sub

        Private Sub SetIconFromImage()
            If IconOptions.Image Is Nothing Then Return
            Try
                Using bmp As New Bitmap(IconOptions.Image, 16, 16)
                    Icon = Icon.FromHandle(bmp.GetHicon())
                End Using
            Catch ex As Exception When TypeOf ex Is NotImplementedException OrElse TypeOf ex Is ArgumentException OrElse TypeOf ex Is ExternalException
                ' The platform cannot make an icon from a bitmap: the form keeps its own icon.
            End Try
        End Sub

        Private Function PressShortcut(keyData As Keys) As Boolean
            Return BarManagers.Any(Function(manager) manager.PressShortcut(keyData))
        End Function

        Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean
            Return PressShortcut(keyData) OrElse MyBase.ProcessCmdKey(msg, keyData)
        End Function

        ''' <summary>
        ''' A key that reaches a control without the message loop's pre-processing (Application.DoEvents
        ''' under Mono) still presses its bar item.
        ''' </summary>
        Protected Overrides Function ProcessKeyPreview(ByRef m As Message) As Boolean
            Const WM_KEYDOWN = &H100, WM_SYSKEYDOWN = &H104
            If (m.Msg = WM_KEYDOWN OrElse m.Msg = WM_SYSKEYDOWN) AndAlso
               PressShortcut(CType(m.WParam.ToInt32() And Keys.KeyCode, Keys) Or ModifierKeys) Then Return True
            Return MyBase.ProcessKeyPreview(m)
        End Function
    End Class

    ''' <summary>
    ''' The common base of the editors: a container around the WinForms control the user works with,
    ''' carrying EditValue, EditValueChanged and Enter-moves-to-the-next-control.
    ''' </summary>
    Public MustInherit Class BaseEdit
        Inherits Control

        Public Event EditValueChanged As EventHandler

        Public Property EnterMoveNextControl As Boolean
        Public Property MenuManager As Object
        ''' <summary>
        ''' MenuManager and StyleController are only stored in this stub. DevExpress applies a
        ''' StyleController's appearance settings to the editor, and that does not happen here.
        ''' </summary>
        Public Property StyleController As Object

        Public MustOverride Property EditValue As Object

        ''' <summary>Shows what the editor's Properties now say.</summary>
        Friend MustOverride Sub ApplyProperties()

        Protected Sub New()
            SetStyle(ControlStyles.Selectable, False) ' the inner control takes the focus
        End Sub

        Protected Sub OnEditValueChanged()
            RaiseEvent EditValueChanged(Me, EventArgs.Empty)
        End Sub

        Protected Sub Host(inner As Control, Optional fill As Boolean = True)
            If fill Then inner.Dock = DockStyle.Fill
            Me.Controls.Add(inner)
            AddHandler inner.KeyDown, AddressOf InnerKeyDown
        End Sub

        Private Sub InnerKeyDown(sender As Object, e As KeyEventArgs)
            If e.KeyData = Keys.Enter AndAlso EnterMoveNextControl Then
                FindForm()?.SelectNextControl(DirectCast(sender, Control), True, True, True, True)
                e.Handled = True
                e.SuppressKeyPress = True
            End If
        End Sub

        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e)
            If Me.Controls.Count > 0 Then Me.Controls(0).Focus()
        End Sub
    End Class

    ''' <summary>
    ''' A text box. EditValue and Text stay in step: typed text becomes EditValue (a Decimal when the
    ''' format is numeric), and a value set from code is shown through DisplayFormat.
    ''' </summary>
    Public Class TextEdit
        Inherits BaseEdit

        Friend ReadOnly Box As New TextBox
        Private ReadOnly _properties As RepositoryItemTextEdit
        Private _value As Object
        Private _writing As Boolean  ' the box is being written from EditValue
        Private _nullShown As Boolean ' the box shows NullText for an empty value

        Public Sub New()
            Me.New(New RepositoryItemTextEdit)
        End Sub

        Friend Sub New(properties As RepositoryItemTextEdit)
            _properties = properties
            properties.Owner = Me
            Host(Box)
            AddHandler Box.TextChanged, AddressOf BoxTextChanged
            AddHandler Box.Enter, Sub() HideNullText()
            AddHandler Box.Leave, AddressOf BoxLeave
            Size = New Size(100, 20)
        End Sub

        Public ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return _properties
            End Get
        End Property

        Public Overrides Property Text As String
            Get
                If Box Is Nothing Then Return MyBase.Text
                Return If(_nullShown, "", Box.Text)
            End Get
            Set(value As String)
                If Box Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                HideNullText()
                Box.Text = If(value, "")
                If Not Box.Focused Then ShowNullText()
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                value = Normalize(value)
                Dim changed = Not Values.Same(value, _value)
                _value = value
                WriteBox()
                If Not Box.Focused Then ShowNullText()
                If changed Then OnEditValueChanged()
            End Set
        End Property

        ''' <summary>The value kept for one set from code.</summary>
        Friend Overridable Function Normalize(value As Object) As Object
            Return If(TypeOf value Is DBNull, Nothing, value)
        End Function

        ''' <summary>The value typed text stands for.</summary>
        Friend Overridable Function ParseText(text As String) As Object
            If Properties.IsNumeric Then
                If text.Trim() = "" Then Return Nothing
                Dim number As Decimal
                If Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, number) Then Return number
            End If
            Return text
        End Function

        ''' <summary>The text shown for a value.</summary>
        Friend Overridable Function FormatValue(value As Object) As String
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim format = Properties.DisplayFormat
            If format.FormatType = FormatType.Numeric AndAlso format.FormatString <> "" AndAlso
               TypeOf value Is IFormattable AndAlso Not TypeOf value Is String Then
                Return DirectCast(value, IFormattable).ToString(format.FormatString, CultureInfo.CurrentCulture)
            End If
            Return System.Convert.ToString(value, CultureInfo.CurrentCulture)
        End Function

        Private Sub WriteBox()
            HideNullText()
            _writing = True
            Try
                Box.Text = FormatValue(_value)
            Finally
                _writing = False
            End Try
        End Sub

        Private Sub BoxTextChanged(sender As Object, e As EventArgs)
            If _nullShown Then Return
            Dim changed = False
            If Not _writing Then
                Dim value = ParseText(Box.Text)
                If Not Values.Same(value, _value) Then
                    _value = value
                    changed = True
                End If
            End If
            OnTextChanged(EventArgs.Empty)
            If changed Then OnEditValueChanged()
        End Sub

        Private Sub BoxLeave(sender As Object, e As EventArgs)
            ' Leaving shows the value as formatted (a date or number typed half-way goes back to the value).
            If Not TypeOf _value Is String Then WriteBox()
            ShowNullText()
        End Sub

        Private Sub ShowNullText()
            If _nullShown OrElse _value IsNot Nothing OrElse Properties.NullText = "" OrElse Box.Text <> "" Then Return
            _nullShown = True
            Box.ForeColor = SystemColors.GrayText
            Box.Text = Properties.NullText
        End Sub

        Private Sub HideNullText()
            If Not _nullShown Then Return
            Box.Text = ""
            Box.ForeColor = SystemColors.WindowText
            _nullShown = False
        End Sub

        Friend Overrides Sub ApplyProperties()
            ' A MaxLength of 0 falls back to the text box's 32767-character cap in this stub,
            ' whereas DevExpress treats 0 as no limit.
            Box.MaxLength = If(Properties.MaxLength > 0, Properties.MaxLength, 32767)
            Box.UseSystemPasswordChar = Properties.UseSystemPasswordChar
            Box.TextAlign = If(Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left)
            If _value IsNot Nothing AndAlso Not TypeOf _value Is String Then WriteBox()
            If Not Box.Focused Then ShowNullText()
        End Sub
    End Class

    ''' <summary>A TextEdit with buttons on its right; a button (or its shortcut) raises ButtonClick.</summary>
    Public Class ButtonEdit
        Inherits TextEdit

        Public Event ButtonClick As ButtonPressedEventHandler
        Private ReadOnly _shown As New List(Of EditorButton)
        Private ReadOnly _buttons As New List(Of Button)

        Public Sub New()
            Me.New(New RepositoryItemButtonEdit)
        End Sub

        Friend Sub New(properties As RepositoryItemButtonEdit)
            MyBase.New(properties)
            AddHandler Box.KeyDown, AddressOf BoxKeyDown
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property

        ''' <summary>Presses button as a click would: ButtonClick is raised with this editor as sender.</summary>
        Public Sub PerformClick(button As EditorButton)
            OnButtonPressed(button)
        End Sub

        Protected Overridable Sub OnButtonPressed(button As EditorButton)
            RaiseEvent ButtonClick(Me, New ButtonPressedEventArgs(button))
        End Sub

        Private Sub BoxKeyDown(sender As Object, e As KeyEventArgs)
            For Each button In Properties.Buttons
                If button.Shortcut IsNot Nothing AndAlso button.Shortcut.Key <> Keys.None AndAlso button.Shortcut.Key = e.KeyData Then
                    e.Handled = True
                    e.SuppressKeyPress = True
                    PerformClick(button)
                    Return
                End If
            Next
        End Sub

        Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If _shown.SequenceEqual(Properties.Buttons) Then Return
            For Each old In _buttons
                Me.Controls.Remove(old)
                old.Dispose()
            Next
            _buttons.Clear()
            _shown.Clear()
            _shown.AddRange(Properties.Buttons)
            For Each editorButton In _shown
                If Not editorButton.Visible Then Continue For
                Dim pressed = editorButton
                Dim button As New Button With {
                    .Text = ButtonText(editorButton), .Dock = DockStyle.Right, .Width = 22, .TabStop = False,
                    .Enabled = editorButton.Enabled, .Padding = Padding.Empty, .Margin = Padding.Empty}
                AddHandler button.Click, Sub() PerformClick(pressed)
                _buttons.Add(button)
                Me.Controls.Add(button)
            Next
        End Sub

        Private Shared Function ButtonText(button As EditorButton) As String
            If button.Caption <> "" Then Return button.Caption
            Select Case button.Kind
                Case ButtonPredefines.Combo : Return "▼"
                Case ButtonPredefines.Clear, ButtonPredefines.Close, ButtonPredefines.Delete : Return "×"
                Case Else : Return "…"
            End Select
        End Function
    End Class

    ''' <summary>
    ''' A date box with a calendar behind its button. EditValue is a Date, or Nothing when no date is
    ''' given (EditValue = "" clears it, and the box then shows no text).
    ''' </summary>
    Public Class DateEdit
        Inherits ButtonEdit

        Public Sub New()
            MyBase.New(New RepositoryItemDateEdit)
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property

        Friend Overrides Function Normalize(value As Object) As Object
            If TypeOf value Is Date Then Return value
            If TypeOf value Is String Then Return ParseDate(DirectCast(value, String))
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return Nothing
            Return System.Convert.ToDateTime(value, CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return Nothing
            Return If(ParseDate(text), EditValue) ' not (yet) a date: the last date stays
        End Function

        Friend Overrides Function FormatValue(value As Object) As String
            ' Dates are shown in the short-date pattern whatever Properties.DisplayFormat says.
            ' DevExpress DateEdit formats the value through its DisplayFormat, whose default is
            ' also the short date.
            Return If(TypeOf value Is Date, DirectCast(value, Date).ToString("d", CultureInfo.CurrentCulture), "")
        End Function

        Private Shared Function ParseDate(text As String) As Object
            Dim day As Date
            If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, day) OrElse
               Date.TryParse(text, CultureInfo.InvariantCulture, DateTimeStyles.None, day) Then Return day
            Return Nothing
        End Function

        ' One calendar popup a box, made at its first use and kept: Mono's run loop goes on using a
        ' closed popup until the next click, so it is never disposed.
        Private calendar As MonthCalendar, popup As ToolStripDropDown

        Protected Overrides Sub OnButtonPressed(button As EditorButton)
            If popup Is Nothing Then
                calendar = New MonthCalendar With {.MaxSelectionCount = 1}
                popup = New ToolStripDropDown With {.Padding = Padding.Empty}
                popup.Items.Add(New ToolStripControlHost(calendar) With {.Margin = Padding.Empty, .Padding = Padding.Empty})
                AddHandler calendar.DateSelected,
                    Sub(sender, e)
                        EditValue = e.Start.Date
                        popup.Close()
                    End Sub
            End If
            calendar.SetDate(If(TypeOf EditValue Is Date, DirectCast(EditValue, Date), Date.Today))
            popup.Show(Me, New Point(0, Height))
        End Sub
    End Class

    ''' <summary>A number box with up and down buttons; EditValue is a Decimal.</summary>
    Public Class SpinEdit
        Inherits TextEdit

        Public Sub New()
            MyBase.New(New RepositoryItemSpinEdit)
            Dim arrows As New SpinButtons With {.Dock = DockStyle.Right, .Width = 16}
            AddHandler arrows.MouseDown, Sub(sender, e) Spin(If(e.Y < arrows.Height \ 2, 1, -1))
            AddHandler Box.KeyDown,
                Sub(sender, e)
                    If e.KeyData = Keys.Up OrElse e.KeyData = Keys.Down Then
                        Spin(If(e.KeyData = Keys.Up, 1, -1))
                        e.Handled = True
                    End If
                End Sub
            Me.Controls.Add(arrows)
            EditValue = 0D
        End Sub

        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property

        Private Sub Spin(delta As Integer)
            ' Each spin moves the value by exactly 1 with no clamping in this stub. DevExpress
            ' SpinEdit steps by its Increment setting, which is 1 by default.
            EditValue = CDec(EditValue) + delta
        End Sub

        ''' <summary>The up (upper half) and down (lower half) arrows.</summary>
        Private Class SpinButtons
            Inherits Control

            Public Sub New()
                SetStyle(ControlStyles.Selectable, False)
                SetStyle(ControlStyles.ResizeRedraw, True)
            End Sub

            Protected Overrides Sub OnPaint(e As PaintEventArgs)
                Dim half = Height \ 2
                ControlPaint.DrawScrollButton(e.Graphics, 0, 0, Width, half, ScrollButton.Up, ButtonState.Normal)
                ControlPaint.DrawScrollButton(e.Graphics, 0, half, Width, Height - half, ScrollButton.Down, ButtonState.Normal)
            End Sub
        End Class

        Friend Overrides Function Normalize(value As Object) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return 0D
            If TypeOf value Is String Then Return If(ParseNumber(DirectCast(value, String)), 0D)
            Return System.Convert.ToDecimal(value, CultureInfo.CurrentCulture)
        End Function

        Friend Overrides Function ParseText(text As String) As Object
            If text.Trim() = "" Then Return 0D
            Return If(ParseNumber(text), EditValue)
        End Function

        Private Shared Function ParseNumber(text As String) As Object
            Dim number As Decimal
            If Decimal.TryParse(text, NumberStyles.Number, CultureInfo.CurrentCulture, number) Then Return number
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' A drop-down list of the rows of Properties.DataSource: each shows its DisplayMember, and choosing
    ''' one makes its ValueMember the EditValue. A value not in the list shows nothing.
    ''' </summary>
    Public Class LookUpEdit
        Inherits BaseEdit

        Private ReadOnly Choices As New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList}
        Private _value As Object
        Private _filling As Boolean

        Public ReadOnly Property Properties As New RepositoryItemLookUpEdit

        Public Sub New()
            Properties.Owner = Me
            Host(Choices)
            AddHandler Choices.SelectedIndexChanged, AddressOf ListSelected
            Size = New Size(100, 20)
        End Sub

        Private Class Row
            Public Value As Object
            Public Display As String
            Public Overrides Function ToString() As String
                Return Display
            End Function
        End Class

        Public Overrides Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If TypeOf value Is DBNull Then value = Nothing
                Dim changed = Not Values.Same(value, _value)
                _value = value
                ShowValue()
                If changed Then
                    OnTextChanged(EventArgs.Empty)
                    OnEditValueChanged()
                End If
            End Set
        End Property

        Public Overrides Property Text As String
            Get
                Return If(Choices Is Nothing, MyBase.Text, Choices.Text)
            End Get
            Set(value As String)
                If Choices Is Nothing Then
                    MyBase.Text = value
                    Return
                End If
                Dim row = Choices.Items.Cast(Of Row)().FirstOrDefault(Function(r) r.Display = value)
                EditValue = row?.Value
            End Set
        End Property

        Private Sub ShowValue()
            _filling = True
            Try
                Choices.SelectedIndex = Choices.Items.Cast(Of Row)().ToList().FindIndex(Function(r) Values.Same(r.Value, _value))
            Finally
                _filling = False
            End Try
        End Sub

        Private Sub ListSelected(sender As Object, e As EventArgs)
            If _filling OrElse Choices.SelectedIndex < 0 Then Return
            Dim value = DirectCast(Choices.SelectedItem, Row).Value
            If Values.Same(value, _value) Then Return
            _value = value
            OnTextChanged(EventArgs.Empty)
            OnEditValueChanged()
        End Sub

        Friend Overrides Sub ApplyProperties()
            _filling = True
            Try
                Choices.Items.Clear()
                Dim source = Properties.DataSource
                If TypeOf source Is IListSource Then source = DirectCast(source, IListSource).GetList()
                If TypeOf source Is IEnumerable Then
                    For Each item In DirectCast(source, IEnumerable)
                        Choices.Items.Add(New Row With {
                            .Value = Member(item, Properties.ValueMember),
                            .Display = System.Convert.ToString(Member(item, Properties.DisplayMember), CultureInfo.CurrentCulture)})
                    Next
                End If
            Finally
                _filling = False
            End Try
            ShowValue()
        End Sub

        Private Shared Function Member(item As Object, name As String) As Object
            If name = "" Then Return item
            Dim field = TypeDescriptor.GetProperties(item).Find(name, True)
            Return field?.GetValue(item)
        End Function
    End Class

    ''' <summary>A check box; its caption is Properties.Caption, on the left of the box when GlyphAlignment is Far.</summary>
    Public Class CheckEdit
        Inherits BaseEdit

        Public Event CheckedChanged As EventHandler
        Private ReadOnly Box As New CheckBox
        Public ReadOnly Property Properties As New RepositoryItemCheckEdit

        Public Sub New()
            Properties.Owner = Me
            Host(Box)
            AddHandler Box.CheckedChanged, AddressOf BoxCheckedChanged
            Size = New Size(75, 20)
        End Sub

        Public Property Checked As Boolean
            Get
                Return Box.Checked
            End Get
            Set(value As Boolean)
                Box.Checked = value
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return Box.Checked
            End Get
            Set(value As Object)
                Box.Checked = value IsNot Nothing AndAlso Not TypeOf value Is DBNull AndAlso CBool(value)
            End Set
        End Property

        Private Sub BoxCheckedChanged(sender As Object, e As EventArgs)
            RaiseEvent CheckedChanged(Me, EventArgs.Empty)
            OnEditValueChanged()
        End Sub

        Friend Overrides Sub ApplyProperties()
            Box.Text = Properties.Caption
            Box.CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, ContentAlignment.MiddleLeft)
            Box.TextAlign = ContentAlignment.MiddleLeft
        End Sub
    End Class

    ''' <summary>
    ''' Radio buttons, one per Properties.Items entry, in a row. SelectedIndex and EditValue (the chosen
    ''' item's Value) stay in step both ways; a value no item has leaves none chosen.
    ''' </summary>
    Public Class RadioGroup
        Inherits BaseEdit

        Private ReadOnly _radios As New List(Of RadioButton)
        Private ReadOnly _shown As New List(Of RadioGroupItem)
        Private _value As Object
        Private _index As Integer = -1
        Private _writing As Boolean

        Public ReadOnly Property Properties As New RepositoryItemRadioGroup

        Public Sub New()
            Properties.Owner = Me
            Size = New Size(100, 24)
        End Sub

        Public Property SelectedIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property

        Public Overrides Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                If TypeOf value Is DBNull Then value = Nothing
                Dim changed = Not Values.Same(value, _value)
                _value = value
                ShowValue()
                If changed Then OnEditValueChanged()
            End Set
        End Property

        Private Sub ShowValue()
            _index = Properties.Items.ToList().FindIndex(Function(item) Values.Same(item.Value, _value))
            _writing = True
            Try
                For i = 0 To _radios.Count - 1
                    _radios(i).Checked = (i = _index)
                Next
            Finally
                _writing = False
            End Try
        End Sub

        Private Sub RadioCheckedChanged(sender As Object, e As EventArgs)
            Dim radio = DirectCast(sender, RadioButton)
            If _writing OrElse Not radio.Checked Then Return
            SelectedIndex = _radios.IndexOf(radio)
        End Sub

        Friend Overrides Sub ApplyProperties()
            If Not _shown.SequenceEqual(Properties.Items) Then
                For Each old In _radios
                    Me.Controls.Remove(old)
                    old.Dispose()
                Next
                _radios.Clear()
                _shown.Clear()
                _shown.AddRange(Properties.Items)
                For Each item In _shown
                    Dim radio As New RadioButton With {.Text = item.Description, .AutoSize = False}
                    AddHandler radio.CheckedChanged, AddressOf RadioCheckedChanged
                    _radios.Add(radio)
                    Host(radio, fill:=False)
                Next
                PerformLayout()
            End If
            ShowValue()
        End Sub

        Protected Overrides Sub OnLayout(levent As LayoutEventArgs)
            MyBase.OnLayout(levent)
            If _radios.Count = 0 Then Return
            Dim inner = Rectangle.Inflate(ClientRectangle, -2, -1)
            Dim rows = Math.Max(1, Math.Min(_radios.Count, inner.Height \ 24))
            Dim columns = CInt(Math.Ceiling(_radios.Count / rows))
            Dim width = inner.Width \ columns, height = inner.Height \ rows
            For i = 0 To _radios.Count - 1
                _radios(i).SetBounds(inner.X + (i Mod columns) * width, inner.Y + (i \ columns) * height, width, height)
            Next
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            ControlPaint.DrawBorder(e.Graphics, ClientRectangle, SystemColors.ControlDark, ButtonBorderStyle.Solid)
        End Sub
    End Class

    ''' <summary>A label; with AllowHtmlString its &lt;b&gt; tags are left out of the text shown.</summary>
    Public Class LabelControl
        Inherits Label

        Public Property AllowHtmlString As Boolean

        Public Sub New()
            AutoSize = True
        End Sub

        Public Overrides Property Text As String
            Get
                Return MyBase.Text
            End Get
            Set(value As String)
                ' The tags are removed when Text is set, so they are shown as plain text in this
                ' stub, whereas DevExpress renders them (a <b> run in bold). Stripping happens
                ' only in this setter, so AllowHtmlString has to be True before Text is assigned.
                ' In DevExpress that order does not matter.
                MyBase.Text = If(AllowHtmlString AndAlso value IsNot Nothing, Regex.Replace(value, "<[^>]+>", ""), value)
            End Set
        End Property
    End Class

    ''' <summary>A captioned frame around its controls.</summary>
    Public Class GroupControl
        Inherits GroupBox
        Implements ISupportInitialize

        ''' <summary>
        ''' CaptionImageOptions and GroupStyle are stored but change nothing drawn in this stub.
        ''' DevExpress shows the caption image in the group's header and draws the frame according
        ''' to GroupStyle.
        ''' </summary>
        Public ReadOnly Property CaptionImageOptions As New ImageOptions
        Public Property GroupStyle As GroupStyle

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>A horizontal line.</summary>
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize

        Public Sub New()
            SetStyle(ControlStyles.Selectable, False)
            SetStyle(ControlStyles.ResizeRedraw, True)
        End Sub

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim y = Height \ 2
            e.Graphics.DrawLine(SystemPens.ControlDark, Padding.Left, y, Width - Padding.Right - 1, y)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class SimpleButtonImageOptions
        Inherits ImageOptions

        Private _alignment As ImageAlignToText

        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _alignment
            End Get
            Set(value As ImageAlignToText)
                _alignment = value
                Changed?.Invoke()
            End Set
        End Property
    End Class

    ''' <summary>A button (PerformClick raises Click); ImageOptions puts an image on it.</summary>
    Public Class SimpleButton
        Inherits Button

        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions

        Public Sub New()
            ImageOptions.Changed = AddressOf ShowImage
        End Sub

        Private Sub ShowImage()
            Image = ImageOptions.Image
            If ImageOptions.ImageToTextAlignment = ImageAlignToText.TopCenter Then
                ImageAlign = ContentAlignment.TopCenter
                TextAlign = ContentAlignment.BottomCenter
                TextImageRelation = TextImageRelation.ImageAboveText
            Else
                TextImageRelation = TextImageRelation.ImageBeforeText
            End If
        End Sub
    End Class

End Namespace
