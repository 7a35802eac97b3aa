' Small stand-in for the DevExpress.XtraEditors.Repository namespace, written from the callers in this repository.
' A repository item holds the settings and the events an editor shares with the grid; the editor that owns it
' applies the settings to its Windows Forms control whenever they change.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls

Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItem
        Inherits Component
        Implements ISupportInitialize
        Private _readOnly As Boolean, _nullText As String = "", _init As Integer, _enabled As Boolean = True
        Public Sub New()
            For Each a In {Appearance, AppearanceDisabled, AppearanceFocused, AppearanceReadOnly}
                AddHandler a.Changed, Sub() OnPropertiesChanged()
            Next
        End Sub
        Public ReadOnly Property OwnerEdit As BaseEdit
        Friend Sub SetOwner(ByVal edit As BaseEdit)
            _OwnerEdit = edit
        End Sub
        Public Property Name As String
        Public Property Tag As Object
        Public Property [ReadOnly] As Boolean
            Get
                Return _readOnly
            End Get
            Set(value As Boolean)
                _readOnly = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property NullText As String
            Get
                Return _nullText
            End Get
            Set(value As String)
                _nullText = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public ReadOnly Property Appearance As New AppearanceObject
        Public ReadOnly Property AppearanceDisabled As New AppearanceObject
        Public ReadOnly Property AppearanceFocused As New AppearanceObject
        Public ReadOnly Property AppearanceReadOnly As New AppearanceObject
        Public ReadOnly Property DisplayFormat As New FormatInfo
        Public ReadOnly Property EditFormat As New FormatInfo
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel(Me)
        Public Property AutoHeight As Boolean = True
        Public Property BorderStyle As BorderStyles
        Public Property AllowFocused As Boolean = True
        Public Property AllowMouseWheel As Boolean = True
        Public Property AllowHtmlDraw As DefaultBoolean
        Public Property EditValueChangedFiringMode As EditValueChangedFiringMode
        Public Property EditValueChangedDelay As Integer
        Public Property ExportMode As Integer
        Public Property AccessibleName As String
        Public Overridable ReadOnly Property EditorTypeName As String
            Get
                Return "BaseEdit"
            End Get
        End Property
        Public ReadOnly Property IsLoading As Boolean
            Get
                Return _init > 0
            End Get
        End Property

        Public Event EditValueChanged As EventHandler
        Public Event EditValueChanging As ChangingEventHandler
        Public Event ParseEditValue As ConvertEditValueEventHandler
        Public Event FormatEditValue As ConvertEditValueEventHandler
        Public Event CustomDisplayText As CustomDisplayTextEventHandler
        Public Event Click As EventHandler
        Public Event DoubleClick As EventHandler
        Public Event KeyDown As KeyEventHandler
        Public Event KeyUp As KeyEventHandler
        Public Event KeyPress As KeyPressEventHandler
        Public Event Enter As EventHandler
        Public Event Leave As EventHandler
        Public Event Validating As CancelEventHandler
        Public Event MouseDown As MouseEventHandler
        Public Event MouseUp As MouseEventHandler
        Public Event MouseWheel As MouseEventHandler
        Public Event PropertiesChanged As EventHandler
        Public Sub RaiseEditValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent EditValueChanged(sender, e)
        End Sub
        Public Sub RaiseEditValueChanging(ByVal sender As Object, ByVal e As ChangingEventArgs)
            RaiseEvent EditValueChanging(sender, e)
        End Sub
        Public Sub RaiseParseEditValue(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs)
            RaiseEvent ParseEditValue(sender, e)
        End Sub
        Public Sub RaiseFormatEditValue(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs)
            RaiseEvent FormatEditValue(sender, e)
        End Sub
        Public Sub RaiseClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Click(sender, e)
        End Sub
        Public Sub RaiseDoubleClick(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent DoubleClick(sender, e)
        End Sub
        Public Sub RaiseKeyDown(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyDown(sender, e)
        End Sub
        Public Sub RaiseKeyUp(ByVal sender As Object, ByVal e As KeyEventArgs)
            RaiseEvent KeyUp(sender, e)
        End Sub
        Public Sub RaiseKeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs)
            RaiseEvent KeyPress(sender, e)
        End Sub
        Public Sub RaiseEnter(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Enter(sender, e)
        End Sub
        Public Sub RaiseLeave(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Leave(sender, e)
        End Sub
        Public Sub RaiseValidating(ByVal sender As Object, ByVal e As CancelEventArgs)
            RaiseEvent Validating(sender, e)
        End Sub
        Public Sub RaiseMouseDown(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseDown(sender, e)
        End Sub
        Public Sub RaiseMouseUp(ByVal sender As Object, ByVal e As MouseEventArgs)
            RaiseEvent MouseUp(sender, e)
        End Sub

        ''' The text the value shows with the display format and the CustomDisplayText handlers.
        Public Overridable Function GetDisplayText(ByVal editValue As Object) As String
            Return GetDisplayText(DisplayFormat, editValue)
        End Function
        Public Overridable Function GetDisplayText(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim t As String = FormatValue(format, editValue)
            Dim e As New CustomDisplayTextEventArgs(editValue, t)
            RaiseEvent CustomDisplayText(Me, e)
            Return e.DisplayText
        End Function
        Protected Overridable Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim e As New ConvertEditValueEventArgs(editValue)
            RaiseEvent FormatEditValue(Me, e)
            If e.Handled Then editValue = e.Value
            Return format.GetDisplayText(editValue)
        End Function
        ''' A new editor of the kind this item sets up, with these settings.
        Public Overridable Function CreateEditor() As BaseEdit
            Dim e As BaseEdit = CreateOwnEditor()
            e.Properties.Assign(Me)
            Return e
        End Function
        Protected Overridable Function CreateOwnEditor() As BaseEdit
            Return New TextEdit
        End Function
        Public Overridable Function CreateViewInfo() As DevExpress.XtraEditors.ViewInfo.BaseEditViewInfo
            Return New DevExpress.XtraEditors.ViewInfo.BaseEditViewInfo(Me)
        End Function
        Public Overridable Function CreatePainter() As DevExpress.XtraEditors.ViewInfo.BaseEditPainter
            Return New DevExpress.XtraEditors.ViewInfo.BaseEditPainter
        End Function
        ''' <summary>
        ''' Copies only the settings named here, so Name, AllowMouseWheel,
        ''' EditValueChangedFiringMode and the other settings keep the target's own values, unlike
        ''' DevExpress, whose Assign copies all settings of the source item.
        ''' </summary>
        Public Overridable Sub Assign(ByVal item As RepositoryItem)
            If item Is Nothing Then Return
            BeginUpdate()
            _readOnly = item._readOnly : _nullText = item._nullText : _enabled = item._enabled : AutoHeight = item.AutoHeight : BorderStyle = item.BorderStyle
            AllowFocused = item.AllowFocused : Tag = item.Tag
            Appearance.Assign(item.Appearance) : AppearanceDisabled.Assign(item.AppearanceDisabled) : AppearanceFocused.Assign(item.AppearanceFocused) : AppearanceReadOnly.Assign(item.AppearanceReadOnly)
            DisplayFormat.Assign(item.DisplayFormat) : EditFormat.Assign(item.EditFormat)
            EndUpdate()
        End Sub
        Public Overridable Function Clone() As RepositoryItem
            Dim r As RepositoryItem = DirectCast(Activator.CreateInstance(Me.GetType()), RepositoryItem)
            r.Assign(Me) : Return r
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
            _init += 1
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
            _init = Math.Max(0, _init - 1) : OnPropertiesChanged()
        End Sub
        ''' <summary>
        ''' BeginUpdate shares the BeginInit counter in this stub, so IsLoading is also true during
        ''' an update, unlike DevExpress, where IsLoading reflects only BeginInit and EndInit.
        ''' </summary>
        Public Sub BeginUpdate()
            BeginInit()
        End Sub
        Public Sub EndUpdate()
            EndInit()
        End Sub
        Public Sub CancelUpdate()
            _init = Math.Max(0, _init - 1)
        End Sub
        Protected Sub OnPropertiesChanged()
            If _init > 0 Then Return
            RaiseEvent PropertiesChanged(Me, EventArgs.Empty)
            If OwnerEdit IsNot Nothing Then OwnerEdit.ApplyProperties()
        End Sub
    End Class

    Public Class RepositoryItemTextEdit
        Inherits RepositoryItem
        Private _max As Integer, _pwd As Char, _casing As CharacterCasing
        Public Sub New()
            AddHandler Mask.Changed, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Mask As New DevExpress.XtraEditors.Mask.MaskProperties
        Public Property MaxLength As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PasswordChar As Char
            Get
                Return _pwd
            End Get
            Set(value As Char)
                _pwd = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CharacterCasing As CharacterCasing
            Get
                Return _casing
            End Get
            Set(value As CharacterCasing)
                _casing = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property UseSystemPasswordChar As Boolean
        Public Property EditMask As String
            Get
                Return Mask.EditMask
            End Get
            Set(value As String)
                Mask.EditMask = value
            End Set
        End Property
        Public Property MaskType As DevExpress.XtraEditors.Mask.MaskType
            Get
                Return Mask.MaskType
            End Get
            Set(value As DevExpress.XtraEditors.Mask.MaskType)
                Mask.MaskType = value
            End Set
        End Property
        Public Property HideSelection As Boolean = True
        Public Property NullValuePrompt As String
        Public Property NullValuePromptShowForEmptyValue As Boolean
        Public Property ValidateOnEnterKey As Boolean
        Public Property AllowNullInput As DefaultBoolean
        Public Property ShowNullValuePromptWhenFocused As Boolean
        Public Property ContextImage As Image
        Public Property XlsExportNativeFormat As DefaultBoolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TextEdit"
            End Get
        End Property
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            If Mask.MaskType <> DevExpress.XtraEditors.Mask.MaskType.None AndAlso (Mask.UseMaskAsDisplayFormat OrElse format Is EditFormat OrElse format.FormatString = "") AndAlso Mask.EditMask <> "" Then
                Return Mask.Format(editValue)
            End If
            Return MyBase.FormatValue(format, editValue)
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim t = TryCast(item, RepositoryItemTextEdit)
            If t Is Nothing Then Return
            _max = t._max : _pwd = t._pwd : _casing = t._casing : NullValuePrompt = t.NullValuePrompt : Mask.Assign(t.Mask)
        End Sub
    End Class

    Public Class RepositoryItemMemoEdit
        Inherits RepositoryItemTextEdit
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Property AcceptsReturn As Boolean = True
        Public Property AcceptsTab As Boolean
        Public Property LinesCount As Integer
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MemoEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New MemoEdit
        End Function
    End Class

    Public Class RepositoryItemButtonEdit
        Inherits RepositoryItemTextEdit
        Private _style As TextEditStyles, _default As EditorButton
        Public Sub New()
            _default = New EditorButton
            Buttons.Add(_default)
            AddHandler Buttons.CollectionChanged, AddressOf ButtonsChanged
        End Sub
        ''' The designer lists every button of the editor: buttons it adds while loading replace the default one.
        Private Sub ButtonsChanged(ByVal sender As Object, ByVal e As CollectionChangeEventArgs)
            If IsLoading AndAlso e.Action = CollectionChangeAction.Add AndAlso _default IsNot Nothing AndAlso e.Element IsNot _default Then
                Dim d = _default : _default = Nothing : Buttons.Remove(d)
            End If
            OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Buttons As New EditorButtonCollection
        Public Property TextEditStyle As TextEditStyles
            Get
                Return _style
            End Get
            Set(value As TextEditStyles)
                _style = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ButtonsStyle As BorderStyles
        Public Event ButtonClick As ButtonPressedEventHandler
        Public Event ButtonPressed As ButtonPressedEventHandler
        Public Sub RaiseButtonClick(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonClick(sender, e)
        End Sub
        Public Sub RaiseButtonPressed(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)
            RaiseEvent ButtonPressed(sender, e)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ButtonEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ButtonEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim b = TryCast(item, RepositoryItemButtonEdit)
            If b Is Nothing Then Return
            _style = b._style : Buttons.Clear()
            For Each x As EditorButton In b.Buttons : Buttons.Add(New EditorButton(x.Kind) With {.Caption = x.Caption, .Image = x.Image, .Enabled = x.Enabled, .Visible = x.Visible, .Tag = x.Tag, .ToolTip = x.ToolTip, .Width = x.Width}) : Next
        End Sub
    End Class

    Public Class RepositoryItemPopupBase
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.Combo
        End Sub
        Public Property PopupFormSize As Size
        Public Property PopupFormMinSize As Size
        Public Property PopupSizeable As Boolean = True
        Public Property ShowPopupCloseButton As Boolean = True
        Public Property ShowPopupShadow As Boolean = True
        Public Property CloseOnLostFocus As Boolean = True
        Public Property CloseOnOuterMouseClick As Boolean = True
        Public Property CloseUpKey As New KeyShortcut(Keys.F4)
        Public Property ShowDropDown As ShowDropDown = ShowDropDown.SingleClick
        Public Property ImmediatePopup As Boolean
        Public Property PopupBorderStyle As Integer
        Public Property ActionButtonIndex As Integer
        Public Event QueryPopUp As CancelEventHandler
        Public Event QueryCloseUp As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As CloseUpEventHandler
        Public Event Closed As ClosedEventHandler
        Public Sub RaiseQueryPopUp(ByVal sender As Object, ByVal e As CancelEventArgs)
            RaiseEvent QueryPopUp(sender, e)
        End Sub
        Public Sub RaiseQueryCloseUp(ByVal sender As Object, ByVal e As CancelEventArgs)
            RaiseEvent QueryCloseUp(sender, e)
        End Sub
        Public Sub RaisePopup(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent Popup(sender, e)
        End Sub
        Public Sub RaiseCloseUp(ByVal sender As Object, ByVal e As CloseUpEventArgs)
            RaiseEvent CloseUp(sender, e)
        End Sub
        Public Sub RaiseClosed(ByVal sender As Object, ByVal e As ClosedEventArgs)
            RaiseEvent Closed(sender, e)
        End Sub
    End Class

    Public Class RepositoryItemComboBox
        Inherits RepositoryItemPopupBase
        Private _sorted As Boolean
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New ComboBoxItemCollection
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property AutoComplete As Boolean = True
        Public Property CaseSensitiveSearch As Boolean
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property UseCtrlScroll As Boolean
        Public Property CycleOnDblClick As Boolean = True
        Public Property Sorted As Boolean
            Get
                Return _sorted
            End Get
            Set(value As Boolean)
                _sorted = value : OnPropertiesChanged()
            End Set
        End Property
        Public Event SelectedIndexChanged As EventHandler
        Public Event SelectedValueChanged As EventHandler
        Public Event DrawItem As ListBoxDrawItemEventHandler
        Public Sub RaiseSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
            RaiseEvent SelectedValueChanged(sender, e)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ComboBoxEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ComboBoxEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemComboBox)
            If c Is Nothing Then Return
            Items.Clear() : Items.AddRange(c.Items.ToArray()) : DropDownRows = c.DropDownRows : _sorted = c._sorted
        End Sub
    End Class

    Public Class RepositoryItemImageComboBox
        Inherits RepositoryItemComboBox
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public Shadows ReadOnly Property Items As New ImageComboBoxItemCollection
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property GlyphAlignment As HorzAlignment
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ImageComboBoxEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ImageComboBoxEdit
        End Function
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim i = Items.GetItem(editValue)
            Return If(i IsNot Nothing, i.Description, MyBase.FormatValue(format, editValue))
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemImageComboBox)
            If c Is Nothing Then Return
            Items.Clear() : Items.AddRange(c.Items.ToArray()) : SmallImages = c.SmallImages
        End Sub
    End Class

    Public Class RepositoryItemMRUEdit
        Inherits RepositoryItemComboBox
    End Class

    Public Class RepositoryItemFontEdit
        Inherits RepositoryItemComboBox
        Public Sub New()
            For Each f As FontFamily In FontFamily.Families : Items.Add(f.Name) : Next
        End Sub
        Public Property ShowOnlyTrueTypeFonts As Boolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "FontEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New FontEdit
        End Function
    End Class

    Public Class RepositoryItemCheckedComboBoxEdit
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _dm As String = "", _vm As String = ""
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
            TextEditStyle = TextEditStyles.DisableTextEditor
        End Sub
        Public ReadOnly Property Items As New CheckedListBoxItemCollection
        Public Property SeparatorChar As Char = ","c
        Public Property SelectAllItemVisible As Boolean = True
        Public Property SelectAllItemCaption As String = "(Select All)"
        Public Property DropDownRows As Integer = 7
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : LoadItems()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _dm
            End Get
            Set(value As String)
                _dm = If(value, "") : LoadItems()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _vm
            End Get
            Set(value As String)
                _vm = If(value, "") : LoadItems()
            End Set
        End Property
        Private Sub LoadItems()
            If _ds Is Nothing Then Return
            Items.BeginUpdate() : Items.Clear()
            For Each row In ListSource.Rows(_ds)
                Items.Add(New CheckedListBoxItem(ListSource.Field(row, _vm), Convert.ToString(ListSource.Field(row, If(_dm = "", _vm, _dm)))))
            Next
            Items.EndUpdate()
        End Sub
        ''' The edit value is the checked values joined with the separator.
        Public Function GetCheckedItems() As Object
            Return String.Join(SeparatorChar & " ", Items.Where(Function(i) i.Checked).Select(Function(i) Convert.ToString(i.Value)))
        End Function
        Public Sub SetCheckedItems(ByVal value As Object)
            Dim parts = Convert.ToString(If(IsDBNull(value), "", value)).Split(SeparatorChar).Select(Function(s) s.Trim()).ToList()
            For Each i As CheckedListBoxItem In Items : i.Checked = parts.Contains(Convert.ToString(i.Value)) : Next
        End Sub
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim parts = Convert.ToString(If(editValue Is Nothing OrElse IsDBNull(editValue), "", editValue)).Split(SeparatorChar).Select(Function(s) s.Trim()).Where(Function(s) s <> "")
            Return String.Join(SeparatorChar & " ", parts.Select(Function(p)
                                                                   Dim i = Items.FirstOrDefault(Function(x) Convert.ToString(x.Value) = p)
                                                                   Return If(i Is Nothing, p, i.ToString())
                                                               End Function))
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CheckedComboBoxEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New CheckedComboBoxEdit
        End Function
    End Class

    ''' Reads rows and fields from a data source (DataTable, DataView, list of objects).
    Public NotInheritable Class ListSource
        Public Shared Function Rows(ByVal source As Object) As IList
            If source Is Nothing Then Return New ArrayList
            If TypeOf source Is DataSet Then source = DirectCast(source, DataSet).Tables(0)
            If TypeOf source Is DataTable Then Return DirectCast(source, DataTable).DefaultView
            If TypeOf source Is IListSource Then Return DirectCast(source, IListSource).GetList()
            If TypeOf source Is IList Then Return DirectCast(source, IList)
            If TypeOf source Is IEnumerable Then Return New ArrayList(DirectCast(source, IEnumerable).Cast(Of Object)().ToList())
            Return New ArrayList From {source}
        End Function
        Public Shared Function Field(ByVal row As Object, ByVal name As String) As Object
            If row Is Nothing Then Return Nothing
            If String.IsNullOrEmpty(name) Then Return row
            Dim p = TypeDescriptor.GetProperties(row).Find(name, True)
            Return If(p Is Nothing, Nothing, p.GetValue(row))
        End Function
        Public Shared Function FieldNames(ByVal source As Object) As List(Of String)
            Dim l = Rows(source)
            If TypeOf l Is ITypedList Then Return DirectCast(l, ITypedList).GetItemProperties(Nothing).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList()
            If l.Count > 0 Then Return TypeDescriptor.GetProperties(l(0)).Cast(Of PropertyDescriptor)().Select(Function(p) p.Name).ToList()
            Return New List(Of String)
        End Function
    End Class

    Public Class RepositoryItemLookUpEditBase
        Inherits RepositoryItemPopupBase
        Private _ds As Object, _dm As String = "", _vm As String = ""
        Public Property DataSource As Object
            Get
                Return _ds
            End Get
            Set(value As Object)
                _ds = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property DisplayMember As String
            Get
                Return _dm
            End Get
            Set(value As String)
                _dm = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueMember As String
            Get
                Return _vm
            End Get
            Set(value As String)
                _vm = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property PopupWidth As Integer
        Public Property BestFitMode As BestFitMode
        Public Property SearchMode As SearchMode = SearchMode.AutoComplete
        Public Property AutoSearchColumnIndex As Integer
        Public Property CaseSensitiveSearch As Boolean
        Public Property AllowNullInput As DefaultBoolean
        Public Event ProcessNewValue As ProcessNewValueEventHandler
        Public Sub RaiseProcessNewValue(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)
            RaiseEvent ProcessNewValue(sender, e)
        End Sub
        Public Function GetRows() As IList
            Return ListSource.Rows(_ds)
        End Function
        Public Function GetDataSourceRowIndex(ByVal keyValue As Object) As Integer
            Dim rows = GetRows()
            For i As Integer = 0 To rows.Count - 1
                If KeyEquals(ListSource.Field(rows(i), _vm), keyValue) Then Return i
            Next
            Return -1
        End Function
        Public Function GetDataSourceRowIndex(ByVal fieldName As String, ByVal value As Object) As Integer
            Dim rows = GetRows()
            For i As Integer = 0 To rows.Count - 1
                If KeyEquals(ListSource.Field(rows(i), fieldName), value) Then Return i
            Next
            Return -1
        End Function
        Public Function GetDataSourceRowByKeyValue(ByVal keyValue As Object) As Object
            Dim i As Integer = GetDataSourceRowIndex(keyValue)
            Return If(i < 0, Nothing, GetRows()(i))
        End Function
        Public Function GetDataSourceRowByDisplayValue(ByVal displayValue As Object) As Object
            Dim i As Integer = GetDataSourceRowIndex(_dm, displayValue)
            Return If(i < 0, Nothing, GetRows()(i))
        End Function
        Public Function GetDataSourceValue(ByVal fieldName As String, ByVal rowIndex As Integer) As Object
            Dim rows = GetRows()
            Return If(rowIndex < 0 OrElse rowIndex >= rows.Count, Nothing, ListSource.Field(rows(rowIndex), fieldName))
        End Function
        Public Function GetKeyValue(ByVal rowIndex As Integer) As Object
            Return GetDataSourceValue(_vm, rowIndex)
        End Function
        Public Function GetKeyValueByDisplayText(ByVal displayText As String) As Object
            Dim rows = GetRows()
            For Each r In rows
                If Convert.ToString(ListSource.Field(r, _dm)) = displayText Then Return ListSource.Field(r, _vm)
            Next
            Return Nothing
        End Function
        Public Function GetKeyValueByDisplayValue(ByVal displayValue As Object) As Object
            Return GetKeyValueByDisplayText(Convert.ToString(displayValue))
        End Function
        Public Function GetDisplayValueByKeyValue(ByVal keyValue As Object) As Object
            Dim r = GetDataSourceRowByKeyValue(keyValue)
            Return If(r Is Nothing, Nothing, ListSource.Field(r, If(_dm = "", _vm, _dm)))
        End Function
        Friend Shared Function KeyEquals(ByVal a As Object, ByVal b As Object) As Boolean
            If a Is Nothing OrElse IsDBNull(a) Then Return b Is Nothing OrElse IsDBNull(b)
            If b Is Nothing OrElse IsDBNull(b) Then Return False
            If a.Equals(b) Then Return True
            If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String AndAlso Not TypeOf b Is String Then Return CDec(a) = CDec(b)
            Return Convert.ToString(a) = Convert.ToString(b) AndAlso (TypeOf a Is String OrElse TypeOf b Is String)
        End Function
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            If editValue Is Nothing OrElse IsDBNull(editValue) Then Return ""
            If _ds Is Nothing Then Return MyBase.FormatValue(format, editValue)
            Dim r = GetDataSourceRowByKeyValue(editValue)
            If r Is Nothing Then Return ""
            Return MyBase.FormatValue(format, ListSource.Field(r, If(_dm = "", _vm, _dm)))
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEditBase)
            If l Is Nothing Then Return
            _ds = l._ds : _dm = l._dm : _vm = l._vm : PopupWidth = l.PopupWidth : SearchMode = l.SearchMode
        End Sub
    End Class

    Public Class ProcessNewValueEventArgs
        Inherits EventArgs
        Public Sub New(ByVal displayValue As Object)
            Me.DisplayValue = displayValue
        End Sub
        Public Property DisplayValue As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub ProcessNewValueEventHandler(ByVal sender As Object, ByVal e As ProcessNewValueEventArgs)

    Public Class RepositoryItemLookUpEdit
        Inherits RepositoryItemLookUpEditBase
        Public ReadOnly Property Columns As New LookUpColumnInfoCollection
        Public Property ShowHeader As Boolean = True
        Public Property ShowFooter As Boolean = True
        Public Property ShowLines As Boolean = True
        Public Property DropDownRows As Integer = 7
        Public Property DropDownItemHeight As Integer
        Public Property HeaderClickMode As Integer
        Public Property SortColumnIndex As Integer
        Public Property HighlightedItemStyle As HighlightStyle
        Public Property UseDropDownRowsAsMaxCount As Boolean
        Public Property ThrowExceptionOnInvalidLookUpEditValueType As Boolean
        Public Sub PopulateColumns()
            Columns.Clear()
            For Each n As String In ListSource.FieldNames(DataSource) : Columns.Add(n) : Next
        End Sub
        Public Sub ForceInitialize()
            If Columns.Count = 0 Then PopulateColumns()
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "LookUpEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New LookUpEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim l = TryCast(item, RepositoryItemLookUpEdit)
            If l Is Nothing Then Return
            Columns.Clear() : Columns.AddRange(l.Columns.ToArray()) : ShowHeader = l.ShowHeader : ShowFooter = l.ShowFooter : DropDownRows = l.DropDownRows
        End Sub
    End Class

    Public Class RepositoryItemDateEdit
        Inherits RepositoryItemPopupBase
        Public Sub New()
            Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime : Mask.EditMask = "d"
        End Sub
        Public ReadOnly Property CalendarTimeProperties As New RepositoryItemTimeEdit
        Public ReadOnly Property VistaTimeProperties As New RepositoryItemTimeEdit
        Public Property MinValue As DateTime
        Public Property MaxValue As DateTime
        Public Property ShowToday As Boolean = True
        Public Property ShowClear As Boolean = True
        Public Property ShowWeekNumbers As Boolean
        Public Property VistaDisplayMode As DefaultBoolean
        Public Property VistaEditTime As DefaultBoolean
        Public Property CalendarTimeEditing As DefaultBoolean
        Public Property CalendarDateEditing As Boolean = True
        Public Property CalendarView As Integer
        Public Property FirstDayOfWeek As DayOfWeek = DayOfWeek.Monday
        Public Property NullDate As Object
        Public Property ShowMonthHeaders As Boolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "DateEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New DateEdit
        End Function
    End Class

    Public Class RepositoryItemTimeEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime : Mask.EditMask = "T"
        End Sub
        Public Property TimeEditStyle As Integer
        Public Property ShowCloseButton As Boolean
        Public Property TimeFormat As Integer
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TimeEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New TimeEdit
        End Function
    End Class

    Public Class RepositoryItemSpinEdit
        Inherits RepositoryItemButtonEdit
        Private _min As Decimal, _max As Decimal, _inc As Decimal = 1D, _float As Boolean = True
        Public Sub New()
            Buttons(0).Kind = ButtonPredefines.SpinUp
        End Sub
        Public Property MinValue As Decimal
            Get
                Return _min
            End Get
            Set(value As Decimal)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property MaxValue As Decimal
            Get
                Return _max
            End Get
            Set(value As Decimal)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Increment As Decimal
            Get
                Return _inc
            End Get
            Set(value As Decimal)
                _inc = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property IsFloatValue As Boolean
            Get
                Return _float
            End Get
            Set(value As Boolean)
                _float = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property SpinStyle As Integer
        Public Property AllowNullInput As DefaultBoolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "SpinEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New SpinEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim s = TryCast(item, RepositoryItemSpinEdit)
            If s Is Nothing Then Return
            _min = s._min : _max = s._max : _inc = s._inc : _float = s._float
        End Sub
    End Class

    Public Class RepositoryItemCalcEdit
        Inherits RepositoryItemPopupBase
        Private _precision As Integer = 6
        Public Sub New()
            Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        End Sub
        Public Property Precision As Integer
            Get
                Return _precision
            End Get
            Set(value As Integer)
                _precision = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ShowCloseButton As Boolean
        Public Property AllowNullInput As DefaultBoolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CalcEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New CalcEdit
        End Function
    End Class

    Public Class RepositoryItemPopupContainerEdit
        Inherits RepositoryItemPopupBase
        Public Property PopupControl As PopupContainerControl
        Public Event QueryResultValue As QueryResultValueEventHandler
        Public Event QueryDisplayText As QueryDisplayTextEventHandler
        Public Sub RaiseQueryResultValue(ByVal sender As Object, ByVal e As QueryResultValueEventArgs)
            RaiseEvent QueryResultValue(sender, e)
        End Sub
        Public Sub RaiseQueryDisplayText(ByVal sender As Object, ByVal e As QueryDisplayTextEventArgs)
            RaiseEvent QueryDisplayText(sender, e)
        End Sub
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim e As New QueryDisplayTextEventArgs(editValue, MyBase.FormatValue(format, editValue))
            RaiseEvent QueryDisplayText(If(CObj(OwnerEdit), Me), e)
            Return e.DisplayText
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "PopupContainerEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New PopupContainerEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim p = TryCast(item, RepositoryItemPopupContainerEdit)
            If p IsNot Nothing Then PopupControl = p.PopupControl
        End Sub
    End Class
    Public Class QueryResultValueEventArgs
        Inherits EventArgs
        Public Property Value As Object
    End Class
    Public Delegate Sub QueryResultValueEventHandler(ByVal sender As Object, ByVal e As QueryResultValueEventArgs)
    Public Class QueryDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal editValue As Object, ByVal displayText As String)
            Me.EditValue = editValue : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property EditValue As Object
        Public Property DisplayText As String
    End Class
    Public Delegate Sub QueryDisplayTextEventHandler(ByVal sender As Object, ByVal e As QueryDisplayTextEventArgs)

    Public Class RepositoryItemMemoExEdit
        Inherits RepositoryItemPopupBase
        Public Property ShowIcon As Boolean = True
        Public Property ScrollBars As ScrollBars = ScrollBars.Vertical
        Public Property WordWrap As Boolean = True
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MemoExEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New MemoExEdit
        End Function
    End Class

    Public Class RepositoryItemHyperLinkEdit
        Inherits RepositoryItemButtonEdit
        Public Sub New()
            Buttons.Clear()
        End Sub
        Public Property Caption As String
        Public Property LinkColor As Color
        Public Property SingleClick As Boolean
        Public Property StartLinkOnClickingEmptySpace As Boolean = True
        Public Property BrowserWindowStyle As ProcessWindowStyle
        Public Event OpenLink As OpenLinkEventHandler
        Public Sub RaiseOpenLink(ByVal sender As Object, ByVal e As OpenLinkEventArgs)
            RaiseEvent OpenLink(sender, e)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "HyperLinkEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New HyperLinkEdit
        End Function
    End Class

    Public Class RepositoryItemCheckEdit
        Inherits RepositoryItem
        Private _caption As String = "", _grayed As Boolean
        Private _vc As Object = True, _vu As Object = False, _vg As Object = Nothing
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : OnPropertiesChanged()
            End Set
        End Property
        Public Property AllowGrayed As Boolean
            Get
                Return _grayed
            End Get
            Set(value As Boolean)
                _grayed = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueChecked As Object
            Get
                Return _vc
            End Get
            Set(value As Object)
                _vc = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueUnchecked As Object
            Get
                Return _vu
            End Get
            Set(value As Object)
                _vu = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property ValueGrayed As Object
            Get
                Return _vg
            End Get
            Set(value As Object)
                _vg = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property CheckStyle As CheckStyles
        Public Property NullStyle As StyleIndeterminate
        Public Property GlyphAlignment As HorzAlignment
        Public Property RadioGroupIndex As Integer = -1
        Public Property FullFocusRect As Boolean
        Public Property PictureChecked As Image
        Public Property PictureUnchecked As Image
        Public Property ImageOptions As New DevExpress.XtraEditors.Controls.EditorButtonImageOptions
        Public Property CheckBoxOptions As New CheckBoxOptions
        Public Event CheckedChanged As EventHandler
        Public Event CheckStateChanged As EventHandler
        ''' <summary>
        ''' Nothing in this stub raises QueryCheckStateByValue or QueryValueByCheckState:
        ''' GetStateByValue and GetValueByState convert without asking handlers, unlike DevExpress,
        ''' where handlers of these events can decide the conversion.
        ''' </summary>
        Public Event QueryCheckStateByValue As QueryCheckStateByValueEventHandler
        Public Event QueryValueByCheckState As QueryValueByCheckStateEventHandler
        Public Sub RaiseCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent CheckedChanged(sender, e)
            RaiseEvent CheckStateChanged(sender, e)
        End Sub
        ''' The check state a value stands for.
        Public Function GetStateByValue(ByVal value As Object) As CheckState
            If KeyEquals(value, _vc) Then Return CheckState.Checked
            If KeyEquals(value, _vu) Then Return CheckState.Unchecked
            If _vg IsNot Nothing AndAlso KeyEquals(value, _vg) Then Return CheckState.Indeterminate
            If TypeOf value Is Boolean Then Return If(CBool(value), CheckState.Checked, CheckState.Unchecked)
            Return If(_grayed, CheckState.Indeterminate, CheckState.Unchecked)
        End Function
        Public Function GetValueByState(ByVal state As CheckState) As Object
            Return If(state = CheckState.Checked, _vc, If(state = CheckState.Unchecked, _vu, _vg))
        End Function
        Private Shared Function KeyEquals(ByVal a As Object, ByVal b As Object) As Boolean
            Return RepositoryItemLookUpEditBase.KeyEquals(a, b) OrElse (a IsNot Nothing AndAlso b IsNot Nothing AndAlso Not IsDBNull(a) AndAlso IsNumeric(a) AndAlso TypeOf b Is Boolean AndAlso CBool(a) = CBool(b))
        End Function
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim s = GetStateByValue(editValue)
            Return If(s = CheckState.Checked, "Checked", If(s = CheckState.Unchecked, "Unchecked", "Indeterminate"))
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "CheckEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New CheckEdit
        End Function
        Public Overrides Function CreateViewInfo() As DevExpress.XtraEditors.ViewInfo.BaseEditViewInfo
            Return New DevExpress.XtraEditors.ViewInfo.CheckEditViewInfo(Me)
        End Function
        Public Overrides Function CreatePainter() As DevExpress.XtraEditors.ViewInfo.BaseEditPainter
            Return New DevExpress.XtraEditors.ViewInfo.CheckEditPainter
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim c = TryCast(item, RepositoryItemCheckEdit)
            If c Is Nothing Then Return
            _caption = c._caption : _grayed = c._grayed : _vc = c._vc : _vu = c._vu : _vg = c._vg : CheckStyle = c.CheckStyle
        End Sub
    End Class
    Public Class CheckBoxOptions
        Public Property Style As Integer
        Public Property SvgImageSize As Size
    End Class
    Public Class QueryCheckStateByValueEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property CheckState As CheckState
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub QueryCheckStateByValueEventHandler(ByVal sender As Object, ByVal e As QueryCheckStateByValueEventArgs)
    Public Class QueryValueByCheckStateEventArgs
        Inherits EventArgs
        Public Property Value As Object
        Public Property CheckState As CheckState
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub QueryValueByCheckStateEventHandler(ByVal sender As Object, ByVal e As QueryValueByCheckStateEventArgs)

    Public Class RepositoryItemRadioGroup
        Inherits RepositoryItem
        Private _cols As Integer
        Public Sub New()
            AddHandler Items.CollectionChanged, Sub() OnPropertiesChanged()
        End Sub
        Public ReadOnly Property Items As New RadioGroupItemCollection
        Public Property Columns As Integer
            Get
                Return _cols
            End Get
            Set(value As Integer)
                _cols = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property GlyphAlignment As HorzAlignment
        Public Property ItemsLayout As Integer
        Public Property EnableFocusRect As Boolean
        Public Event SelectedIndexChanged As EventHandler
        Public Sub RaiseSelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent SelectedIndexChanged(sender, e)
        End Sub
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Dim i = Items.GetItemIndexByValue(editValue)
            Return If(i < 0, "", Items(i).Description)
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "RadioGroup"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New RadioGroup
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim r = TryCast(item, RepositoryItemRadioGroup)
            If r Is Nothing Then Return
            Items.Clear() : Items.AddRange(r.Items.ToArray()) : _cols = r._cols
        End Sub
    End Class

    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _size As PictureSizeMode
        Public Property SizeMode As PictureSizeMode
            Get
                Return _size
            End Get
            Set(value As PictureSizeMode)
                _size = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PictureStoreMode As PictureStoreMode
        Public Property PictureAlignment As ContentAlignment = ContentAlignment.MiddleCenter
        Public Property ShowMenu As Boolean = True
        Public Property ShowCameraMenuItem As Integer
        Public Property ShowZoomSubMenu As DefaultBoolean
        Public Property ZoomPercent As Double = 100
        Public Property PictureInterpolationMode As Drawing2D.InterpolationMode
        Public Property ErrorImage As Image
        Public Property InitialImage As Image
        Public Property ShowEditMenuItem As DefaultBoolean
        Public Property UseParentBackground As Boolean
        Public Property OptionsMask As Object
        Public Event ImageChanged As EventHandler
        Public Sub RaiseImageChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ImageChanged(sender, e)
        End Sub
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Return ""
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "PictureEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New PictureEdit
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim p = TryCast(item, RepositoryItemPictureEdit)
            If p IsNot Nothing Then _size = p._size : PictureStoreMode = p.PictureStoreMode : ShowMenu = p.ShowMenu
        End Sub
    End Class

    Public Class RepositoryItemImageEdit
        Inherits RepositoryItemPictureEdit
    End Class

    Public Class RepositoryItemBaseProgressBar
        Inherits RepositoryItem
        Public Property ProgressViewStyle As Integer
        Public Property ShowTitle As Boolean
        Public Property StartColor As Color
        Public Property EndColor As Color
        Public Property ProgressKind As Integer
        Public Property FlowAnimationEnabled As Boolean
    End Class

    Public Class RepositoryItemProgressBar
        Inherits RepositoryItemBaseProgressBar
        Private _min As Integer, _max As Integer = 100, _step As Integer = 10
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property [Step] As Integer
            Get
                Return _step
            End Get
            Set(value As Integer)
                _step = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property PercentView As Boolean = True
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            If editValue Is Nothing OrElse IsDBNull(editValue) OrElse Not IsNumeric(editValue) Then Return ""
            If Not PercentView OrElse _max = _min Then Return Convert.ToString(editValue)
            Return CInt((CDec(editValue) - _min) * 100 / (_max - _min)) & "%"
        End Function
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ProgressBarControl"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ProgressBarControl
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim p = TryCast(item, RepositoryItemProgressBar)
            If p IsNot Nothing Then _min = p._min : _max = p._max : _step = p._step : PercentView = p.PercentView : ShowTitle = p.ShowTitle
        End Sub
    End Class

    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItemBaseProgressBar
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property Stopped As Boolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "MarqueeProgressBarControl"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New MarqueeProgressBarControl
        End Function
    End Class

    Public Enum ScrollThumbStyle
        Rectangle = 0
        ArrowDownRight = 1
        ArrowUpLeft = 2
    End Enum

    Public Class RepositoryItemTrackBar
        Inherits RepositoryItem
        Private _min As Integer, _max As Integer = 10
        Public Property Minimum As Integer
            Get
                Return _min
            End Get
            Set(value As Integer)
                _min = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property Maximum As Integer
            Get
                Return _max
            End Get
            Set(value As Integer)
                _max = value : OnPropertiesChanged()
            End Set
        End Property
        Public Property TickStyle As TickStyle = TickStyle.BottomRight
        Public Property TickFrequency As Integer = 1
        Public Property SmallChange As Integer = 1
        Public Property LargeChange As Integer = 5
        Public Property Orientation As Orientation
        Public Property ShowValueToolTip As Boolean
        Public Property LabelAppearance As New AppearanceObject
        Public Property Labels As New List(Of Object)
        Public Property ShowLabels As Boolean
        Public Property ScrollThumbStyle As ScrollThumbStyle
        Public Property Alignment As HorzAlignment
        Public Property Middle As Integer
        Public Property HighlightSelectedRange As Boolean
        Public Property AutoSize As Boolean = True
        Public Event ValueChanged As EventHandler
        Public Sub RaiseValueChanged(ByVal sender As Object, ByVal e As EventArgs)
            RaiseEvent ValueChanged(sender, e)
        End Sub
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "TrackBarControl"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New TrackBarControl
        End Function
        Public Overrides Sub Assign(ByVal item As RepositoryItem)
            MyBase.Assign(item)
            Dim t = TryCast(item, RepositoryItemTrackBar)
            If t IsNot Nothing Then _min = t._min : _max = t._max : TickStyle = t.TickStyle : TickFrequency = t.TickFrequency
        End Sub
    End Class

    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItemTrackBar
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ZoomTrackBarControl"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ZoomTrackBarControl
        End Function
    End Class

    Public Class RepositoryItemColorEdit
        Inherits RepositoryItemPopupBase
        Public Property StoreColorAsInteger As Boolean
        Public Property ShowSystemColors As Boolean = True
        Public Property ShowWebColors As Boolean = True
        Public Property ColorAlignment As HorzAlignment
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ColorEdit"
            End Get
        End Property
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            If TypeOf editValue Is Color Then Return DirectCast(editValue, Color).Name
            Return MyBase.FormatValue(format, editValue)
        End Function
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ColorEdit
        End Function
    End Class
    Public Class RepositoryItemColorPickEdit
        Inherits RepositoryItemColorEdit
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "ColorPickEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New ColorPickEdit
        End Function
    End Class

    Public Class RepositoryItemSparklineEdit
        Inherits RepositoryItem
        Public Property View As DevExpress.Sparkline.SparklineViewBase = New DevExpress.Sparkline.LineSparklineView
        Public Property PointValueToolTipEnabled As Boolean
        Public Overrides ReadOnly Property EditorTypeName As String
            Get
                Return "SparklineEdit"
            End Get
        End Property
        Protected Overrides Function CreateOwnEditor() As BaseEdit
            Return New SparklineEdit
        End Function
        Protected Overrides Function FormatValue(ByVal format As FormatInfo, ByVal editValue As Object) As String
            Return ""
        End Function
        ''' Draws the numbers of the value as a line scaled to the bounds.
        Public Sub Draw(ByVal g As Graphics, ByVal bounds As Rectangle, ByVal editValue As Object)
            Dim values As New List(Of Double)
            If TypeOf editValue Is IEnumerable AndAlso Not TypeOf editValue Is String Then
                For Each v In DirectCast(editValue, IEnumerable)
                    If v IsNot Nothing AndAlso Not IsDBNull(v) AndAlso IsNumeric(v) Then values.Add(CDbl(v))
                Next
            End If
            If values.Count < 2 OrElse bounds.Width < 2 OrElse bounds.Height < 2 Then Return
            Dim min = values.Min(), max = values.Max(), span = If(max = min, 1.0, max - min)
            Dim pts = values.Select(Function(v, i) New PointF(bounds.X + CSng(i * (bounds.Width - 1) / (values.Count - 1)), bounds.Bottom - 1 - CSng((v - min) / span * (bounds.Height - 2)))).ToArray()
            Using p As New Pen(If(View Is Nothing OrElse View.Color.IsEmpty, SystemColors.Highlight, View.Color))
                g.DrawLines(p, pts)
            End Using
        End Sub
    End Class

    ''' The repository items of a grid or a bar manager.
    Public Class RepositoryItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of RepositoryItem)
        Public Sub AddRange(ByVal items As RepositoryItem())
            For Each i As RepositoryItem In items : Add(i) : Next
        End Sub
        Public Overloads Function Add(ByVal editorName As String) As RepositoryItem
            Dim t As Type = GetType(RepositoryItem).Assembly.GetType("DevExpress.XtraEditors.Repository.RepositoryItem" & editorName.Replace("Edit", "Edit").Replace("ComboBoxEdit", "ComboBox"))
            Dim r As RepositoryItem = If(t Is Nothing, New RepositoryItemTextEdit, DirectCast(Activator.CreateInstance(t), RepositoryItem))
            Add(r) : Return r
        End Function
        Default Public Overloads ReadOnly Property Item(ByVal name As String) As RepositoryItem
            Get
                Return Me.FirstOrDefault(Function(r) r.Name = name)
            End Get
        End Property
    End Class

    Public Class PersistentRepository
        Inherits Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Items As New RepositoryItemCollection
    End Class
End Namespace
