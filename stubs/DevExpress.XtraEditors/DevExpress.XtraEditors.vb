' Small stand-in for the DevExpress.XtraEditors namespace, written from the callers in this repository.
' Forms and simple controls derive from the matching Windows Forms control; each editor (BaseEdit) hosts the
' Windows Forms control that does its work, keeps EditValue and Text in step with it, applies its Properties
' (a repository item) and raises the events the user's actions call for.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.LookAndFeel

Namespace DevExpress.XtraEditors
    Public Enum LabelAutoSizeMode
        [Default] = 0
        None = 1
        Horizontal = 2
        Vertical = 3
    End Enum
    Public Enum LineLocation
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Center = 5
        Near = 6
        Far = 7
    End Enum
    Public Enum LabelLineOrientation
        [Default] = 0
        Horizontal = 1
        Vertical = 2
    End Enum
    Public Enum ImageLocation
        [Default] = 0
        TopCenter = 1
        TopLeft = 2
        TopRight = 3
        MiddleCenter = 4
        MiddleLeft = 5
        MiddleRight = 6
        BottomCenter = 7
        BottomLeft = 8
        BottomRight = 9
    End Enum
    Public Enum ImageAlignToText
        None = 0
        LeftTop = 1
        LeftCenter = 2
        LeftBottom = 3
        RightTop = 4
        RightCenter = 5
        RightBottom = 6
        TopLeft = 7
        TopCenter = 8
        TopRight = 9
        BottomLeft = 10
        BottomCenter = 11
        BottomRight = 12
    End Enum
    Public Enum DropDownArrowStyle
        [Default] = 0
        SplitButton = 1
        Show = 2
        Hide = 3
    End Enum
    Public Enum SplitFixedPanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum
    Public Enum SplitPanelVisibility
        Both = 0
        Panel1 = 1
        Panel2 = 2
    End Enum
    Public Enum FormShowMode
        [Default] = 0
        AfterInitialization = 1
    End Enum

    ''' Maps the DevExpress image and text positions to Windows Forms alignment.
    Friend NotInheritable Class Align
        Public Shared Function FromImageLocation(ByVal l As ImageLocation) As ContentAlignment
            Select Case l
                Case ImageLocation.TopCenter : Return ContentAlignment.TopCenter
                Case ImageLocation.TopLeft : Return ContentAlignment.TopLeft
                Case ImageLocation.TopRight : Return ContentAlignment.TopRight
                Case ImageLocation.MiddleCenter : Return ContentAlignment.MiddleCenter
                Case ImageLocation.MiddleRight : Return ContentAlignment.MiddleRight
                Case ImageLocation.BottomCenter : Return ContentAlignment.BottomCenter
                Case ImageLocation.BottomLeft : Return ContentAlignment.BottomLeft
                Case ImageLocation.BottomRight : Return ContentAlignment.BottomRight
                Case Else : Return ContentAlignment.MiddleLeft
            End Select
        End Function
        Public Shared Function FromTextOptions(ByVal t As TextOptions, ByVal def As ContentAlignment) As ContentAlignment
            If t.HAlignment = HorzAlignment.Default AndAlso t.VAlignment = VertAlignment.Default Then Return def
            Dim h As Integer = If(t.HAlignment = HorzAlignment.Center, 1, If(t.HAlignment = HorzAlignment.Far, 2, If(t.HAlignment = HorzAlignment.Near, 0, Log2(def) Mod 4)))
            Dim v As Integer = If(t.VAlignment = VertAlignment.Top, 0, If(t.VAlignment = VertAlignment.Bottom, 2, If(t.VAlignment = VertAlignment.Center, 1, Log2(def) \ 4)))
            Return CType(1 << (v * 4 + h), ContentAlignment)
        End Function
        Private Shared Function Log2(ByVal a As ContentAlignment) As Integer
            Dim i As Integer = 0, x As Integer = CInt(a)
            While x > 1 : x >>= 1 : i += 1 : End While
            Return i
        End Function
    End Class

    Public Class XtraForm
        Inherits Form
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' AllowFormSkin, FormBorderEffect, AllowMdiBar and ShowMdiChildCaptionInParentTitle are
        ''' only stored here, and nothing reads them. In DevExpress they change how the form and its
        ''' MDI children are drawn.
        ''' </summary>
        Public Property AllowFormSkin As Boolean = True
        Public Property FormBorderEffect As Integer
        Public Property AllowMdiBar As Boolean
        Public Property ShowMdiChildCaptionInParentTitle As Boolean
        Public Property IconOptions As New FormIconOptions(Me)
        ''' <summary>
        ''' Plain Text, so any HTML tags show literally in the caption. DevExpress's HtmlText
        ''' formats the caption from those tags.
        ''' </summary>
        Public Property HtmlText As String
            Get
                Return Text
            End Get
            Set(value As String)
                Text = value
            End Set
        End Property
    End Class
    Public Class FormIconOptions
        Private ReadOnly _f As Form
        Public Sub New(ByVal f As Form)
            _f = f
        End Sub
        Public Property Icon As Icon
            Get
                Return _f.Icon
            End Get
            Set(value As Icon)
                _f.Icon = value
            End Set
        End Property
        Public Property ShowIcon As Boolean
            Get
                Return _f.ShowIcon
            End Get
            Set(value As Boolean)
                _f.ShowIcon = value
            End Set
        End Property
        ''' <summary>
        ''' Image and SvgImage are only stored, unlike DevExpress, which shows either one as the
        ''' form's icon. Only Icon and ShowIcon reach the form here.
        ''' </summary>
        Public Property Image As Image
        Public Property SvgImage As Object
    End Class

    Public Class XtraUserControl
        Inherits UserControl
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject
    End Class

    ''' The common base of the DevExpress controls: a Windows Forms control with tool tips and a look and feel.
    Public Class BaseControl
        Inherits Control
        Private _tip As String, _tipController As ToolTipController
        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        ''' <summary>
        ''' ToolTipTitle, ToolTipIconType, SuperTip and AllowHtmlTextInToolTip are only stored, and
        ''' ShowTip passes just the plain ToolTip text. DevExpress also shows the title, the icon
        ''' and the super tip.
        ''' </summary>
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property SuperTip As SuperToolTip
        Public Property AllowHtmlTextInToolTip As DefaultBoolean
        Public Property ToolTip As String
            Get
                Return _tip
            End Get
            Set(value As String)
                _tip = value : ShowTip()
            End Set
        End Property
        Public Property ToolTipController As ToolTipController
            Get
                Return _tipController
            End Get
            Set(value As ToolTipController)
                _tipController = value : ShowTip()
            End Set
        End Property
        Private Sub ShowTip()
            Dim c = If(_tipController, ToolTipController.DefaultController)
            c.SetToolTip(Me, _tip)
            For Each child As Control In Controls : c.SetToolTip(child, _tip) : Next
        End Sub
        Protected Overrides Sub OnControlAdded(ByVal e As ControlEventArgs)
            MyBase.OnControlAdded(e)
            If Not String.IsNullOrEmpty(_tip) Then ShowTip()
        End Sub
    End Class

    ''' An editor: hosts the Windows Forms control that does the work and keeps EditValue in step with it.
    <DefaultEvent("EditValueChanged"), DefaultProperty("EditValue"), DefaultBindingProperty("EditValue")>
    Public Class BaseEdit
        Inherits BaseControl
        Private ReadOnly _props As RepositoryItem
        Private ReadOnly _inner As Control
        Private _value As Object
        Private _busy As Integer
        Private _errors As ErrorProvider
        Public Sub New()
            _props = CreateRepositoryItem()
            _props.SetOwner(Me)
            _inner = CreateInner()
            SetStyle(ControlStyles.Selectable, _inner Is Nothing)
            If _inner IsNot Nothing Then
                _inner.Dock = DockStyle.Fill
                Controls.Add(_inner)
                AddHandler _inner.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler _inner.KeyUp, Sub(s, e) OnKeyUp(e)
                AddHandler _inner.KeyPress, Sub(s, e) OnKeyPress(e)
                AddHandler _inner.Click, Sub(s, e) OnClick(e)
                AddHandler _inner.DoubleClick, Sub(s, e) OnDoubleClick(e)
                AddHandler _inner.MouseDown, Sub(s, e) OnMouseDown(e)
                AddHandler _inner.MouseUp, Sub(s, e) OnMouseUp(e)
                AddHandler _inner.MouseMove, Sub(s, e) OnMouseMove(e)
                AddHandler _inner.MouseEnter, Sub(s, e) OnMouseEnter(e)
                AddHandler _inner.MouseLeave, Sub(s, e) OnMouseLeave(e)
                AddHandler _inner.MouseWheel, Sub(s, e) OnMouseWheel(e)
                AddHandler _inner.GotFocus, Sub(s, e) OnGotFocus(e)
                AddHandler _inner.LostFocus, Sub(s, e) OnLostFocus(e)
            End If
        End Sub
        Protected Overridable Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItem
        End Function
        Protected Overridable Function CreateInner() As Control
            Return Nothing
        End Function
        ''' The Windows Forms control that does the editing.
        <Browsable(False)> Public ReadOnly Property InnerControl As Control
            Get
                Return _inner
            End Get
        End Property
        <DesignerSerializationVisibility(DesignerSerializationVisibility.Content)>
        Public ReadOnly Property Properties As RepositoryItem
            Get
                Return _props
            End Get
        End Property
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return _props.EditorTypeName
            End Get
        End Property
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 20)
            End Get
        End Property
        Protected ReadOnly Property IsUpdating As Boolean
            Get
                Return _busy > 0
            End Get
        End Property

        <Bindable(True), Browsable(False)>
        Public Overridable Property EditValue As Object
            Get
                Return _value
            End Get
            Set(value As Object)
                SetEditValue(value, True)
            End Set
        End Property
        Public Property OldEditValue As Object
        Public Property IsModified As Boolean
        ''' Sets the value, raising EditValueChanging (which may cancel) and EditValueChanged; shows it when asked.
        Protected Sub SetEditValue(ByVal value As Object, ByVal show As Boolean)
            If Object.Equals(_value, value) Then
                If show Then ShowValue()
                Return
            End If
            If _props.IsLoading Then
                ' While the designer initializes Properties (BeginInit .. EndInit) values are taken without events.
                _value = value : ShowValue() : Return
            End If
            Dim e As New ChangingEventArgs(_value, value)
            OnEditValueChanging(e)
            If e.Cancel Then
                ShowValue() : Return
            End If
            OldEditValue = _value : _value = e.NewValue : IsModified = True
            If show OrElse Not Object.Equals(value, e.NewValue) Then ShowValue()
            OnEditValueChanged(EventArgs.Empty)
        End Sub
        ''' Sets the value without events, as a default of the editor.
        Protected Sub InitEditValue(ByVal value As Object)
            _value = value
        End Sub
        ''' Writes the value into the inner control without feeding back.
        Protected Sub ShowValue()
            _busy += 1
            Try
                UpdateInner()
            Finally
                _busy -= 1
            End Try
        End Sub
        Protected Overridable Sub UpdateInner()
        End Sub
        ''' Takes a value the user entered in the inner control.
        Protected Sub UserValue(ByVal value As Object)
            If _busy = 0 Then SetEditValue(value, False)
        End Sub
        Protected Overridable Sub OnEditValueChanging(ByVal e As ChangingEventArgs)
            _props.RaiseEditValueChanging(Me, e)
        End Sub
        Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
            _props.RaiseEditValueChanged(Me, e)
        End Sub
        Public Event InvalidValue As InvalidValueExceptionEventHandler
        Public Custom Event EditValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler _props.EditValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler _props.EditValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                _props.RaiseEditValueChanged(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event EditValueChanging As ChangingEventHandler
            AddHandler(value As ChangingEventHandler)
                AddHandler _props.EditValueChanging, value
            End AddHandler
            RemoveHandler(value As ChangingEventHandler)
                RemoveHandler _props.EditValueChanging, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ChangingEventArgs)
                _props.RaiseEditValueChanging(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event ParseEditValue As ConvertEditValueEventHandler
            AddHandler(value As ConvertEditValueEventHandler)
                AddHandler _props.ParseEditValue, value
            End AddHandler
            RemoveHandler(value As ConvertEditValueEventHandler)
                RemoveHandler _props.ParseEditValue, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ConvertEditValueEventArgs)
                _props.RaiseParseEditValue(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event CustomDisplayText As CustomDisplayTextEventHandler
            AddHandler(value As CustomDisplayTextEventHandler)
                AddHandler _props.CustomDisplayText, value
            End AddHandler
            RemoveHandler(value As CustomDisplayTextEventHandler)
                RemoveHandler _props.CustomDisplayText, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CustomDisplayTextEventArgs)
            End RaiseEvent
        End Event

        <Bindable(True)>
        Public Overrides Property Text As String
            Get
                Return GetEditText()
            End Get
            Set(value As String)
                SetEditText(value)
            End Set
        End Property
        Protected Overridable Function GetEditText() As String
            Return _props.GetDisplayText(_value)
        End Function
        Protected Overridable Sub SetEditText(ByVal value As String)
            EditValue = value
        End Sub
        Public Overridable ReadOnly Property DisplayText As String
            Get
                Return _props.GetDisplayText(_value)
            End Get
        End Property
        Public Property ErrorText As String
            Get
                Return If(_errors Is Nothing, "", _errors.GetError(Me))
            End Get
            Set(value As String)
                ' The error shows as a Windows Forms ErrorProvider icon placed beside the editor,
                ' outside its bounds. DevExpress draws the error icon inside the editor's own box.
                If _errors Is Nothing Then _errors = New ErrorProvider With {.BlinkStyle = ErrorBlinkStyle.NeverBlink}
                _errors.SetError(Me, value)
            End Set
        End Property
        ''' <summary>
        ''' ErrorIcon and ErrorImageOptions are only stored. The ErrorProvider above always shows
        ''' its default icon, where DevExpress would show the image set here.
        ''' </summary>
        Public Property ErrorIcon As Image
        Public Property ErrorImageOptions As New EditorButtonImageOptions
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager
        Public Property EnterMoveNextControl As Boolean
        Public Property [ReadOnly] As Boolean
            Get
                Return _props.ReadOnly
            End Get
            Set(value As Boolean)
                _props.ReadOnly = value
            End Set
        End Property
        Public Overridable Property BorderStyle As BorderStyles
            Get
                Return _props.BorderStyle
            End Get
            Set(value As BorderStyles)
                _props.BorderStyle = value : ApplyProperties()
            End Set
        End Property
        Public ReadOnly Property IsEditorActive As Boolean
            Get
                Return ContainsFocus
            End Get
        End Property
        Public Function DoValidate() As Boolean
            Dim e As New CancelEventArgs
            OnValidating(e)
            If Not e.Cancel Then OnValidated(EventArgs.Empty)
            Return Not e.Cancel
        End Function
        Public Overridable Sub Reset()
            EditValue = Nothing
        End Sub
        ''' <summary>
        ''' Only raises KeyDown. The key is not passed on to the inner control, so no character is
        ''' typed, unlike DevExpress, where SendKey makes the editor process the key as if pressed.
        ''' </summary>
        Public Sub SendKey(ByVal e As KeyEventArgs)
            OnKeyDown(e)
        End Sub
        Public Sub SendMouse(ByVal e As MouseEventArgs)
            OnMouseDown(e)
        End Sub
        Public Overridable Sub SelectAll()
        End Sub
        ''' Applies the settings of Properties to the inner control; called whenever they change.
        Protected Friend Overridable Sub ApplyProperties()
            If _inner Is Nothing Then Return
            Dim a As AppearanceObject = If(Not Enabled, _props.AppearanceDisabled, If(_props.ReadOnly AndAlso _props.AppearanceReadOnly.Options.UseBackColor, _props.AppearanceReadOnly, _props.Appearance))
            _props.Appearance.ApplyTo(_inner)
            If a IsNot _props.Appearance Then a.ApplyTo(_inner)
            _inner.Enabled = _props.Enabled
            ShowValue()
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ApplyProperties()
        End Sub
        Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
            If _inner IsNot Nothing AndAlso Not _inner.Focused AndAlso _inner.CanFocus Then
                _inner.Focus()
            Else
                MyBase.OnGotFocus(e)
            End If
        End Sub
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e) : _props.RaiseEnter(Me, e)
        End Sub
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e) : _props.RaiseLeave(Me, e)
        End Sub
        ''' A Validating handler that cancels makes the value invalid: InvalidValue decides what follows.
        Protected Overrides Sub OnValidating(ByVal e As CancelEventArgs)
            MyBase.OnValidating(e) : _props.RaiseValidating(Me, e)
            If Not e.Cancel Then
                If _errors IsNot Nothing Then ErrorText = ""
                Return
            End If
            Dim iv As New InvalidValueExceptionEventArgs("Invalid Value", _value) With {.ExceptionMode = ExceptionMode.DisplayError}
            RaiseEvent InvalidValue(Me, iv)
            Select Case iv.ExceptionMode
                Case ExceptionMode.DisplayError : ErrorText = iv.ErrorText
                Case ExceptionMode.ThrowException : Throw New InvalidOperationException(iv.ErrorText)
                Case ExceptionMode.Ignore : e.Cancel = False : EditValue = OldEditValue
            End Select
        End Sub
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e) : _props.RaiseKeyDown(Me, e)
            If Not e.Handled AndAlso EnterMoveNextControl AndAlso e.KeyCode = Keys.Enter AndAlso e.Modifiers = Keys.None AndAlso Parent IsNot Nothing Then
                Parent.SelectNextControl(Me, True, True, True, True) : e.Handled = True
            End If
        End Sub
        Protected Overrides Sub OnKeyUp(ByVal e As KeyEventArgs)
            MyBase.OnKeyUp(e) : _props.RaiseKeyUp(Me, e)
        End Sub
        Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
            MyBase.OnKeyPress(e) : _props.RaiseKeyPress(Me, e)
        End Sub
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            MyBase.OnClick(e) : _props.RaiseClick(Me, e)
        End Sub
        Protected Overrides Sub OnDoubleClick(ByVal e As EventArgs)
            MyBase.OnDoubleClick(e) : _props.RaiseDoubleClick(Me, e)
        End Sub
        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            MyBase.OnMouseDown(e) : _props.RaiseMouseDown(Me, e)
        End Sub
        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            MyBase.OnMouseUp(e) : _props.RaiseMouseUp(Me, e)
        End Sub
        Protected Overrides Sub OnEnabledChanged(ByVal e As EventArgs)
            MyBase.OnEnabledChanged(e) : ApplyProperties()
        End Sub
        ''' A back colour set on the editor itself (not one taken from the parent) colours the inner control too.
        Public Overrides Property BackColor As Color
            Get
                Return MyBase.BackColor
            End Get
            Set(value As Color)
                MyBase.BackColor = value
                If _inner Is Nothing OrElse value.IsEmpty Then Return
                Try
                    _inner.BackColor = value
                Catch ex As ArgumentException
                End Try
            End Set
        End Property
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _errors IsNot Nothing Then _errors.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' A text editor over a Windows Forms TextBox (or another control with text).
    Public Class TextEdit
        Inherits BaseEdit
        Private _nullShown As Boolean
        Public Sub New()
            AddHandler InnerControl.TextChanged, AddressOf InnerTextChanged
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTextEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New TextBox With {.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
        Protected ReadOnly Property TextBox As TextBoxBase
            Get
                Return TryCast(InnerControl, TextBoxBase)
            End Get
        End Property
        Private Sub InnerTextChanged(ByVal sender As Object, ByVal e As EventArgs)
            If IsUpdating Then
                OnTextChanged(e) : Return
            End If
            _nullShown = False
            Dim ok As Boolean
            Dim v As Object = ParseText(InnerControl.Text, ok)
            If ok Then UserValue(v)
            OnTextChanged(e)
        End Sub
        ''' Reads typed text as a value: ParseEditValue handlers first, then the mask, then the type of the current value.
        Protected Overridable Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = True
            Dim e As New ConvertEditValueEventArgs(text)
            Properties.RaiseParseEditValue(Me, e)
            If e.Handled Then Return e.Value
            If Properties.Mask.MaskType <> DevExpress.XtraEditors.Mask.MaskType.None Then Return Properties.Mask.Parse(text, ok)
            Dim cur As Object = EditValue
            If text = "" AndAlso (cur Is Nothing OrElse IsDBNull(cur)) Then Return cur
            If cur IsNot Nothing AndAlso Not TypeOf cur Is String AndAlso Not IsDBNull(cur) AndAlso TypeOf cur Is IConvertible Then
                If text = "" Then Return Nothing
                Try
                    Return Convert.ChangeType(text, cur.GetType())
                Catch ex As Exception
                    Return text
                End Try
            End If
            Return text
        End Function
        Protected Function FormattedText(ByVal value As Object) As String
            Return Properties.GetDisplayText(If(ContainsFocus AndAlso (Properties.EditFormat.FormatType <> FormatType.None OrElse Properties.DisplayFormat.FormatType <> FormatType.None), Properties.EditFormat, Properties.DisplayFormat), value)
        End Function
        Protected Overrides Sub UpdateInner()
            Dim v As Object = EditValue
            Dim t As String = FormattedText(v)
            _nullShown = t = "" AndAlso (v Is Nothing OrElse IsDBNull(v)) AndAlso Properties.NullText <> "" AndAlso Not ContainsFocus AndAlso TypeOf InnerControl Is TextBoxBase
            If _nullShown Then t = Properties.NullText
            InnerControl.ForeColor = If(_nullShown, SystemColors.GrayText, If(Properties.Appearance.Options.UseForeColor AndAlso Not Properties.Appearance.ForeColor.IsEmpty, Properties.Appearance.ForeColor, ForeColor))
            If InnerControl.Text <> t Then InnerControl.Text = t
        End Sub
        Protected Overrides Function GetEditText() As String
            Return If(_nullShown, "", InnerControl.Text)
        End Function
        Protected Overrides Sub SetEditText(ByVal value As String)
            Dim ok As Boolean
            Dim v As Object = ParseText(value, ok)
            EditValue = If(ok, v, value)
        End Sub
        Protected Overrides Sub OnEnter(ByVal e As EventArgs)
            MyBase.OnEnter(e) : ShowValue()
        End Sub
        Protected Overrides Sub OnLeave(ByVal e As EventArgs)
            MyBase.OnLeave(e) : ShowValue()
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim p = Properties, tb = TryCast(InnerControl, TextBox)
            If tb IsNot Nothing Then
                ' A MaxLength of 0 becomes 32767, the TextBox default, so text here (MemoEdit
                ' included) is cut off at 32767 characters. In DevExpress, 0 means no limit.
                tb.MaxLength = If(p.MaxLength > 0, p.MaxLength, 32767)
                tb.ReadOnly = p.ReadOnly
                tb.PasswordChar = p.PasswordChar
                tb.UseSystemPasswordChar = p.UseSystemPasswordChar
                tb.CharacterCasing = p.CharacterCasing
                tb.HideSelection = p.HideSelection
                tb.BorderStyle = If(p.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
                tb.TextAlign = p.Appearance.TextOptions.GetHorizontalAlignment()
            End If
        End Sub
        Public Overrides Sub SelectAll()
            If TextBox IsNot Nothing Then TextBox.SelectAll()
        End Sub
        Public Sub [Select](ByVal start As Integer, ByVal length As Integer)
            If TextBox IsNot Nothing Then TextBox.Select(start, length)
        End Sub
        Public Sub DeselectAll()
            If TextBox IsNot Nothing Then TextBox.DeselectAll()
        End Sub
        Public Sub ScrollToCaret()
            If TextBox IsNot Nothing Then TextBox.ScrollToCaret()
        End Sub
        Public Sub Paste()
            If TextBox IsNot Nothing Then TextBox.Paste()
        End Sub
        Public Sub Copy()
            If TextBox IsNot Nothing Then TextBox.Copy()
        End Sub
        Public Sub Cut()
            If TextBox IsNot Nothing Then TextBox.Cut()
        End Sub
        Public Sub Undo()
            If TextBox IsNot Nothing Then TextBox.Undo()
        End Sub
        Public Property SelectionStart As Integer
            Get
                Return If(TextBox Is Nothing, 0, TextBox.SelectionStart)
            End Get
            Set(value As Integer)
                If TextBox IsNot Nothing Then TextBox.SelectionStart = value
            End Set
        End Property
        Public Property SelectionLength As Integer
            Get
                Return If(TextBox Is Nothing, 0, TextBox.SelectionLength)
            End Get
            Set(value As Integer)
                If TextBox IsNot Nothing Then TextBox.SelectionLength = value
            End Set
        End Property
        Public Property SelectedText As String
            Get
                Return If(TextBox Is Nothing, "", TextBox.SelectedText)
            End Get
            Set(value As String)
                If TextBox IsNot Nothing Then TextBox.SelectedText = value
            End Set
        End Property
        Public ReadOnly Property MaskBox As TextBoxBase
            Get
                Return TextBox
            End Get
        End Property
        Public ReadOnly Property CanUndo As Boolean
            Get
                Return TextBox IsNot Nothing AndAlso TextBox.CanUndo
            End Get
        End Property
    End Class

    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            ' Mono shrinks a docked multi-line TextBox to one line once its window exists; laying out again restores it.
            AddHandler InnerControl.SizeChanged, Sub() If IsHandleCreated AndAlso InnerControl.Height < ClientSize.Height - 2 Then BeginInvoke(New MethodInvoker(AddressOf PerformLayout))
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New TextBox With {.Multiline = True, .AutoSize = False, .AcceptsReturn = True, .ScrollBars = ScrollBars.Vertical, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 96)
            End Get
        End Property
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(InnerControl, TextBox)
            If tb Is Nothing Then Return
            tb.ScrollBars = Properties.ScrollBars : tb.WordWrap = Properties.WordWrap : tb.AcceptsReturn = Properties.AcceptsReturn : tb.AcceptsTab = Properties.AcceptsTab
        End Sub
        Public Property Lines As String()
            Get
                Return DirectCast(InnerControl, TextBox).Lines
            End Get
            Set(value As String())
                Text = String.Join(vbCrLf, value)
            End Set
        End Property
    End Class

    ''' A text editor with buttons beside the text.
    Public Class ButtonEdit
        Inherits TextEdit
        Private ReadOnly _bar As New FlowLayoutPanel With {.Dock = DockStyle.Right, .AutoSize = True, .AutoSizeMode = AutoSizeMode.GrowAndShrink, .WrapContents = False, .Padding = Padding.Empty, .Margin = Padding.Empty}
        Public Sub New()
            Controls.Add(_bar)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemButtonEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemButtonEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemButtonEdit)
            End Get
        End Property
        ''' True where the inner control shows its own drop-down or spin button.
        Protected Overridable ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return False
            End Get
        End Property
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If _bar Is Nothing Then Return
            Dim tb = TryCast(InnerControl, TextBox)
            ' Any style other than Standard only makes the text box read-only, and its text stays
            ' visible. DevExpress's HideTextEditor style removes the text box and leaves just the
            ' buttons.
            If tb IsNot Nothing Then tb.ReadOnly = Properties.ReadOnly OrElse Properties.TextEditStyle <> TextEditStyles.Standard
            _bar.SuspendLayout()
            For Each c As Control In _bar.Controls.Cast(Of Control).ToList() : c.Dispose() : Next
            For Each b As EditorButton In Properties.Buttons
                If Not b.Visible Then Continue For
                If InnerHasDropDown AndAlso {ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.SpinUp, ButtonPredefines.SpinDown, ButtonPredefines.Up, ButtonPredefines.Down}.Contains(b.Kind) Then Continue For
                Dim eb As EditorButton = b
                Dim btn As New EditorButtonControl With {.Text = b.DisplayCaption(), .Image = If(b.Image, b.ImageOptions.Image), .Enabled = b.Enabled AndAlso Not (Properties.ReadOnly AndAlso b.Kind = ButtonPredefines.Combo), .Tag = b, .Margin = Padding.Empty, .FlatStyle = FlatStyle.Flat, .TabStop = False, .Font = Font}
                btn.FlatAppearance.BorderColor = SystemColors.ControlDark
                btn.Size = New Size(If(b.Width > 0, b.Width, Math.Max(18, If(btn.Text = "", 0, TextRenderer.MeasureText(btn.Text, btn.Font).Width + 8) + If(btn.Image Is Nothing, 0, btn.Image.Width + 4))), Math.Max(16, Height))
                If b.ToolTip <> "" Then ToolTipController.DefaultController.SetToolTip(btn, b.ToolTip)
                AddHandler btn.MouseDown, Sub(s, e) If e.Button = MouseButtons.Left Then OnButtonPressed(New ButtonPressedEventArgs(eb))
                AddHandler btn.Click, Sub() OnClickButton(New ButtonPressedEventArgs(eb))
                _bar.Controls.Add(btn)
            Next
            _bar.ResumeLayout()
        End Sub
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e)
            If _bar IsNot Nothing Then
                For Each c As Control In _bar.Controls : c.Height = Math.Max(16, Height) : Next
            End If
        End Sub
        Protected Overridable Sub OnButtonPressed(ByVal e As ButtonPressedEventArgs)
            Properties.RaiseButtonPressed(Me, e)
        End Sub
        Protected Overridable Sub OnClickButton(ByVal e As ButtonPressedEventArgs)
            Properties.RaiseButtonClick(Me, e)
        End Sub
        ''' Clicks a button as the user would.
        Public Sub PerformClick(ByVal button As EditorButton)
            If button Is Nothing Then Return
            OnButtonPressed(New ButtonPressedEventArgs(button))
            OnClickButton(New ButtonPressedEventArgs(button))
        End Sub
        Public Custom Event ButtonClick As ButtonPressedEventHandler
            AddHandler(value As ButtonPressedEventHandler)
                AddHandler Properties.ButtonClick, value
            End AddHandler
            RemoveHandler(value As ButtonPressedEventHandler)
                RemoveHandler Properties.ButtonClick, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ButtonPressedEventArgs)
                Properties.RaiseButtonClick(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event ButtonPressed As ButtonPressedEventHandler
            AddHandler(value As ButtonPressedEventHandler)
                AddHandler Properties.ButtonPressed, value
            End AddHandler
            RemoveHandler(value As ButtonPressedEventHandler)
                RemoveHandler Properties.ButtonPressed, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ButtonPressedEventArgs)
                Properties.RaiseButtonPressed(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' The panel a drop-down shows its content in.
    Friend Class PopupPanel
        Inherits Panel
    End Class

    ''' The Windows Forms button of an editor button; draws the glyph of its kind.
    Friend Class EditorButtonControl
        Inherits Button
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim b = TryCast(Tag, EditorButton)
            If b IsNot Nothing AndAlso Text = "" AndAlso Image Is Nothing Then b.DrawGlyph(e.Graphics, ClientRectangle, Enabled)
        End Sub
    End Class

    ''' An editor with a drop-down: ShowPopup asks QueryPopUp, shows the popup and raises Popup; ClosePopup raises CloseUp and Closed.
    Public Class PopupBaseEdit
        Inherits ButtonEdit
        Private _drop As ToolStripDropDown
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupBase
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupBase)
            End Get
        End Property
        Public ReadOnly Property IsPopupOpen As Boolean
            Get
                Return _drop IsNot Nothing AndAlso _drop.Visible
            End Get
        End Property
        ''' The control the popup shows; Nothing where the inner control drops down by itself.
        Protected Overridable Function CreatePopupContent() As Control
            Return Nothing
        End Function
        Protected Overridable Sub OnPopupShowing()
        End Sub
        Protected Overridable Function GetPopupValue() As Object
            Return EditValue
        End Function
        Protected Overridable Sub PopupClosedInner(ByVal accept As Boolean)
        End Sub
        Public Overridable Sub ShowPopup()
            If Properties.ReadOnly OrElse IsPopupOpen Then Return
            Dim q As New CancelEventArgs
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then Return
            Dim content As Control = CreatePopupContent()
            If content IsNot Nothing Then
                OnPopupShowing()
                _drop = New ToolStripDropDown With {.AutoClose = Properties.CloseOnOuterMouseClick, .Padding = Padding.Empty}
                Dim wrap As New PopupPanel With {.Size = content.Size + New Size(2, 2), .Margin = Padding.Empty, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
                content.Dock = DockStyle.Fill
                wrap.Controls.Add(content)
                Dim host As New ToolStripControlHost(wrap) With {.Margin = Padding.Empty, .Padding = Padding.Empty, .AutoSize = False}
                host.Size = wrap.Size
                _drop.Items.Add(host)
                AddHandler _drop.Closed, Sub(s, e) OnPopupClosed(e.CloseReason <> ToolStripDropDownCloseReason.Keyboard)
                _drop.Show(Me, New Point(0, Height))
            Else
                ShowInnerDropDown(True)
            End If
            Properties.RaisePopup(Me, EventArgs.Empty)
        End Sub
        Private _fromCode As Boolean
        ''' The inner ComboBox of the editors that drop down by themselves; Nothing for the others.
        Protected ReadOnly Property Combo As ComboBox
            Get
                Return TryCast(InnerControl, ComboBox)
            End Get
        End Property
        ''' The user's drop-down of the inner ComboBox asks QueryPopUp and raises Popup; its closing ends the popup.
        Protected Sub HookInnerDropDown()
            AddHandler Combo.DropDown, AddressOf InnerDropDown
            AddHandler Combo.DropDownClosed, Sub() If Not IsUpdating Then FinishPopup(True, PopupCloseMode.Normal)
        End Sub
        Private Sub InnerDropDown(ByVal sender As Object, ByVal e As EventArgs)
            If _fromCode OrElse IsUpdating Then Return
            Dim q As New CancelEventArgs
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then
                BeginInvoke(New MethodInvoker(Sub() Combo.DroppedDown = False))
            Else
                Properties.RaisePopup(Me, EventArgs.Empty)
            End If
        End Sub
        Protected Overridable Sub ShowInnerDropDown(ByVal show As Boolean)
            If Combo Is Nothing Then Return
            _fromCode = True
            Try
                Combo.DroppedDown = show
            Finally
                _fromCode = False
            End Try
        End Sub
        Private Sub OnPopupClosed(ByVal accept As Boolean)
            Dim d = _drop
            _drop = Nothing
            If d IsNot Nothing Then
                For Each i As ToolStripItem In d.Items
                    Dim h = TryCast(i, ToolStripControlHost)
                    If h IsNot Nothing AndAlso h.Control.Controls.Count > 0 Then ReleasePopupContent(h.Control.Controls(0))
                    ' Mono's host disposes its control from the finalizer thread; it is disposed on this thread instead.
                    GC.SuppressFinalize(i)
                Next
                BeginInvoke(New MethodInvoker(AddressOf d.Dispose))
            End If
            FinishPopup(accept, If(accept, PopupCloseMode.Normal, PopupCloseMode.Cancel))
        End Sub
        ''' Takes the content out of the closed drop-down, which is then disposed without it.
        Protected Overridable Sub ReleasePopupContent(ByVal content As Control)
            If content.Parent IsNot Nothing Then content.Parent.Controls.Remove(content)
        End Sub
        ''' Raises CloseUp (whose handler may change or refuse the value) and Closed.
        Protected Sub FinishPopup(ByVal accept As Boolean, ByVal mode As PopupCloseMode)
            Dim e As New CloseUpEventArgs(GetPopupValue(), accept, mode)
            Properties.RaiseCloseUp(Me, e)
            If e.AcceptValue AndAlso accept Then EditValue = e.Value
            PopupClosedInner(e.AcceptValue AndAlso accept)
            Properties.RaiseClosed(Me, New ClosedEventArgs(mode))
        End Sub
        Public Overridable Sub ClosePopup()
            If _drop IsNot Nothing Then _drop.Close(ToolStripDropDownCloseReason.CloseCalled) Else ShowInnerDropDown(False)
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing AndAlso _drop IsNot Nothing Then
                Dim d = _drop
                _drop = Nothing
                d.Close() : d.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Sub
        Public Sub CancelPopup()
            If _drop IsNot Nothing Then _drop.Close(ToolStripDropDownCloseReason.Keyboard) Else ShowInnerDropDown(False)
        End Sub
        Protected Overrides Sub OnClickButton(ByVal e As ButtonPressedEventArgs)
            MyBase.OnClickButton(e)
            If e.Button.Kind = ButtonPredefines.Combo OrElse e.Button.Kind = ButtonPredefines.DropDown Then
                If IsPopupOpen Then ClosePopup() Else ShowPopup()
            End If
        End Sub
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyData = Properties.CloseUpKey.Key OrElse e.KeyData = (Keys.Alt Or Keys.Down)) AndAlso CreatePopupContent() IsNot Nothing Then
                ShowPopup() : e.Handled = True
            End If
        End Sub
        Public Custom Event QueryPopUp As CancelEventHandler
            AddHandler(value As CancelEventHandler)
                AddHandler Properties.QueryPopUp, value
            End AddHandler
            RemoveHandler(value As CancelEventHandler)
                RemoveHandler Properties.QueryPopUp, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CancelEventArgs)
                Properties.RaiseQueryPopUp(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event Popup As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.Popup, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.Popup, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaisePopup(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event CloseUp As CloseUpEventHandler
            AddHandler(value As CloseUpEventHandler)
                AddHandler Properties.CloseUp, value
            End AddHandler
            RemoveHandler(value As CloseUpEventHandler)
                RemoveHandler Properties.CloseUp, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As CloseUpEventArgs)
                Properties.RaiseCloseUp(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event Closed As ClosedEventHandler
            AddHandler(value As ClosedEventHandler)
                AddHandler Properties.Closed, value
            End AddHandler
            RemoveHandler(value As ClosedEventHandler)
                RemoveHandler Properties.Closed, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As ClosedEventArgs)
                Properties.RaiseClosed(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' A drop-down list over a Windows Forms ComboBox; the edit value is the chosen item.
    Public Class ComboBoxEdit
        Inherits PopupBaseEdit
        Public Sub New()
            AddHandler Combo.SelectedIndexChanged, AddressOf InnerIndexChanged
            HookInnerDropDown()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemComboBox
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New ComboBox With {.IntegralHeight = False}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemComboBox)
            End Get
        End Property
        Protected Overrides ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return True
            End Get
        End Property
        ''' The items the list shows and the value each stands for.
        Protected Overridable Function ListItems() As IList
            Return Properties.Items
        End Function
        Protected Overridable Function ItemValue(ByVal item As Object) As Object
            Return item
        End Function
        Private Sub InnerIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If IsUpdating Then Return
            Dim i As Integer = Combo.SelectedIndex
            Dim items = ListItems()
            If i >= 0 AndAlso i < items.Count Then UserValue(ItemValue(items(i)))
            Properties.RaiseSelectedIndexChanged(Me, e)
        End Sub
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            Dim items = ListItems()
            Dim i As Integer = Combo.SelectedIndex
            If i >= 0 AndAlso i < items.Count AndAlso Combo.GetItemText(items(i)) = text Then
                ok = True : Return ItemValue(items(i))
            End If
            Return MyBase.ParseText(text, ok)
        End Function
        Protected Function IndexOfValue(ByVal value As Object) As Integer
            Dim items = ListItems()
            For i As Integer = 0 To items.Count - 1
                If RepositoryItemLookUpEditBase.KeyEquals(ItemValue(items(i)), value) Then Return i
            Next
            Return -1
        End Function
        Protected Overrides Sub UpdateInner()
            Dim i As Integer = IndexOfValue(EditValue)
            If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
            If i < 0 AndAlso Combo.DropDownStyle <> ComboBoxStyle.DropDownList Then
                Dim t As String = FormattedText(EditValue)
                If Combo.Text <> t Then Combo.Text = t
            End If
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Combo Is Nothing Then Return
            Dim items = ListItems()
            Dim same As Boolean = Combo.Items.Count = items.Count
            If same Then
                For i As Integer = 0 To items.Count - 1
                    If Combo.Items(i) IsNot items(i) Then same = False : Exit For
                Next
            End If
            If Not same Then
                Combo.BeginUpdate()
                Combo.Items.Clear()
                For Each o In items : Combo.Items.Add(o) : Next
                Combo.EndUpdate()
                ShowValue()
            End If
            Dim style As ComboBoxStyle = If(Properties.TextEditStyle = TextEditStyles.Standard, ComboBoxStyle.DropDown, ComboBoxStyle.DropDownList)
            If Combo.DropDownStyle <> style Then Combo.DropDownStyle = style : ShowValue()
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            Combo.MaxLength = Properties.MaxLength
            Combo.Enabled = Properties.Enabled AndAlso Not Properties.ReadOnly
            Combo.FlatStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, FlatStyle.Flat, FlatStyle.Standard)
        End Sub
        Public Property SelectedIndex As Integer
            Get
                Return IndexOfValue(EditValue)
            End Get
            Set(value As Integer)
                Dim items = ListItems()
                EditValue = If(value >= 0 AndAlso value < items.Count, ItemValue(items(value)), Nothing)
            End Set
        End Property
        Public Property SelectedItem As Object
            Get
                Dim i As Integer = SelectedIndex
                Return If(i < 0, EditValue, ListItems()(i))
            End Get
            Set(value As Object)
                EditValue = If(value Is Nothing, Nothing, ItemValue(value))
            End Set
        End Property
        Public Custom Event SelectedIndexChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedIndexChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedIndexChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseSelectedIndexChanged(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event SelectedValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseSelectedIndexChanged(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' <summary>
    ''' Nothing in this class adds entered text to the items, unlike DevExpress, where a newly
    ''' entered value is put at the top of the list.
    ''' </summary>
    Public Class MRUEdit
        Inherits ComboBoxEdit
    End Class

    ''' <summary>
    ''' The inner ComboBox is not owner-drawn, so the items' images are never shown. DevExpress
    ''' draws each item's image beside its text.
    ''' </summary>
    Public Class ImageComboBoxEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemImageComboBox
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemImageComboBox
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemImageComboBox)
            End Get
        End Property
        Protected Overrides Function ListItems() As IList
            Return Properties.Items
        End Function
        Protected Overrides Function ItemValue(ByVal item As Object) As Object
            Return DirectCast(item, ImageComboBoxItem).Value
        End Function
        Public Shadows Property SelectedItem As ImageComboBoxItem
            Get
                Dim i As Integer = SelectedIndex
                Return If(i < 0, Nothing, Properties.Items(i))
            End Get
            Set(value As ImageComboBoxItem)
                EditValue = If(value Is Nothing, Nothing, value.Value)
            End Set
        End Property
    End Class

    Public Class FontEdit
        Inherits ComboBoxEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemFontEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemFontEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemFontEdit)
            End Get
        End Property
    End Class

    ''' A list of check boxes in a drop-down; the edit value is the checked values joined with the separator.
    Public Class CheckedComboBoxEdit
        Inherits PopupBaseEdit
        Private _list As CheckedListBox
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckedComboBoxEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckedComboBoxEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckedComboBoxEdit)
            End Get
        End Property
        Protected Overrides Function CreatePopupContent() As Control
            Properties.SetCheckedItems(EditValue)
            ' The list has no Select All item and no OK or Cancel buttons, both of which
            ' DevExpress shows by default. Here a click outside the drop-down closes it with a
            ' reason other than Keyboard, so the checks are accepted.
            _list = New CheckedListBox With {.CheckOnClick = True, .IntegralHeight = False, .BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle}
            For Each i As CheckedListBoxItem In Properties.Items : _list.Items.Add(i, i.Checked) : Next
            _list.Size = New Size(Math.Max(Width, 120), Math.Min(Properties.DropDownRows, Math.Max(1, Properties.Items.Count)) * (_list.ItemHeight + 2) + 6)
            Return _list
        End Function
        Protected Overrides Function GetPopupValue() As Object
            If _list Is Nothing Then Return EditValue
            For i As Integer = 0 To _list.Items.Count - 1 : DirectCast(_list.Items(i), CheckedListBoxItem).Checked = _list.GetItemChecked(i) : Next
            Return Properties.GetCheckedItems()
        End Function
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = False : Return EditValue
        End Function
        Public Sub CheckAll()
            For Each i As CheckedListBoxItem In Properties.Items : i.Checked = True : Next
            EditValue = Properties.GetCheckedItems()
        End Sub
        Public Sub UnCheckAll()
            For Each i As CheckedListBoxItem In Properties.Items : i.Checked = False : Next
            EditValue = Properties.GetCheckedItems()
        End Sub
        Public Sub SetEditValue(ByVal value As Object)
            EditValue = value
        End Sub
        Public Sub RefreshEditValue()
            EditValue = Properties.GetCheckedItems()
        End Sub
        Public Function GetCheckedValues() As List(Of Object)
            Properties.SetCheckedItems(EditValue)
            Return Properties.Items.GetCheckedValues()
        End Function
    End Class

    Public Class LookUpEditBase
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEditBase
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEditBase
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEditBase)
            End Get
        End Property
        Public Function GetSelectedDataRow() As Object
            Return Properties.GetDataSourceRowByKeyValue(EditValue)
        End Function
        Public Function GetColumnValue(ByVal fieldName As String) As Object
            Return ListSource.Field(GetSelectedDataRow(), fieldName)
        End Function
        Public Property ItemIndex As Integer
            Get
                Return Properties.GetDataSourceRowIndex(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value < 0, Nothing, Properties.GetKeyValue(value))
            End Set
        End Property
    End Class

    ''' A list from a data source over a Windows Forms ComboBox: it shows the DisplayMember, the edit value is the ValueMember.
    Public Class LookUpEdit
        Inherits LookUpEditBase
        Private _rows As IList
        Public Sub New()
            AddHandler Combo.SelectedIndexChanged, AddressOf InnerIndexChanged
            HookInnerDropDown()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemLookUpEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            ' DropDownList style means the user cannot type free text, and ParseText ignores text.
            ' DevExpress's LookUpEdit by default lets typing complete to a matching row.
            Return New ComboBox With {.DropDownStyle = ComboBoxStyle.DropDownList, .IntegralHeight = False}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemLookUpEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemLookUpEdit)
            End Get
        End Property
        Protected Overrides ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return True
            End Get
        End Property
        Private Function DisplayField() As String
            If Properties.DisplayMember <> "" Then Return Properties.DisplayMember
            Dim c = Properties.Columns.FirstOrDefault(Function(x) x.Visible)
            Return If(c Is Nothing, Properties.ValueMember, c.FieldName)
        End Function
        Private Sub InnerIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            If IsUpdating OrElse _rows Is Nothing Then Return
            Dim i As Integer = Combo.SelectedIndex
            UserValue(If(i < 0 OrElse i >= _rows.Count, Nothing, ListSource.Field(_rows(i), Properties.ValueMember)))
        End Sub
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = False : Return EditValue
        End Function
        Private Sub SourceChanged(ByVal sender As Object, ByVal e As ListChangedEventArgs)
            If e.ListChangedType <> ListChangedType.ItemChanged OrElse True Then
                If IsHandleCreated Then BeginInvoke(New MethodInvoker(AddressOf LoadRows)) Else LoadRows()
            End If
        End Sub
        ''' Fills the combo box with the display texts of the rows of the data source.
        Private Sub LoadRows()
            Dim old = TryCast(_rows, IBindingList)
            If old IsNot Nothing Then RemoveHandler old.ListChanged, AddressOf SourceChanged
            _rows = Properties.GetRows()
            Dim f As String = DisplayField()
            Combo.BeginUpdate()
            Combo.Items.Clear()
            ' Each row becomes one line of text in the ComboBox. DevExpress's LookUpEdit shows the
            ' visible columns as a grid with headers in its popup.
            For Each r In _rows : Combo.Items.Add(Properties.GetDisplayText(Properties.DisplayFormat, ListSource.Field(r, Properties.ValueMember))) : Next
            Combo.EndUpdate()
            Dim bl = TryCast(_rows, IBindingList)
            If bl IsNot Nothing Then AddHandler bl.ListChanged, AddressOf SourceChanged
            ShowValue()
        End Sub
        Protected Overrides Sub UpdateInner()
            If _rows Is Nothing Then Return
            Dim i As Integer = Properties.GetDataSourceRowIndex(EditValue)
            If i >= Combo.Items.Count Then i = -1
            If Combo.SelectedIndex <> i Then Combo.SelectedIndex = i
        End Sub
        Private _loadedFrom As Object, _loadedMembers As String
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Combo Is Nothing Then Return
            Dim members As String = Properties.ValueMember & "|" & DisplayField()
            If _rows Is Nothing OrElse _loadedFrom IsNot Properties.DataSource OrElse members <> _loadedMembers Then
                _loadedFrom = Properties.DataSource : _loadedMembers = members
                LoadRows()
            End If
            Combo.MaxDropDownItems = Math.Max(1, Properties.DropDownRows)
            Combo.Enabled = Properties.Enabled AndAlso Not Properties.ReadOnly
            If Properties.PopupWidth > 0 Then Combo.DropDownWidth = Math.Max(Properties.PopupWidth, Width)
        End Sub
        Protected Overrides Function GetEditText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function
        Protected Overrides Sub SetEditText(ByVal value As String)
            Dim k = Properties.GetKeyValueByDisplayText(value)
            If k IsNot Nothing Then EditValue = k
        End Sub
        Public Property ItemCount As Integer
            Get
                Return If(_rows Is Nothing, 0, _rows.Count)
            End Get
            Private Set(value As Integer)
            End Set
        End Property
    End Class

    ''' A date editor over a Windows Forms DateTimePicker; an empty value shows a blank box.
    Public Class DateEdit
        Inherits PopupBaseEdit
        Public Sub New()
            AddHandler Picker.ValueChanged, Sub() If Not IsUpdating AndAlso EditValue IsNot Nothing AndAlso Not IsDBNull(EditValue) OrElse Picker.Focused Then UserValue(KeepTime(Picker.Value))
            AddHandler Picker.CloseUp, Sub()
                                           If EditValue Is Nothing OrElse IsDBNull(EditValue) Then UserValue(KeepTime(Picker.Value))
                                           If Not IsUpdating Then FinishPopup(True, PopupCloseMode.Normal)
                                       End Sub
            AddHandler Picker.DropDown, Sub() Properties.RaisePopup(Me, EventArgs.Empty)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemDateEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New DateTimePicker With {.Format = DateTimePickerFormat.Custom}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemDateEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemDateEdit)
            End Get
        End Property
        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(InnerControl, DateTimePicker)
            End Get
        End Property
        Protected Overrides ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return True
            End Get
        End Property
        Private Function HasTime() As Boolean
            Dim f As String = PickerFormat()
            Return f.Contains("H") OrElse f.Contains("h") OrElse f.Contains("m")
        End Function
        Private Function KeepTime(ByVal d As Date) As Date
            Return If(HasTime(), d, d.Date)
        End Function
        Private Function PickerFormat() As String
            Dim m As String = Properties.Mask.EditMask
            If Properties.DisplayFormat.FormatType = FormatType.DateTime AndAlso Properties.DisplayFormat.FormatString <> "" AndAlso Not ContainsFocus Then m = Properties.DisplayFormat.FormatString
            Dim dtf = Globalization.CultureInfo.CurrentCulture.DateTimeFormat
            Select Case m
                Case "", "d" : Return dtf.ShortDatePattern
                Case "D" : Return dtf.LongDatePattern
                Case "g" : Return dtf.ShortDatePattern & " " & dtf.ShortTimePattern
                Case "G" : Return dtf.ShortDatePattern & " " & dtf.LongTimePattern
                Case "f" : Return dtf.LongDatePattern & " " & dtf.ShortTimePattern
                Case "F" : Return dtf.FullDateTimePattern
                Case "t" : Return dtf.ShortTimePattern
                Case "T" : Return dtf.LongTimePattern
                Case Else : Return m
            End Select
        End Function
        Protected Overrides Sub UpdateInner()
            Dim v As Object = EditValue
            If v Is Nothing OrElse IsDBNull(v) OrElse Not TypeOf v Is Date Then
                Picker.CustomFormat = " "
            Else
                Picker.CustomFormat = PickerFormat()
                Dim d As Date = CDate(v)
                If d < Picker.MinDate Then d = Picker.MinDate
                If d > Picker.MaxDate Then d = Picker.MaxDate
                If Picker.Value <> d Then Picker.Value = d
            End If
        End Sub
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = False : Return EditValue
        End Function
        Protected Overrides Function GetEditText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Picker Is Nothing Then Return
            Picker.Enabled = Properties.Enabled AndAlso Not Properties.ReadOnly
            Picker.MinDate = If(Properties.MinValue > DateTimePicker.MinimumDateTime, Properties.MinValue, DateTimePicker.MinimumDateTime)
            Picker.MaxDate = If(Properties.MaxValue > Picker.MinDate, Properties.MaxValue, DateTimePicker.MaximumDateTime)
        End Sub
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso (e.KeyCode = Keys.Delete OrElse e.KeyCode = Keys.Back) AndAlso Not Properties.ReadOnly AndAlso Properties.AllowNullInput <> DefaultBoolean.False Then
                EditValue = Nothing : e.Handled = True
            End If
        End Sub
        Public Property DateTime As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
        Public Property DateTimeOffset As DateTimeOffset
            Get
                Return New DateTimeOffset(DateTime)
            End Get
            Set(value As DateTimeOffset)
                DateTime = value.DateTime
            End Set
        End Property
    End Class

    Public Class TimeEdit
        Inherits ButtonEdit
        Public Sub New()
            AddHandler Picker.ValueChanged, Sub() UserValue(Picker.Value)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTimeEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New DateTimePicker With {.Format = DateTimePickerFormat.Custom, .ShowUpDown = True}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTimeEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTimeEdit)
            End Get
        End Property
        Protected ReadOnly Property Picker As DateTimePicker
            Get
                Return DirectCast(InnerControl, DateTimePicker)
            End Get
        End Property
        Protected Overrides ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = False : Return EditValue
        End Function
        Protected Overrides Sub UpdateInner()
            Dim v As Object = EditValue
            If TypeOf v Is TimeSpan Then v = Date.Today.Add(DirectCast(v, TimeSpan))
            If TypeOf v Is Date Then
                Picker.CustomFormat = If(Properties.Mask.EditMask = "" OrElse Properties.Mask.EditMask = "T", Globalization.CultureInfo.CurrentCulture.DateTimeFormat.LongTimePattern, If(Properties.Mask.EditMask = "t", Globalization.CultureInfo.CurrentCulture.DateTimeFormat.ShortTimePattern, Properties.Mask.EditMask))
                If CDate(v) >= DateTimePicker.MinimumDateTime Then Picker.Value = CDate(v)
            Else
                Picker.CustomFormat = " "
            End If
        End Sub
        Protected Overrides Function GetEditText() As String
            Return Properties.GetDisplayText(EditValue)
        End Function
        Public Property Time As Date
            Get
                Return If(TypeOf EditValue Is Date, CDate(EditValue), Date.MinValue)
            End Get
            Set(value As Date)
                EditValue = value
            End Set
        End Property
    End Class

    ''' A number editor over a Windows Forms NumericUpDown; the edit value is a Decimal.
    Public Class SpinEdit
        Inherits ButtonEdit
        Public Sub New()
            AddHandler Spin.ValueChanged, Sub() If Spin.Text <> "" Then UserValue(Spin.Value)
            InitEditValue(0D)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSpinEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New NumericUpDown With {.Minimum = Decimal.MinValue, .Maximum = Decimal.MaxValue}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSpinEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSpinEdit)
            End Get
        End Property
        Protected ReadOnly Property Spin As NumericUpDown
            Get
                Return DirectCast(InnerControl, NumericUpDown)
            End Get
        End Property
        Protected Overrides ReadOnly Property InnerHasDropDown As Boolean
            Get
                Return True
            End Get
        End Property
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            Dim d As Decimal
            If text = "" Then ok = True : Return Nothing
            ok = Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d)
            Return If(ok, Clamp(d), EditValue)
        End Function
        Private Function Clamp(ByVal d As Decimal) As Decimal
            Return Math.Min(Spin.Maximum, Math.Max(Spin.Minimum, d))
        End Function
        Protected Overrides Sub UpdateInner()
            Dim v As Object = EditValue
            If v Is Nothing OrElse IsDBNull(v) OrElse Not IsNumeric(v) Then
                Spin.Text = ""
            Else
                Dim d As Decimal = Clamp(CDec(v))
                If Spin.Value <> d OrElse Spin.Text = "" Then Spin.Value = d : Spin.Text = d.ToString("N" & Spin.DecimalPlaces).Replace(If(Spin.ThousandsSeparator, vbNullChar, Globalization.NumberFormatInfo.CurrentInfo.NumberGroupSeparator), "")
            End If
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Spin Is Nothing Then Return
            Dim p = Properties
            Dim limited As Boolean = p.MinValue <> 0D OrElse p.MaxValue <> 0D
            Spin.Minimum = If(limited, p.MinValue, Decimal.MinValue)
            Spin.Maximum = If(limited AndAlso p.MaxValue >= p.MinValue, p.MaxValue, Decimal.MaxValue)
            Spin.Increment = p.Increment
            Spin.ReadOnly = p.ReadOnly
            Dim places As Integer = 0
            Dim m As String = If(p.Mask.EditMask <> "", p.Mask.EditMask, p.DisplayFormat.FormatString)
            If m.Length >= 2 AndAlso "nNfF".Contains(m(0)) AndAlso Char.IsDigit(m(1)) Then places = CInt(Val(m.Substring(1))) Else If p.IsFloatValue AndAlso m = "" Then places = 2
            Spin.DecimalPlaces = places
            Spin.ThousandsSeparator = m.StartsWith("n", StringComparison.OrdinalIgnoreCase)
            ShowValue()
        End Sub
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing OrElse IsDBNull(EditValue) OrElse Not IsNumeric(EditValue), 0D, CDec(EditValue))
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
    End Class

    ''' A number editor: the text reads as a Decimal rounded to Precision.
    Public Class CalcEdit
        Inherits PopupBaseEdit
        ''' <summary>
        ''' No calculator drops down here. CreatePopupContent is not overridden and the inner
        ''' control is a TextBox, so ShowPopup shows nothing, though it still raises QueryPopUp and
        ''' Popup. DevExpress shows a calculator.
        ''' </summary>
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCalcEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCalcEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCalcEdit)
            End Get
        End Property
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            Dim e As New ConvertEditValueEventArgs(text)
            Properties.RaiseParseEditValue(Me, e)
            If e.Handled Then ok = True : Return e.Value
            If text.Trim() = "" Then ok = True : Return Nothing
            Dim d As Decimal
            ok = Decimal.TryParse(text, Globalization.NumberStyles.Any, Globalization.CultureInfo.CurrentCulture, d)
            Return If(ok, Math.Round(d, Math.Max(0, Math.Min(28, Properties.Precision))), EditValue)
        End Function
        Public Property Value As Decimal
            Get
                Return If(EditValue Is Nothing OrElse IsDBNull(EditValue) OrElse Not IsNumeric(EditValue), 0D, CDec(EditValue))
            End Get
            Set(value As Decimal)
                EditValue = value
            End Set
        End Property
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim tb = TryCast(InnerControl, TextBox)
            If tb IsNot Nothing AndAlso Properties.Appearance.TextOptions.HAlignment = HorzAlignment.Default Then tb.TextAlign = HorizontalAlignment.Right
        End Sub
        Public Event ValueChanged As EventHandler
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent ValueChanged(Me, e)
        End Sub
    End Class

    ''' Shows the control set in Properties.PopupControl as its drop-down.
    Public Class PopupContainerEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPopupContainerEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPopupContainerEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPopupContainerEdit)
            End Get
        End Property
        Protected Overrides Function CreatePopupContent() As Control
            Dim c = Properties.PopupControl
            If c Is Nothing Then Return Nothing
            c.OwnerEdit = Me
            If Properties.PopupFormSize.Width > 0 Then c.Size = Properties.PopupFormSize
            If c.Parent IsNot Nothing Then c.Parent.Controls.Remove(c)
            c.Visible = True
            Return c
        End Function
        Protected Overrides Sub ReleasePopupContent(ByVal content As Control)
            MyBase.ReleasePopupContent(content)
            content.Visible = False
        End Sub
        Protected Overrides Function GetPopupValue() As Object
            Dim e As New QueryResultValueEventArgs With {.Value = EditValue}
            Properties.RaiseQueryResultValue(Me, e)
            Return e.Value
        End Function
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            If Properties.TextEditStyle <> TextEditStyles.Standard Then ok = False : Return EditValue
            Return MyBase.ParseText(text, ok)
        End Function
        Public Custom Event QueryResultValue As QueryResultValueEventHandler
            AddHandler(value As QueryResultValueEventHandler)
                AddHandler Properties.QueryResultValue, value
            End AddHandler
            RemoveHandler(value As QueryResultValueEventHandler)
                RemoveHandler Properties.QueryResultValue, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As QueryResultValueEventArgs)
                Properties.RaiseQueryResultValue(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event QueryDisplayText As QueryDisplayTextEventHandler
            AddHandler(value As QueryDisplayTextEventHandler)
                AddHandler Properties.QueryDisplayText, value
            End AddHandler
            RemoveHandler(value As QueryDisplayTextEventHandler)
                RemoveHandler Properties.QueryDisplayText, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As QueryDisplayTextEventArgs)
                Properties.RaiseQueryDisplayText(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' The panel a PopupContainerEdit drops down; it stays hidden until then.
    Public Class PopupContainerControl
        Inherits PanelControl
        Public Property OwnerEdit As PopupContainerEdit
        Protected Overrides Sub OnParentChanged(ByVal e As EventArgs)
            MyBase.OnParentChanged(e)
            If Parent IsNot Nothing AndAlso Not TypeOf Parent Is PopupPanel Then Visible = False
        End Sub
    End Class

    ''' A one-line text whose drop-down edits the whole text in a memo.
    Public Class MemoExEdit
        Inherits PopupBaseEdit
        Private _memo As TextBox
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMemoExEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMemoExEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMemoExEdit)
            End Get
        End Property
        ''' <summary>
        ''' The drop-down is a bare multi-line TextBox without the OK and Cancel buttons of
        ''' DevExpress's MemoExEdit. Closing it by any means but the keyboard accepts the edited
        ''' text.
        ''' </summary>
        Protected Overrides Function CreatePopupContent() As Control
            _memo = New TextBox With {.Multiline = True, .AcceptsReturn = True, .ScrollBars = Properties.ScrollBars, .WordWrap = Properties.WordWrap, .ReadOnly = Properties.ReadOnly, .Text = Convert.ToString(EditValue)}
            _memo.Size = If(Properties.PopupFormSize.Width > 0, Properties.PopupFormSize, New Size(Math.Max(Width, 200), 120))
            Return _memo
        End Function
        Protected Overrides Function GetPopupValue() As Object
            Return If(_memo Is Nothing, EditValue, _memo.Text)
        End Function
    End Class

    ''' Shows its text as a link; a click raises OpenLink and, unless handled, opens the link.
    Public Class HyperLinkEdit
        Inherits ButtonEdit
        Public Sub New()
            AddHandler Link.LinkClicked, Sub() DoOpenLink()
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemHyperLinkEdit
        End Function
        ''' <summary>
        ''' A LinkLabel cannot be typed in, so the link can only be set from code or binding.
        ''' DevExpress's HyperLinkEdit is a text editor whose text the user can edit.
        ''' </summary>
        Protected Overrides Function CreateInner() As Control
            Return New LinkLabel With {.AutoSize = False, .TextAlign = ContentAlignment.MiddleLeft}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemHyperLinkEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemHyperLinkEdit)
            End Get
        End Property
        Protected ReadOnly Property Link As LinkLabel
            Get
                Return DirectCast(InnerControl, LinkLabel)
            End Get
        End Property
        Protected Overrides Sub UpdateInner()
            Dim t As String = If(String.IsNullOrEmpty(Properties.Caption), FormattedText(EditValue), Properties.Caption)
            If Link.Text <> t Then Link.Text = t
            If Not Properties.LinkColor.IsEmpty Then Link.LinkColor = Properties.LinkColor
        End Sub
        Protected Overrides Function GetEditText() As String
            Return FormattedText(EditValue)
        End Function
        Public Sub ShowBrowser()
            DoOpenLink()
        End Sub
        Private Sub DoOpenLink()
            Dim e As New OpenLinkEventArgs(EditValue)
            Properties.RaiseOpenLink(Me, e)
            If e.Handled OrElse e.EditValue Is Nothing OrElse IsDBNull(e.EditValue) OrElse Convert.ToString(e.EditValue) = "" Then Return
            Try
                Process.Start(New ProcessStartInfo(Convert.ToString(e.EditValue)) With {.UseShellExecute = True, .WindowStyle = Properties.BrowserWindowStyle})
            Catch ex As Exception
                XtraMessageBox.Show(ex.Message)
            End Try
        End Sub
        Public Custom Event OpenLink As OpenLinkEventHandler
            AddHandler(value As OpenLinkEventHandler)
                AddHandler Properties.OpenLink, value
            End AddHandler
            RemoveHandler(value As OpenLinkEventHandler)
                RemoveHandler Properties.OpenLink, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As OpenLinkEventArgs)
                Properties.RaiseOpenLink(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' A check box over a Windows Forms CheckBox; the edit value is ValueChecked, ValueUnchecked or ValueGrayed.
    Public Class CheckEdit
        Inherits BaseEdit
        Public Sub New()
            AddHandler Box.CheckStateChanged, Sub() UserValue(Properties.GetValueByState(Box.CheckState))
            AddHandler Box.CheckedChanged, Sub() UserValue(Properties.GetValueByState(Box.CheckState))
            InitEditValue(False)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemCheckEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New CheckBox With {.AutoCheck = True}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemCheckEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemCheckEdit)
            End Get
        End Property
        Protected ReadOnly Property Box As CheckBox
            Get
                Return DirectCast(InnerControl, CheckBox)
            End Get
        End Property
        Protected Overrides Sub UpdateInner()
            Dim s As CheckState = Properties.GetStateByValue(EditValue)
            If Box.CheckState <> s Then Box.CheckState = s
        End Sub
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            If Properties.GetStateByValue(OldEditValue) <> CheckState Then Properties.RaiseCheckedChanged(Me, e)
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Box Is Nothing Then Return
            Box.Text = Properties.Caption
            Box.ThreeState = Properties.AllowGrayed
            Box.AutoCheck = Not Properties.ReadOnly
            Box.CheckAlign = If(Properties.GlyphAlignment = HorzAlignment.Far, ContentAlignment.MiddleRight, If(Properties.GlyphAlignment = HorzAlignment.Center, ContentAlignment.MiddleCenter, ContentAlignment.MiddleLeft))
            Box.TextAlign = Align.FromTextOptions(Properties.Appearance.TextOptions, ContentAlignment.MiddleLeft)
        End Sub
        Protected Overrides Function GetEditText() As String
            Return Properties.Caption
        End Function
        Protected Overrides Sub SetEditText(ByVal value As String)
            Properties.Caption = value
        End Sub
        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
        Public Property CheckState As CheckState
            Get
                Return Properties.GetStateByValue(EditValue)
            End Get
            Set(value As CheckState)
                EditValue = Properties.GetValueByState(value)
            End Set
        End Property
        Public Overrides Sub Reset()
            Checked = False
        End Sub
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(75, 19)
            End Get
        End Property
        Public Custom Event CheckedChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.CheckedChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.CheckedChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseCheckedChanged(sender, e)
            End RaiseEvent
        End Event
        Public Custom Event CheckStateChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.CheckStateChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.CheckStateChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseCheckedChanged(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' Radio buttons for the items of Properties.Items; the edit value is the value of the chosen item.
    Public Class RadioGroup
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemRadioGroup
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New TableLayoutPanel With {.Padding = New Padding(2)}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemRadioGroup
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemRadioGroup)
            End Get
        End Property
        Protected ReadOnly Property Table As TableLayoutPanel
            Get
                Return DirectCast(InnerControl, TableLayoutPanel)
            End Get
        End Property
        Protected Friend Overrides Sub ApplyProperties()
            If Table Is Nothing Then Return
            Dim items = Properties.Items
            Dim cols As Integer = If(Properties.Columns > 0, Properties.Columns, Math.Max(1, items.Count))
            Dim rows As Integer = Math.Max(1, CInt(Math.Ceiling(items.Count / cols)))
            Table.SuspendLayout()
            For Each c As Control In Table.Controls.Cast(Of Control).ToList() : c.Dispose() : Next
            Table.ColumnStyles.Clear() : Table.RowStyles.Clear()
            Table.ColumnCount = cols : Table.RowCount = rows
            For i As Integer = 1 To cols : Table.ColumnStyles.Add(New ColumnStyle(SizeType.Percent, 100.0F / cols)) : Next
            For i As Integer = 1 To rows : Table.RowStyles.Add(New RowStyle(SizeType.Percent, 100.0F / rows)) : Next
            For i As Integer = 0 To items.Count - 1
                Dim index As Integer = i
                Dim rb As New RadioButton With {.Text = items(i).Description, .Enabled = items(i).Enabled AndAlso Properties.Enabled, .AutoCheck = Not Properties.ReadOnly, .Dock = DockStyle.Fill, .Margin = Padding.Empty, .Tag = items(i), .TabStop = True}
                AddHandler rb.CheckedChanged, Sub(s, e) If DirectCast(s, RadioButton).Checked Then UserValue(Properties.Items(index).Value)
                AddHandler rb.KeyDown, Sub(s, e) OnKeyDown(e)
                AddHandler rb.Click, Sub(s, e) OnClick(e)
                AddHandler rb.GotFocus, Sub(s, e) OnGotFocus(e)
                Table.Controls.Add(rb, i Mod cols, i \ cols)
            Next
            Table.ResumeLayout()
            MyBase.ApplyProperties()
        End Sub
        Protected Overrides Sub UpdateInner()
            Dim i As Integer = SelectedIndex
            For Each rb As RadioButton In Table.Controls.OfType(Of RadioButton)()
                Dim isSel As Boolean = rb.Tag Is If(i >= 0, Properties.Items(i), Nothing)
                If rb.Checked <> isSel Then rb.Checked = isSel
            Next
        End Sub
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            If Properties.Items.GetItemIndexByValue(OldEditValue) <> SelectedIndex Then Properties.RaiseSelectedIndexChanged(Me, e)
        End Sub
        Public Function GetItemRectangle(ByVal index As Integer) As Rectangle
            Dim rb = Table.Controls.OfType(Of RadioButton)().FirstOrDefault(Function(r) r.Tag Is If(index >= 0 AndAlso index < Properties.Items.Count, Properties.Items(index), Nothing))
            Return If(rb Is Nothing, Rectangle.Empty, rb.Bounds)
        End Function
        Public Property SelectedIndex As Integer
            Get
                Return Properties.Items.GetItemIndexByValue(EditValue)
            End Get
            Set(value As Integer)
                EditValue = If(value >= 0 AndAlso value < Properties.Items.Count, Properties.Items(value).Value, Nothing)
            End Set
        End Property
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(100, 96)
            End Get
        End Property
        Public Custom Event SelectedIndexChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.SelectedIndexChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.SelectedIndexChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseSelectedIndexChanged(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' A picture over a Windows Forms PictureBox; the edit value is an Image or, stored as bytes, a Byte().
    Public Class PictureEdit
        Inherits BaseEdit
        Public Sub New()
            Dim m As New ContextMenuStrip
            m.Items.Add("Cut", Nothing, Sub() If CopyImage() Then EditValue = Nothing)
            m.Items.Add("Copy", Nothing, Sub() CopyImage())
            m.Items.Add("Paste", Nothing, Sub() If Clipboard.ContainsImage() Then Image = Clipboard.GetImage())
            m.Items.Add("Delete", Nothing, Sub() EditValue = Nothing)
            m.Items.Add(New ToolStripSeparator)
            m.Items.Add("Load...", Nothing, Sub() LoadImage())
            m.Items.Add("Save...", Nothing, Sub() SaveImage())
            AddHandler m.Opening, Sub(s, e)
                                      If Not Properties.ShowMenu Then e.Cancel = True : Return
                                      For Each i As Integer In {0, 2, 3, 5} : m.Items(i).Enabled = Not Properties.ReadOnly : Next
                                      m.Items(1).Enabled = Image IsNot Nothing : m.Items(6).Enabled = Image IsNot Nothing
                                  End Sub
            Box.ContextMenuStrip = m
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemPictureEdit
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New PictureBox With {.SizeMode = PictureBoxSizeMode.CenterImage}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemPictureEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemPictureEdit)
            End Get
        End Property
        Protected ReadOnly Property Box As PictureBox
            Get
                Return DirectCast(InnerControl, PictureBox)
            End Get
        End Property
        Private Function CopyImage() As Boolean
            If Image Is Nothing Then Return False
            Clipboard.SetImage(Image) : Return True
        End Function
        Public Sub LoadImage()
            Using d As New OpenFileDialog With {.Filter = "Images|*.bmp;*.gif;*.jpg;*.jpeg;*.png;*.ico;*.tif;*.tiff|All files|*.*"}
                If d.ShowDialog(Me) = DialogResult.OK Then
                    Using s As New IO.FileStream(d.FileName, IO.FileMode.Open, IO.FileAccess.Read)
                        Image = New Bitmap(Image.FromStream(s))
                    End Using
                End If
            End Using
        End Sub
        Public Sub SaveImage()
            If Image Is Nothing Then Return
            Using d As New SaveFileDialog With {.Filter = "PNG|*.png|JPEG|*.jpg|Bitmap|*.bmp", .DefaultExt = "png"}
                If d.ShowDialog(Me) = DialogResult.OK Then Image.Save(d.FileName, If(d.FilterIndex = 2, Imaging.ImageFormat.Jpeg, If(d.FilterIndex = 3, Imaging.ImageFormat.Bmp, Imaging.ImageFormat.Png)))
            End Using
        End Sub
        Friend Shared Function ToImage(ByVal v As Object) As Image
            If TypeOf v Is Image Then Return DirectCast(v, Image)
            Dim b = TryCast(v, Byte())
            If b Is Nothing OrElse b.Length = 0 Then Return Nothing
            Try
                Using s As New IO.MemoryStream(b)
                    Return New Bitmap(Image.FromStream(s))
                End Using
            Catch ex As ArgumentException
                Return Nothing
            End Try
        End Function
        Protected Overrides Sub UpdateInner()
            Box.Image = ToImage(EditValue)
        End Sub
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Properties.RaiseImageChanged(Me, e)
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            If Box Is Nothing Then Return
            Select Case Properties.SizeMode
                Case PictureSizeMode.Stretch, PictureSizeMode.StretchHorizontal, PictureSizeMode.StretchVertical : Box.SizeMode = PictureBoxSizeMode.StretchImage
                Case PictureSizeMode.Zoom : Box.SizeMode = PictureBoxSizeMode.Zoom
                ' Squeeze is decided from the image and size at the time this runs. A later new
                ' image or resize alone does not decide again, whereas DevExpress applies Squeeze
                ' to whatever image is shown.
                Case PictureSizeMode.Squeeze : Box.SizeMode = If(Box.Image IsNot Nothing AndAlso (Box.Image.Width > Box.Width OrElse Box.Image.Height > Box.Height), PictureBoxSizeMode.Zoom, PictureBoxSizeMode.CenterImage)
                Case Else : Box.SizeMode = If(Properties.PictureAlignment = ContentAlignment.TopLeft, PictureBoxSizeMode.Normal, PictureBoxSizeMode.CenterImage)
            End Select
            Box.BorderStyle = If(Properties.BorderStyle = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
        End Sub
        Public Property Image As Image
            Get
                Return Box.Image
            End Get
            Set(value As Image)
                If Properties.PictureStoreMode = PictureStoreMode.ByteArray OrElse TypeOf EditValue Is Byte() Then
                    If value Is Nothing Then
                        EditValue = Nothing
                    Else
                        Using s As New IO.MemoryStream
                            value.Save(s, Imaging.ImageFormat.Png) : EditValue = s.ToArray()
                        End Using
                    End If
                Else
                    EditValue = value
                End If
            End Set
        End Property
        ''' <summary>
        ''' Only stored; no SVG image is drawn, unlike DevExpress.
        ''' </summary>
        Public Property SvgImage As Object
        Public Custom Event ImageChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.ImageChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.ImageChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseImageChanged(sender, e)
            End RaiseEvent
        End Event
    End Class

    ''' A progress bar over a Windows Forms ProgressBar; the edit value is the position.
    Public Class ProgressBarControl
        Inherits BaseEdit
        Public Sub New()
            InitEditValue(0)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemProgressBar
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemProgressBar)
            End Get
        End Property
        Protected ReadOnly Property Bar As ProgressBar
            Get
                Return DirectCast(InnerControl, ProgressBar)
            End Get
        End Property
        Protected Overrides Sub UpdateInner()
            Bar.Value = Math.Min(Bar.Maximum, Math.Max(Bar.Minimum, Position))
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            If Bar Is Nothing Then Return
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum) : Bar.Maximum = Properties.Maximum : Bar.Step = Properties.Step
            MyBase.ApplyProperties()
        End Sub
        Public Property Position As Integer
            Get
                Return If(EditValue Is Nothing OrElse IsDBNull(EditValue) OrElse Not IsNumeric(EditValue), Properties.Minimum, CInt(EditValue))
            End Get
            Set(value As Integer)
                EditValue = Math.Min(Properties.Maximum, Math.Max(Properties.Minimum, value))
            End Set
        End Property
        Public Sub PerformStep()
            Position += Properties.Step
        End Sub
        Public Sub Increment(ByVal value As Integer)
            Position += value
        End Sub
        Public Sub Decrement(ByVal value As Integer)
            Position -= value
        End Sub
        Public Sub ResetPosition()
            Position = Properties.Minimum
        End Sub
        Public Event PositionChanged As EventHandler
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent PositionChanged(Me, e)
        End Sub
    End Class

    Public Class MarqueeProgressBarControl
        Inherits BaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemMarqueeProgressBar
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New ProgressBar With {.Style = ProgressBarStyle.Marquee}
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemMarqueeProgressBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemMarqueeProgressBar)
            End Get
        End Property
        Protected Friend Overrides Sub ApplyProperties()
            MyBase.ApplyProperties()
            Dim b = TryCast(InnerControl, ProgressBar)
            If b Is Nothing Then Return
            b.MarqueeAnimationSpeed = If(Properties.Stopped, 0, Math.Max(1, Properties.MarqueeAnimationSpeed))
            b.Style = If(Properties.Stopped, ProgressBarStyle.Blocks, ProgressBarStyle.Marquee)
        End Sub
    End Class

    ''' A slider over a Windows Forms TrackBar; the edit value is its value.
    Public Class TrackBarControl
        Inherits BaseEdit
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
        Public Sub New()
            AddHandler Bar.ValueChanged, Sub() UserValue(Bar.Value)
            InitEditValue(0)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemTrackBar
        End Function
        Protected Overrides Function CreateInner() As Control
            Return New TrackBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemTrackBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTrackBar)
            End Get
        End Property
        Protected ReadOnly Property Bar As TrackBar
            Get
                Return DirectCast(InnerControl, TrackBar)
            End Get
        End Property
        Protected Overrides Sub UpdateInner()
            Bar.Value = Math.Min(Bar.Maximum, Math.Max(Bar.Minimum, Value))
        End Sub
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            Properties.RaiseValueChanged(Me, e)
        End Sub
        Protected Friend Overrides Sub ApplyProperties()
            If Bar Is Nothing Then Return
            Bar.Minimum = Math.Min(Properties.Minimum, Properties.Maximum) : Bar.Maximum = Properties.Maximum
            Bar.TickStyle = Properties.TickStyle : Bar.TickFrequency = Math.Max(1, Properties.TickFrequency)
            Bar.SmallChange = Properties.SmallChange : Bar.LargeChange = Properties.LargeChange : Bar.Orientation = Properties.Orientation
            Bar.Enabled = Properties.Enabled AndAlso Not Properties.ReadOnly
            MyBase.ApplyProperties()
        End Sub
        Public Property Value As Integer
            Get
                Return If(EditValue Is Nothing OrElse IsDBNull(EditValue) OrElse Not IsNumeric(EditValue), Properties.Minimum, CInt(EditValue))
            End Get
            Set(value As Integer)
                EditValue = value
            End Set
        End Property
        Protected Overrides ReadOnly Property DefaultSize As Size
            Get
                Return New Size(104, 45)
            End Get
        End Property
        Public Custom Event ValueChanged As EventHandler
            AddHandler(value As EventHandler)
                AddHandler Properties.ValueChanged, value
            End AddHandler
            RemoveHandler(value As EventHandler)
                RemoveHandler Properties.ValueChanged, value
            End RemoveHandler
            RaiseEvent(sender As Object, e As EventArgs)
                Properties.RaiseValueChanged(sender, e)
            End RaiseEvent
        End Event
    End Class

    Public Class ZoomTrackBarControl
        Inherits TrackBarControl
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemZoomTrackBar
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemZoomTrackBar
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemZoomTrackBar)
            End Get
        End Property
    End Class

    ''' A colour editor: the box shows the colour, the drop-down button opens a colour dialog.
    Public Class ColorEdit
        Inherits PopupBaseEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemColorEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemColorEdit)
            End Get
        End Property
        ''' <summary>
        ''' Opens a modal Windows Forms ColorDialog instead of DevExpress's drop-down palette.
        ''' CloseUp is never raised here, only Closed, with Cancel when the dialog is dismissed.
        ''' </summary>
        Public Overrides Sub ShowPopup()
            If Properties.ReadOnly Then Return
            Dim q As New CancelEventArgs
            Properties.RaiseQueryPopUp(Me, q)
            If q.Cancel Then Return
            Properties.RaisePopup(Me, EventArgs.Empty)
            Using d As New ColorDialog With {.Color = Color, .FullOpen = True}
                Dim ok As Boolean = d.ShowDialog(Me) = DialogResult.OK
                If ok Then Color = d.Color
                Properties.RaiseClosed(Me, New ClosedEventArgs(If(ok, PopupCloseMode.Normal, PopupCloseMode.Cancel)))
            End Using
        End Sub
        Protected Overrides Function ParseText(ByVal text As String, ByRef ok As Boolean) As Object
            ok = False : Return EditValue
        End Function
        Protected Overrides Sub UpdateInner()
            MyBase.UpdateInner()
            InnerControl.BackColor = If(Color.IsEmpty, SystemColors.Window, Color)
            InnerControl.ForeColor = If(Color.GetBrightness() < 0.5, Color.White, Color.Black)
        End Sub
        Public Property Color As Color
            Get
                If TypeOf EditValue Is Color Then Return DirectCast(EditValue, Color)
                If TypeOf EditValue Is Integer Then Return Color.FromArgb(CInt(EditValue))
                Return Color.Empty
            End Get
            Set(value As Color)
                EditValue = If(Properties.StoreColorAsInteger, CObj(value.ToArgb()), value)
            End Set
        End Property
        Public Event ColorChanged As EventHandler
        Protected Overrides Sub OnEditValueChanged(ByVal e As EventArgs)
            MyBase.OnEditValueChanged(e)
            RaiseEvent ColorChanged(Me, e)
        End Sub
    End Class
    Public Class ColorPickEdit
        Inherits ColorEdit
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemColorPickEdit
        End Function
    End Class

    ''' A label over a Windows Forms Label, with the DevExpress appearance and auto-size modes.
    Public Class LabelControl
        Inherits Label
        Private _mode As LabelAutoSizeMode
        Public Sub New()
            AutoSize = True
            AddHandler Appearance.Changed, Sub() ApplyAppearance()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        ''' <summary>
        ''' Only stored, so HTML tags in Text show literally. DevExpress formats the label from them
        ''' when this is set.
        ''' </summary>
        Public Property AllowHtmlString As Boolean
        Public Property LineVisible As Boolean
        Public Property LineLocation As LineLocation
        Public Property LineOrientation As LabelLineOrientation
        Public Property LineColor As Color
        Public Property LineStyle As Drawing2D.DashStyle
        Public Property ShowLineShadow As Boolean
        Public Property ImageAlignToText As ImageAlignToText
        ''' <summary>
        ''' Only stored; just Appearance.Image reaches the label. DevExpress shows the image set in
        ''' ImageOptions.
        ''' </summary>
        Public Property ImageOptions As New EditorButtonImageOptions
        ''' <summary>
        ''' ToolTip, ToolTipTitle, ToolTipIconType, ToolTipController and SuperTip are only stored
        ''' here. No tip appears over the label, unlike DevExpress.
        ''' </summary>
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Property HtmlImages As Object
        ''' <summary>
        ''' Shadows the Label border and is only stored, so no border is drawn for any value.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public Property AutoSizeMode As LabelAutoSizeMode
            Get
                Return _mode
            End Get
            Set(value As LabelAutoSizeMode)
                _mode = value
                AutoSize = value = LabelAutoSizeMode.Default OrElse value = LabelAutoSizeMode.Horizontal
                FitHeight()
            End Set
        End Property
        Private Sub ApplyAppearance()
            Appearance.ApplyTo(Me)
            TextAlign = Align.FromTextOptions(Appearance.TextOptions, ContentAlignment.TopLeft)
            AutoEllipsis = Appearance.TextOptions.Trimming = Trimming.EllipsisCharacter OrElse Appearance.TextOptions.Trimming = Trimming.EllipsisWord
            If Appearance.Image IsNot Nothing Then Image = Appearance.Image
            FitHeight()
        End Sub
        ''' In the vertical mode the label keeps its width and grows to the height of its wrapped text
        ''' (unless docked Left, Right or Fill, where the parent sets the height).
        Private Sub FitHeight()
            If _mode <> LabelAutoSizeMode.Vertical OrElse Width <= 0 OrElse Dock = DockStyle.Left OrElse Dock = DockStyle.Right OrElse Dock = DockStyle.Fill Then Return
            Dim h As Integer = TextRenderer.MeasureText(If(Text = "", " ", Text), Font, New Size(Width - Padding.Horizontal, Integer.MaxValue), TextFormatFlags.WordBreak).Height + Padding.Vertical
            If Height <> h Then Height = h
        End Sub
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e) : FitHeight()
        End Sub
        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            MyBase.OnSizeChanged(e) : FitHeight()
        End Sub
        Protected Overrides Sub OnFontChanged(ByVal e As EventArgs)
            MyBase.OnFontChanged(e) : FitHeight()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not LineVisible Then Return
            Using p As New Pen(If(LineColor.IsEmpty, SystemColors.ControlDark, LineColor)) With {.DashStyle = LineStyle}
                Dim tw As Integer = TextRenderer.MeasureText(Text, Font).Width
                If LineOrientation = LabelLineOrientation.Vertical Then
                    e.Graphics.DrawLine(p, Width \ 2, 0, Width \ 2, Height)
                ElseIf LineLocation = LineLocation.Bottom OrElse LineLocation = LineLocation.Far Then
                    e.Graphics.DrawLine(p, 0, Height - 1, Width, Height - 1)
                ElseIf LineLocation = LineLocation.Top OrElse LineLocation = LineLocation.Near Then
                    e.Graphics.DrawLine(p, 0, 0, Width, 0)
                Else
                    e.Graphics.DrawLine(p, Math.Min(Width, tw + 4), Height \ 2, Width, Height \ 2)
                End If
            End Using
        End Sub
    End Class

    ''' A button over a Windows Forms Button.
    Public Class SimpleButton
        Inherits Button
        Public Sub New()
            AddHandler Appearance.Changed, Sub()
                                               Appearance.ApplyTo(Me)
                                               TextAlign = Align.FromTextOptions(Appearance.TextOptions, ContentAlignment.MiddleCenter)
                                           End Sub
            AddHandler ImageOptions.Changed, Sub() ApplyImage()
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        ''' <summary>
        ''' The hovered, pressed and disabled appearances are only stored; only Appearance is
        ''' applied. DevExpress switches to each one in its state.
        ''' </summary>
        Public ReadOnly Property AppearanceHovered As New AppearanceObject
        Public ReadOnly Property AppearancePressed As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property ImageOptions As New SimpleButtonImageOptions
        Public Property ButtonStyle As BorderStyles
        Public Property AllowFocus As Boolean
            Get
                Return GetStyle(ControlStyles.Selectable)
            End Get
            Set(value As Boolean)
                SetStyle(ControlStyles.Selectable, value) : TabStop = value
            End Set
        End Property
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property AutoWidthInLayoutControl As Boolean
        Public Property PaintStyle As Integer
        Public Property ShowFocusRectangle As DefaultBoolean
        ''' <summary>
        ''' The tool tip properties are only stored, and no tip is shown over the button, unlike
        ''' DevExpress.
        ''' </summary>
        Public Property ToolTip As String
        Public Property ToolTipTitle As String
        Public Property ToolTipIconType As ToolTipIconType
        Public Property ToolTipController As ToolTipController
        Public Property SuperTip As SuperToolTip
        Public Property ImageLocation As ImageLocation
            Get
                Return ImageOptions.Location
            End Get
            Set(value As ImageLocation)
                ImageOptions.Location = value
            End Set
        End Property
        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return ImageOptions.ImageToTextAlignment
            End Get
            Set(value As ImageAlignToText)
                ImageOptions.ImageToTextAlignment = value
            End Set
        End Property
        Public Overridable Shadows Property Image As Image
            Get
                Return MyBase.Image
            End Get
            Set(value As Image)
                MyBase.Image = value
            End Set
        End Property
        Private Sub ApplyImage()
            If ImageOptions.Image IsNot Nothing Then MyBase.Image = ImageOptions.Image
            If ImageOptions.ImageList IsNot Nothing AndAlso ImageOptions.ImageIndex >= 0 Then
                Dim il = TryCast(ImageOptions.ImageList, ImageList)
                Dim ic = TryCast(ImageOptions.ImageList, ImageCollection)
                If ic IsNot Nothing Then il = ic.ImageList
                If il IsNot Nothing AndAlso ImageOptions.ImageIndex < il.Images.Count Then MyBase.Image = il.Images(ImageOptions.ImageIndex)
            End If
            ImageAlign = Align.FromImageLocation(If(ImageOptions.Location = ImageLocation.Default, ImageLocation.MiddleLeft, ImageOptions.Location))
            Select Case ImageOptions.ImageToTextAlignment
                Case ImageAlignToText.LeftCenter, ImageAlignToText.LeftTop, ImageAlignToText.LeftBottom : TextImageRelation = TextImageRelation.ImageBeforeText
                Case ImageAlignToText.RightCenter, ImageAlignToText.RightTop, ImageAlignToText.RightBottom : TextImageRelation = TextImageRelation.TextBeforeImage
                Case ImageAlignToText.TopCenter, ImageAlignToText.TopLeft, ImageAlignToText.TopRight : TextImageRelation = TextImageRelation.ImageAboveText
                Case ImageAlignToText.BottomCenter, ImageAlignToText.BottomLeft, ImageAlignToText.BottomRight : TextImageRelation = TextImageRelation.TextAboveImage
                Case Else : TextImageRelation = If(Image IsNot Nothing AndAlso Text <> "" AndAlso ImageOptions.Location = ImageLocation.Default, TextImageRelation.ImageBeforeText, TextImageRelation.Overlay)
            End Select
        End Sub
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e) : ApplyImage()
        End Sub
    End Class
    Public Class SimpleButtonImageOptions
        Private _image As Image, _loc As ImageLocation, _align As ImageAlignToText, _list As Object, _index As Integer = -1
        Public Event Changed As EventHandler
        Public Property Image As Image
            Get
                Return _image
            End Get
            Set(value As Image)
                _image = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property Location As ImageLocation
            Get
                Return _loc
            End Get
            Set(value As ImageLocation)
                _loc = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ImageToTextAlignment As ImageAlignToText
            Get
                Return _align
            End Get
            Set(value As ImageAlignToText)
                _align = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ImageList As Object
            Get
                Return _list
            End Get
            Set(value As Object)
                _list = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ImageIndex As Integer
            Get
                Return _index
            End Get
            Set(value As Integer)
                _index = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property ImageToTextIndent As Integer
        ''' <summary>
        ''' ImageToTextIndent, SvgImage, SvgImageSize and ImageUri are only stored. ApplyImage uses
        ''' none of them, so an SVG or URI image never shows.
        ''' </summary>
        Public Property SvgImage As Object
        Public Property SvgImageSize As Size
        Public Property ImageUri As Object
    End Class

    ''' A drop-down menu the DropDownButton can show.
    Public Interface IDXDropDownControl
        Sub Show(ByVal manager As DevExpress.Utils.Menu.IDXMenuManager, ByVal control As Control, ByVal pos As Point)
        Sub Hide()
        ReadOnly Property Visible As Boolean
    End Interface

    ''' A button with a drop-down arrow: the arrow (or the whole button when ActAsDropDown, the default) shows DropDownControl, after Click.
    Public Class DropDownButton
        Inherits SimpleButton
        Private Const ArrowWidth As Integer = 16
        Public Property DropDownControl As Object
        Public Property ActAsDropDown As Boolean = True
        Public Property DropDownArrowStyle As DropDownArrowStyle
        Public Property MenuManager As DevExpress.Utils.Menu.IDXMenuManager
        Public Property ShowArrowButton As Boolean = True
        Public Event ArrowButtonClick As EventHandler
        Public Event ShowDropDownControl As EventHandler
        Protected Overridable Function GetDropDownArrowStyle() As DropDownArrowStyle
            Return DropDownArrowStyle
        End Function
        Private ReadOnly Property HasArrow As Boolean
            Get
                Return GetDropDownArrowStyle() <> DropDownArrowStyle.Hide AndAlso ShowArrowButton
            End Get
        End Property
        Public ReadOnly Property IsOpened As Boolean
            Get
                Dim d = TryCast(DropDownControl, IDXDropDownControl)
                Return d IsNot Nothing AndAlso d.Visible
            End Get
        End Property
        Public Sub ShowDropDown()
            RaiseEvent ShowDropDownControl(Me, EventArgs.Empty)
            Dim p As New Point(0, Height)
            Dim m = TryCast(DropDownControl, DevExpress.Utils.Menu.DXPopupMenu)
            If m IsNot Nothing Then
                If MenuManager IsNot Nothing Then MenuManager.ShowPopupMenu(m, Me, p) Else m.ShowPopup(Me, p)
                Return
            End If
            Dim d = TryCast(DropDownControl, IDXDropDownControl)
            If d IsNot Nothing Then d.Show(MenuManager, Me, p) : Return
            Dim cms = TryCast(DropDownControl, ContextMenuStrip)
            If cms IsNot Nothing Then cms.Show(Me, p)
        End Sub
        Public Sub HideDropDown()
            Dim d = TryCast(DropDownControl, IDXDropDownControl)
            If d IsNot Nothing Then d.Hide()
        End Sub
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            Dim onArrow As Boolean = HasArrow AndAlso PointToClient(MousePosition).X >= Width - ArrowWidth
            If onArrow Then RaiseEvent ArrowButtonClick(Me, e) Else MyBase.OnClick(e)
            If ActAsDropDown OrElse onArrow OrElse GetDropDownArrowStyle() = DropDownArrowStyle.Show Then ShowDropDown()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not HasArrow Then Return
            Dim x As Integer = Width - ArrowWidth
            Using p As New Pen(SystemColors.ControlDark)
                If GetDropDownArrowStyle() <> DropDownArrowStyle.Show Then e.Graphics.DrawLine(p, x, 4, x, Height - 5)
            End Using
            Dim cx As Integer = x + ArrowWidth \ 2, cy As Integer = Height \ 2
            e.Graphics.FillPolygon(If(Enabled, SystemBrushes.ControlText, SystemBrushes.GrayText), {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
        End Sub
    End Class

    ''' A button that stays pressed: a click toggles Checked; buttons of one GroupIndex (not -1) check one at a time.
    Public Class CheckButton
        Inherits SimpleButton
        Private _checked As Boolean
        Public Property GroupIndex As Integer = -1
        Public Property AllowAllUnchecked As Boolean
        Public Event CheckedChanged As EventHandler
        Public Property Checked As Boolean
            Get
                Return _checked
            End Get
            Set(value As Boolean)
                If _checked = value Then Return
                _checked = value
                FlatStyle = If(value, FlatStyle.Flat, FlatStyle.Standard)
                If value Then FlatAppearance.BorderColor = SystemColors.Highlight : FlatAppearance.BorderSize = 2
                If value AndAlso GroupIndex >= 0 AndAlso Parent IsNot Nothing Then
                    For Each b In Parent.Controls.OfType(Of CheckButton)()
                        If b IsNot Me AndAlso b.GroupIndex = GroupIndex Then b.Checked = False
                    Next
                End If
                RaiseEvent CheckedChanged(Me, EventArgs.Empty)
                Invalidate()
            End Set
        End Property
        Protected Overrides Sub OnClick(ByVal e As EventArgs)
            If Not (Checked AndAlso GroupIndex >= 0 AndAlso Not AllowAllUnchecked) Then Checked = Not Checked
            MyBase.OnClick(e)
        End Sub
    End Class

    ''' A line drawn from the numbers of its edit value.
    Public Class SparklineEdit
        Inherits BaseEdit
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub
        Protected Overrides Function CreateRepositoryItem() As RepositoryItem
            Return New RepositoryItemSparklineEdit
        End Function
        Public Shadows ReadOnly Property Properties As RepositoryItemSparklineEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemSparklineEdit)
            End Get
        End Property
        Protected Overrides Sub UpdateInner()
            Invalidate()
        End Sub
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Properties.Draw(e.Graphics, ClientRectangle, EditValue)
        End Sub
    End Class

    ''' A panel over a Windows Forms Panel, with the DevExpress border styles.
    Public Class PanelControl
        Inherits Panel
        Implements ISupportInitialize
        Private _border As BorderStyles
        Public Sub New()
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            BorderStyle = BorderStyles.Default
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property ContentImage As Image
            Get
                Return BackgroundImage
            End Get
            Set(value As Image)
                BackgroundImage = value
            End Set
        End Property
        ''' <summary>
        ''' Only stored; the content image keeps the Panel's default background layout instead of
        ''' this alignment.
        ''' </summary>
        Public Property ContentImageAlignment As ContentAlignment
        Public Property AllowTouchScroll As Boolean
        Public Property FireScrollEventOnMouseWheel As Boolean
        Public Property ToolTip As String
        Public Property ToolTipController As ToolTipController
        Public Shadows Property BorderStyle As BorderStyles
            Get
                Return _border
            End Get
            Set(value As BorderStyles)
                _border = value
                MyBase.BorderStyle = If(value = BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, If(value = BorderStyles.Style3D, System.Windows.Forms.BorderStyle.Fixed3D, System.Windows.Forms.BorderStyle.FixedSingle))
            End Set
        End Property
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class

    Public Enum GroupElementLocation
        [Default] = 0
        BeforeText = 1
        AfterText = 2
    End Enum

    ''' A panel with a caption band; the caption is the control's Text.
    Public Class GroupControl
        Inherits PanelControl
        Private _show As Boolean = True
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw, True)
            AddHandler AppearanceCaption.Changed, Sub() Invalidate()
        End Sub
        Public ReadOnly Property AppearanceCaption As New AppearanceObject
        ''' <summary>
        ''' CaptionLocation and CaptionImageLocation are only stored. OnPaint always puts the
        ''' caption band on top with the image before the text, where DevExpress can place both
        ''' elsewhere.
        ''' </summary>
        Public Property CaptionLocation As Integer
        Public Property CaptionImage As Image
        Public Property CaptionImageLocation As GroupElementLocation
        Public Property CaptionImageOptions As New EditorButtonImageOptions
        ''' <summary>
        ''' Only stored; no header buttons are drawn in the caption.
        ''' </summary>
        Public Property CustomHeaderButtons As New System.Collections.ObjectModel.Collection(Of Object)
        Public Property ShowCaption As Boolean
            Get
                Return _show
            End Get
            Set(value As Boolean)
                _show = value : PerformLayout() : Invalidate()
            End Set
        End Property
        Private ReadOnly Property CaptionHeight As Integer
            Get
                Return If(_show, If(AppearanceCaption.Options.UseFont, AppearanceCaption.Font, Font).Height + 8, 0)
            End Get
        End Property
        Public Overrides ReadOnly Property DisplayRectangle As Rectangle
            Get
                Dim r As Rectangle = MyBase.DisplayRectangle
                Dim h As Integer = CaptionHeight
                Return New Rectangle(r.X + 1, r.Y + h, Math.Max(0, r.Width - 2), Math.Max(0, r.Height - h - 1))
            End Get
        End Property
        Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
            MyBase.OnTextChanged(e) : Invalidate()
        End Sub
        ''' Where the caption band and its image lie, in this control's coordinates.
        Public ReadOnly Property ViewInfo As DevExpress.XtraEditors.ViewInfo.GroupControlViewInfo
            Get
                Dim v As New DevExpress.XtraEditors.ViewInfo.GroupControlViewInfo
                If Not _show Then Return v
                v.CaptionBounds = New Rectangle(0, 0, Width, CaptionHeight)
                Dim img As Image = If(CaptionImage, CaptionImageOptions.Image)
                If img IsNot Nothing Then v.CaptionImageBounds = New Rectangle(4, (CaptionHeight - img.Height) \ 2, img.Width, img.Height)
                Return v
            End Get
        End Property
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Not _show Then Return
            Dim r As New Rectangle(0, 0, Width, CaptionHeight)
            Using b As New SolidBrush(If(AppearanceCaption.Options.UseBackColor AndAlso Not AppearanceCaption.BackColor.IsEmpty, AppearanceCaption.BackColor, SystemColors.ControlLight))
                e.Graphics.FillRectangle(b, r)
            End Using
            Dim x As Integer = 4
            Dim img As Image = If(CaptionImage, CaptionImageOptions.Image)
            If img IsNot Nothing Then e.Graphics.DrawImage(img, x, (r.Height - img.Height) \ 2) : x += img.Width + 4
            TextRenderer.DrawText(e.Graphics, Text, If(AppearanceCaption.Options.UseFont, AppearanceCaption.Font, Font), New Rectangle(x, 0, Width - x - 4, r.Height), If(AppearanceCaption.Options.UseForeColor AndAlso Not AppearanceCaption.ForeColor.IsEmpty, AppearanceCaption.ForeColor, ForeColor), TextFormatFlags.VerticalCenter Or TextFormatFlags.EndEllipsis Or TextFormatFlags.Left)
            e.Graphics.DrawLine(SystemPens.ControlDark, 0, r.Bottom - 1, Width, r.Bottom - 1)
        End Sub
    End Class

    ''' One side of a SplitContainerControl.
    Public Class SplitGroupPanel
        Inherits GroupControl
        Private _min As Integer = 10
        Public Sub New()
            ShowCaption = False : BorderStyle = BorderStyles.NoBorder : Dock = DockStyle.Fill
        End Sub
        ''' The smallest width (or height) the splitter leaves this side.
        Public Property MinSize As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value
                Dim sp = TryCast(If(Parent Is Nothing, Nothing, Parent.Parent), SplitContainer)
                If sp Is Nothing Then Return
                Try
                    If Parent Is sp.Panel1 Then sp.Panel1MinSize = value Else sp.Panel2MinSize = value
                Catch ex As InvalidOperationException
                End Try
            End Set
        End Property
    End Class

    ''' Two panels with a splitter, over a Windows Forms SplitContainer. Horizontal puts the panels side by side.
    Public Class SplitContainerControl
        Inherits ContainerControl
        Implements ISupportInitialize
        Private ReadOnly _split As New SplitContainer With {.Dock = DockStyle.Fill, .Orientation = Orientation.Vertical}
        Private _fixed As SplitFixedPanel = SplitFixedPanel.Panel1, _visibility As SplitPanelVisibility, _collapsed As Boolean, _collapsePanel As SplitCollapsePanel
        Public Sub New()
            _split.Panel1.Controls.Add(Panel1) : _split.Panel2.Controls.Add(Panel2)
            Controls.Add(_split)
            AddHandler _split.Layout, Sub() ApplyPosition()
            AddHandler _split.SplitterMoving, Sub() _dragging = True
            AddHandler _split.SplitterMoved, Sub(s, e)
                                                 If _dragging Then _dragging = False : _pos = -1 : _pos = SplitterPosition
                                                 RaiseEvent SplitterPositionChanged(Me, EventArgs.Empty)
                                             End Sub
            AddHandler _split.SplitterMoved, Sub(s, e) RaiseEvent SplitterMoved(Me, EventArgs.Empty)
        End Sub
        Public ReadOnly Property Panel1 As New SplitGroupPanel
        Public ReadOnly Property Panel2 As New SplitGroupPanel
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public ReadOnly Property Appearance As New AppearanceObject
        Public Property ShowCaption As Boolean
        Public Property AlwaysScrollActiveControlIntoView As Boolean
        Public Property ShowSplitGlyph As DefaultBoolean
        Public Property BorderStyle As BorderStyles
        Public Event SplitterPositionChanged As EventHandler
        Public Event SplitterMoved As EventHandler
        Public Event SplitGroupPanelCollapsed As EventHandler
        Public Property Horizontal As Boolean
            Get
                Return _split.Orientation = Orientation.Vertical
            End Get
            Set(value As Boolean)
                _split.Orientation = If(value, Orientation.Vertical, Orientation.Horizontal) : ApplyPosition()
            End Set
        End Property
        Private _pos As Integer = -1, _applying As Boolean, _dragging As Boolean
        ''' The size of the fixed panel (Panel1 unless Panel2 is fixed); kept and applied again once the control has its size.
        Public Property SplitterPosition As Integer
            Get
                If _pos >= 0 AndAlso Not _split.IsHandleCreated Then Return _pos
                Dim d As Integer = _split.SplitterDistance
                If _fixed = SplitFixedPanel.Panel2 Then Return If(Horizontal, _split.Width, _split.Height) - d - _split.SplitterWidth
                Return d
            End Get
            Set(value As Integer)
                _pos = value : ApplyPosition()
            End Set
        End Property
        Private Sub ApplyPosition()
            If _pos < 0 OrElse _applying Then Return
            Dim total As Integer = If(Horizontal, _split.Width, _split.Height)
            Dim d As Integer = If(_fixed = SplitFixedPanel.Panel2, total - _pos - _split.SplitterWidth, _pos)
            d = Math.Max(_split.Panel1MinSize, Math.Min(d, total - _split.Panel2MinSize - _split.SplitterWidth))
            If d <= 0 OrElse d = _split.SplitterDistance Then Return
            _applying = True
            Try
                _split.SplitterDistance = d
            Catch ex As InvalidOperationException
            Finally
                _applying = False
            End Try
        End Sub
        Public Property FixedPanel As SplitFixedPanel
            Get
                Return _fixed
            End Get
            Set(value As SplitFixedPanel)
                _fixed = value
                _split.FixedPanel = If(value = SplitFixedPanel.Panel1, System.Windows.Forms.FixedPanel.Panel1, If(value = SplitFixedPanel.Panel2, System.Windows.Forms.FixedPanel.Panel2, System.Windows.Forms.FixedPanel.None))
                ApplyPosition()
            End Set
        End Property
        Public Property PanelVisibility As SplitPanelVisibility
            Get
                Return _visibility
            End Get
            Set(value As SplitPanelVisibility)
                _visibility = value : ApplyCollapse()
            End Set
        End Property
        Public Property CollapsePanel As SplitCollapsePanel
            Get
                Return _collapsePanel
            End Get
            Set(value As SplitCollapsePanel)
                _collapsePanel = value : ApplyCollapse()
            End Set
        End Property
        Public Property Collapsed As Boolean
            Get
                Return _collapsed
            End Get
            Set(value As Boolean)
                _collapsed = value : ApplyCollapse() : RaiseEvent SplitGroupPanelCollapsed(Me, EventArgs.Empty)
            End Set
        End Property
        Private Sub ApplyCollapse()
            _split.Panel1Collapsed = _visibility = SplitPanelVisibility.Panel2 OrElse (_collapsed AndAlso _collapsePanel = SplitCollapsePanel.Panel1)
            _split.Panel2Collapsed = _visibility = SplitPanelVisibility.Panel1 OrElse (_collapsed AndAlso _collapsePanel = SplitCollapsePanel.Panel2)
        End Sub
        Public Property IsSplitterFixed As Boolean
            Get
                Return _split.IsSplitterFixed
            End Get
            Set(value As Boolean)
                _split.IsSplitterFixed = value
            End Set
        End Property
        Public Sub SwapPanels()
            Dim a = Panel1.Controls.Cast(Of Control).ToArray(), b = Panel2.Controls.Cast(Of Control).ToArray()
            Panel1.Controls.Clear() : Panel2.Controls.Clear() : Panel1.Controls.AddRange(b) : Panel2.Controls.AddRange(a)
        End Sub
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            SuspendLayout()
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            ResumeLayout()
        End Sub
    End Class
    Public Enum SplitCollapsePanel
        None = 0
        Panel1 = 1
        Panel2 = 2
    End Enum

    Public Class SplitterControl
        Inherits Splitter
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property ShowSplitGlyph As DefaultBoolean
    End Class

    Public Class XtraScrollableControl
        Inherits Panel
        Public Sub New()
            AutoScroll = True
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property AlwaysScrollActiveControlIntoView As Boolean = True
        Public Property FireScrollEventOnMouseWheel As Boolean
    End Class

    ''' A horizontal or vertical line.
    Public Class SeparatorControl
        Inherits Control
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor, True)
        End Sub
        Public Property LineOrientation As Orientation
        Public Property LineThickness As Integer = 1
        Public Property LineColor As Color
        Public Property LineAlignment As Integer
        Public Property AutoSizeMode As Boolean
        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            Using p As New Pen(If(LineColor.IsEmpty, SystemColors.ControlDark, LineColor), Math.Max(1, LineThickness))
                If LineOrientation = Orientation.Vertical Then e.Graphics.DrawLine(p, Width \ 2, Padding.Top, Width \ 2, Height - Padding.Bottom) Else e.Graphics.DrawLine(p, Padding.Left, Height \ 2, Width - Padding.Right, Height \ 2)
            End Using
        End Sub
    End Class

    ''' A list over a Windows Forms ListBox.
    Public Class ListBoxControl
        Inherits ListBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
        Public Sub New()
            IntegralHeight = False
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
        End Sub
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        ''' <summary>
        ''' HotTrackItems, HighlightedItemStyle, IncrementalSearch and ShowFocusRect are only
        ''' stored. The ListBox neither highlights the item under the mouse nor hides its focus
        ''' rectangle.
        ''' </summary>
        Public Property HotTrackItems As Boolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property IncrementalSearch As Boolean
        Public Property ShowFocusRect As Boolean = True
        ''' <summary>
        ''' Shadows the ListBox border and is only stored, so NoBorder leaves the base border in
        ''' place, unlike DevExpress.
        ''' </summary>
        Public Shadows Property BorderStyle As BorderStyles
        Public ReadOnly Property ItemCount As Integer
            Get
                Return Items.Count
            End Get
        End Property
        Public Function GetItem(ByVal index As Integer) As Object
            Return If(index >= 0 AndAlso index < Items.Count, Items(index), Nothing)
        End Function
        Public Function GetItemValue(ByVal index As Integer) As Object
            Dim i = GetItem(index)
            If i Is Nothing Then Return Nothing
            If DataSource IsNot Nothing AndAlso ValueMember <> "" Then Return FilterItemOnProperty(i, ValueMember)
            If TypeOf i Is ListItemBase Then Return DirectCast(i, ListItemBase).Value
            Return i
        End Function
        Public Function GetDisplayItemValue(ByVal index As Integer) As Object
            Return GetItemText(GetItem(index))
        End Function
        Public Function FindItem(ByVal value As Object) As Integer
            For i As Integer = 0 To Items.Count - 1
                If Object.Equals(GetItemValue(i), value) Then Return i
            Next
            Return -1
        End Function
        Public Sub UnSelectAll()
            ClearSelected()
        End Sub
        Public Sub SelectAll()
            For i As Integer = 0 To Items.Count - 1 : SetSelected(i, True) : Next
        End Sub
    End Class

    ''' A list of images and texts over an owner-drawn Windows Forms ListBox.
    Public Class ImageListBoxControl
        Inherits ListBoxControl
        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            ItemHeight = 20
            AddHandler Items.CollectionChanged, AddressOf ItemsChanged
        End Sub
        ''' The items with their image index; the list box shows a copy of them.
        Public Shadows ReadOnly Property Items As New ImageListBoxItemCollection
        Private Sub ItemsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            MyBase.Items.Clear() : MyBase.Items.AddRange(Items.ToArray())
        End Sub
        Public Property ImageList As Object
        Public Property ImageIndexMember As String = ""
        Public Property ImageMember As String = ""
        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            e.DrawBackground()
            If e.Index < 0 OrElse e.Index >= MyBase.Items.Count Then Return
            Dim item = MyBase.Items(e.Index)
            Dim img As Image = Nothing
            Dim index As Integer = -1
            If TypeOf item Is ImageListBoxItem Then index = DirectCast(item, ImageListBoxItem).ImageIndex
            If ImageIndexMember <> "" Then
                Dim v = FilterItemOnProperty(item, ImageIndexMember)
                If v IsNot Nothing AndAlso IsNumeric(v) Then index = CInt(v)
            End If
            If ImageMember <> "" Then img = PictureEdit.ToImage(FilterItemOnProperty(item, ImageMember))
            Dim il As ImageList = If(TypeOf ImageList Is ImageCollection, DirectCast(ImageList, ImageCollection).ImageList, TryCast(ImageList, ImageList))
            If img Is Nothing AndAlso il IsNot Nothing AndAlso index >= 0 AndAlso index < il.Images.Count Then img = il.Images(index)
            Dim x As Integer = e.Bounds.X + 2
            If img IsNot Nothing Then e.Graphics.DrawImage(img, x, e.Bounds.Y + (e.Bounds.Height - img.Height) \ 2, img.Width, img.Height) : x += img.Width + 4
            TextRenderer.DrawText(e.Graphics, GetItemText(item), e.Font, New Rectangle(x, e.Bounds.Y, e.Bounds.Right - x, e.Bounds.Height), e.ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            e.DrawFocusRectangle()
        End Sub
    End Class

    ''' A list of check boxes over a Windows Forms CheckedListBox.
    Public Class CheckedListBoxControl
        Inherits CheckedListBox
        Implements ISupportInitialize
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
        Public Sub New()
            IntegralHeight = False
            AddHandler Appearance.Changed, Sub() Appearance.ApplyTo(Me)
            AddHandler Items.CollectionChanged, AddressOf ItemsChanged
        End Sub
        ''' The items with their values, texts and check states; the list box shows a copy of them.
        Public Shadows ReadOnly Property Items As New CheckedListBoxItemCollection
        Private Sub ItemsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            MyBase.Items.Clear() : MyBase.Items.AddRange(Items.ToArray())
            For i As Integer = 0 To Items.Count - 1
                If Items(i).CheckState <> CheckState.Unchecked Then SetItemCheckState(i, Items(i).CheckState)
            Next
        End Sub
        ''' The text of the item at the index.
        Public Overloads Function GetItemText(ByVal index As Integer) As String
            Return GetItemText(GetItem(index))
        End Function
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property LookAndFeel As New UserLookAndFeel(Me)
        Public Property HotTrackItems As Boolean
        ''' <summary>
        ''' Only stored; items always show standard check boxes.
        ''' </summary>
        Public Property CheckStyle As CheckStyles
        ''' <summary>
        ''' Only stored; with a DataSource, check states are neither read from nor written to this
        ''' field, unlike DevExpress.
        ''' </summary>
        Public Property CheckMember As String = ""
        Public Shadows Property BorderStyle As BorderStyles
        Public ReadOnly Property ItemCount As Integer
            Get
                Return MyBase.Items.Count
            End Get
        End Property
        Public ReadOnly Property CheckedItemsCount As Integer
            Get
                Return CheckedIndices.Count
            End Get
        End Property
        Public Function GetItem(ByVal index As Integer) As Object
            Return If(index >= 0 AndAlso index < MyBase.Items.Count, MyBase.Items(index), Nothing)
        End Function
        Public Function GetItemValue(ByVal index As Integer) As Object
            Dim i = GetItem(index)
            If i Is Nothing Then Return Nothing
            If DataSource IsNot Nothing AndAlso ValueMember <> "" Then Return FilterItemOnProperty(i, ValueMember)
            If TypeOf i Is ListItemBase Then Return DirectCast(i, ListItemBase).Value
            Return i
        End Function
        Public Function GetItemCheckState(ByVal index As Integer) As CheckState
            Return MyBase.GetItemCheckState(index)
        End Function
        Public Sub CheckAll()
            For i As Integer = 0 To MyBase.Items.Count - 1 : SetItemChecked(i, True) : Next
        End Sub
        Public Sub UnCheckAll()
            For i As Integer = 0 To MyBase.Items.Count - 1 : SetItemChecked(i, False) : Next
        End Sub
        ''' Raised after an item's check state changed, with the new state.
        Public Shadows Event ItemCheck As DevExpress.XtraEditors.Controls.ItemCheckEventHandler
        Public Event ItemChecking As ItemCheckingEventHandler
        Protected Overrides Sub OnItemCheck(ByVal ice As System.Windows.Forms.ItemCheckEventArgs)
            Dim c As New ItemCheckingEventArgs(ice.Index, ice.NewValue, ice.CurrentValue)
            RaiseEvent ItemChecking(Me, c)
            If c.Cancel Then ice.NewValue = ice.CurrentValue : Return
            ice.NewValue = c.NewValue
            MyBase.OnItemCheck(ice)
            If DataSource Is Nothing AndAlso ice.Index < Items.Count Then Items(ice.Index).CheckState = ice.NewValue
            Dim index As Integer = ice.Index, state As CheckState = ice.NewValue
            If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() RaiseEvent ItemCheck(Me, New DevExpress.XtraEditors.Controls.ItemCheckEventArgs(index, state))))
        End Sub
        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For i As Integer = 0 To MyBase.Items.Count - 1
                Dim it = TryCast(MyBase.Items(i), CheckedListBoxItem)
                If it IsNot Nothing AndAlso it.CheckState <> CheckState.Unchecked Then SetItemCheckState(i, it.CheckState)
            Next
        End Sub
    End Class

    ''' The message box of the editors: shows a Windows Forms message box and returns the user's answer.
    Public NotInheritable Class XtraMessageBox
        ''' <summary>
        ''' AllowHtmlText and AllowCustomLookAndFeel are only stored. Every Show below uses the
        ''' plain Windows Forms MessageBox, so HTML tags show literally.
        ''' </summary>
        Public Shared Property AllowHtmlText As Boolean
        Public Shared Property AllowCustomLookAndFeel As Boolean
        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(text, caption)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(text, caption, buttons)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String) As DialogResult
            Return MessageBox.Show(owner, text)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String) As DialogResult
            Return MessageBox.Show(owner, text, caption)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon)
        End Function
        Public Shared Function Show(ByVal owner As IWin32Window, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(owner, text, caption, buttons, icon, defaultButton)
        End Function
        ''' <summary>
        ''' The lookAndFeel argument is ignored, and the box is the plain Windows Forms one.
        ''' </summary>
        Public Shared Function Show(ByVal lookAndFeel As UserLookAndFeel, ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function
    End Class
End Namespace
