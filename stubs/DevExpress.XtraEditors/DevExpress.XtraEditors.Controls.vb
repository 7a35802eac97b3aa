' Small stand-in for the DevExpress.XtraEditors.Controls namespace, written from the callers in this repository.
Imports System.ComponentModel

Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        [Default] = 0
        NoBorder = 1
        Simple = 2
        Flat = 3
        HotFlat = 4
        UltraFlat = 5
        Style3D = 6
        Office2003 = 7
    End Enum
    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Plus = 7
        Minus = 8
        Undo = 9
        Redo = 10
        Delete = 11
        Ellipsis = 12
        Combo = 13
        DropDown = 14
        OK = 6
        SpinUp = 15
        SpinDown = 16
        SpinLeft = 17
        SpinRight = 18
        Search = 19
        Clear = 20
        Separator = 21
        Forward = 22
        Back = 23
    End Enum
    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum
    Public Enum PictureStoreMode
        [Default] = 0
        [Image] = 1
        ByteArray = 2
    End Enum
    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum
    Public Enum ShowDropDown
        Never = 0
        SingleClick = 1
        DoubleClick = 2
    End Enum
    Public Enum StyleIndeterminate
        Unchecked = 0
        Inactive = 1
        Grayed = 2
    End Enum
    Public Enum SearchMode
        OnlyInPopup = 0
        AutoComplete = 1
        AutoFilter = 2
        AutoSearch = 3
    End Enum
    Public Enum ExceptionMode
        DisplayError = 0
        ThrowException = 1
        NoAction = 2
        Ignore = 3
    End Enum
    Public Enum EditValueChangedFiringMode
        [Default] = 0
        Buffered = 1
    End Enum
    Public Enum CheckStyles
        Standard = 0
        Radio = 1
    End Enum
    Public Enum PopupCloseMode
        Normal = 0
        Cancel = 1
        Immediate = 2
        ButtonClick = 3
        CloseUpKey = 4
    End Enum
    Public Enum BestFitMode
        None = 0
        BestFit = 1
        BestFitResizePopup = 2
    End Enum
    Public Enum HighlightStyle
        [Default] = 0
        Standard = 1
        Skinned = 2
    End Enum

    Public Class EditorButtonImageOptions
        Public Property Image As Image
        Public Property Location As DevExpress.XtraEditors.ImageLocation
        Public Property SvgImage As Object
        Public Property SvgImageSize As Size
    End Class

    Public Class EditorButton
        Public Sub New()
        End Sub
        Public Sub New(ByVal kind As ButtonPredefines)
            Me.Kind = kind
        End Sub
        ''' <summary>
        ''' The imageLocation and enableImageTransparency arguments are ignored in this stub, so
        ''' ImageLocation keeps its default, whereas DevExpress applies the given location to the
        ''' button's image.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As DevExpress.XtraEditors.ImageLocation, ByVal image As Image, ByVal shortcut As DevExpress.Utils.KeyShortcut, ByVal appearance As DevExpress.Utils.SerializableAppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As DevExpress.Utils.SuperToolTip, ByVal enableImageTransparency As Boolean)
            Me.Kind = kind : Me.Caption = caption : Me.Width = width : Me.Enabled = enabled : Me.Visible = visible : Me.IsLeft = isLeft
            Me.Image = image : Me.Shortcut = shortcut : Me.ToolTip = toolTip : Me.Tag = tag : Me.SuperTip = superTip
            If appearance IsNot Nothing Then Me.Appearance.Assign(appearance)
        End Sub
        ''' <summary>
        ''' Only imageOptions.Image and the options object itself are kept here, and
        ''' appearanceHovered, appearancePressed, appearanceDisabled and toolTipAnchor are ignored
        ''' in this stub, whereas DevExpress stores each of them on the button.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageOptions As EditorButtonImageOptions, ByVal shortcut As DevExpress.Utils.KeyShortcut, ByVal appearance As DevExpress.Utils.SerializableAppearanceObject, ByVal appearanceHovered As DevExpress.Utils.SerializableAppearanceObject, ByVal appearancePressed As DevExpress.Utils.SerializableAppearanceObject, ByVal appearanceDisabled As DevExpress.Utils.SerializableAppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As DevExpress.Utils.SuperToolTip, ByVal toolTipAnchor As DevExpress.Utils.ToolTipAnchor)
            Me.New(kind, caption, width, enabled, visible, isLeft, ImageLocation.MiddleCenter, If(imageOptions Is Nothing, Nothing, imageOptions.Image), shortcut, appearance, toolTip, tag, superTip, True)
            If imageOptions IsNot Nothing Then Me.ImageOptions = imageOptions
        End Sub
        ''' <summary>
        ''' This stub ignores imageLocation, appearanceHovered, appearancePressed,
        ''' appearanceDisabled and toolTipAnchor, whereas DevExpress stores each of them on the
        ''' button.
        ''' </summary>
        Public Sub New(ByVal kind As ButtonPredefines, ByVal caption As String, ByVal width As Integer, ByVal enabled As Boolean, ByVal visible As Boolean, ByVal isLeft As Boolean, ByVal imageLocation As DevExpress.XtraEditors.ImageLocation, ByVal image As Image, ByVal shortcut As DevExpress.Utils.KeyShortcut, ByVal appearance As DevExpress.Utils.SerializableAppearanceObject, ByVal appearanceHovered As DevExpress.Utils.SerializableAppearanceObject, ByVal appearancePressed As DevExpress.Utils.SerializableAppearanceObject, ByVal appearanceDisabled As DevExpress.Utils.SerializableAppearanceObject, ByVal toolTip As String, ByVal tag As Object, ByVal superTip As DevExpress.Utils.SuperToolTip, ByVal toolTipAnchor As DevExpress.Utils.ToolTipAnchor)
            Me.New(kind, caption, width, enabled, visible, isLeft, imageLocation, image, shortcut, appearance, toolTip, tag, superTip, True)
        End Sub
        Private _kind As ButtonPredefines = ButtonPredefines.Ellipsis, _caption As String = "", _enabled As Boolean = True, _visible As Boolean = True
        Public Property Kind As ButtonPredefines
            Get
                Return _kind
            End Get
            Set(value As ButtonPredefines)
                _kind = value : Changed()
            End Set
        End Property
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = If(value, "") : Changed()
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value : Changed()
            End Set
        End Property
        Public Property Visible As Boolean
            Get
                Return _visible
            End Get
            Set(value As Boolean)
                _visible = value : Changed()
            End Set
        End Property
        ''' Tells the editor that shows this button to show it anew.
        Private Sub Changed()
            If Collection IsNot Nothing Then Collection.OnButtonChanged(Me)
        End Sub
        Public Property Width As Integer = -1
        Public Property IsLeft As Boolean
        Public Property IsDefaultButton As Boolean
        Public Property Image As Image
        Public Property ImageOptions As New EditorButtonImageOptions
        Public Property ImageLocation As DevExpress.XtraEditors.ImageLocation
        Public Property Shortcut As DevExpress.Utils.KeyShortcut
        Public Property Appearance As New DevExpress.Utils.SerializableAppearanceObject
        Public Property ToolTip As String
        Public Property Tag As Object
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property Collection As EditorButtonCollection
        Public ReadOnly Property Index As Integer
            Get
                Return If(Collection Is Nothing, -1, Collection.IndexOf(Me))
            End Get
        End Property
        ''' The caption a Windows Forms button shows; the kind's glyph is drawn where it is empty.
        Friend Function DisplayCaption() As String
            Return If(Caption, "")
        End Function
        ''' Draws the glyph of the kind in a button's bounds.
        Friend Sub DrawGlyph(ByVal g As Graphics, ByVal r As Rectangle, ByVal enabled As Boolean)
            Dim c As Color = If(enabled, SystemColors.ControlText, SystemColors.GrayText)
            Dim cx As Integer = r.X + r.Width \ 2, cy As Integer = r.Y + r.Height \ 2
            Using p As New Pen(c, 1.6F), b As New SolidBrush(c)
                Select Case Kind
                    Case ButtonPredefines.Combo, ButtonPredefines.DropDown, ButtonPredefines.Down, ButtonPredefines.SpinDown
                        g.FillPolygon(b, {New Point(cx - 4, cy - 2), New Point(cx + 4, cy - 2), New Point(cx, cy + 2)})
                    Case ButtonPredefines.Up, ButtonPredefines.SpinUp
                        g.FillPolygon(b, {New Point(cx - 4, cy + 2), New Point(cx + 4, cy + 2), New Point(cx, cy - 2)})
                    Case ButtonPredefines.Left, ButtonPredefines.SpinLeft, ButtonPredefines.Back
                        g.FillPolygon(b, {New Point(cx + 2, cy - 4), New Point(cx + 2, cy + 4), New Point(cx - 2, cy)})
                    Case ButtonPredefines.Right, ButtonPredefines.SpinRight, ButtonPredefines.Forward
                        g.FillPolygon(b, {New Point(cx - 2, cy - 4), New Point(cx - 2, cy + 4), New Point(cx + 2, cy)})
                    Case ButtonPredefines.Close, ButtonPredefines.Delete, ButtonPredefines.Clear
                        g.DrawLine(p, cx - 3, cy - 3, cx + 3, cy + 3) : g.DrawLine(p, cx - 3, cy + 3, cx + 3, cy - 3)
                    Case ButtonPredefines.Plus
                        g.DrawLine(p, cx - 4, cy, cx + 4, cy) : g.DrawLine(p, cx, cy - 4, cx, cy + 4)
                    Case ButtonPredefines.Minus
                        g.DrawLine(p, cx - 4, cy, cx + 4, cy)
                    Case ButtonPredefines.OK
                        g.DrawLines(p, {New Point(cx - 4, cy), New Point(cx - 1, cy + 3), New Point(cx + 4, cy - 3)})
                    Case ButtonPredefines.Search
                        g.DrawEllipse(p, cx - 4, cy - 4, 6, 6) : g.DrawLine(p, cx + 1, cy + 1, cx + 4, cy + 4)
                    Case ButtonPredefines.Undo, ButtonPredefines.Redo
                        g.DrawArc(p, cx - 4, cy - 3, 8, 7, If(Kind = ButtonPredefines.Undo, 180, 270), 270)
                    Case ButtonPredefines.Glyph, ButtonPredefines.Separator
                    Case Else
                        For k As Integer = -1 To 1 : g.FillRectangle(b, cx + k * 4 - 1, cy + 1, 2, 2) : Next
                End Select
            End Using
        End Sub
    End Class

    Public Class EditorButtonCollection
        Inherits System.Collections.ObjectModel.Collection(Of EditorButton)
        Public Event CollectionChanged As CollectionChangeEventHandler
        Public Sub AddRange(ByVal buttons As EditorButton())
            For Each b As EditorButton In buttons : Add(b) : Next
        End Sub
        Friend Sub OnButtonChanged(ByVal b As EditorButton)
            RaiseEvent CollectionChanged(Me, New CollectionChangeEventArgs(CollectionChangeAction.Refresh, b))
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As EditorButton)
            MyBase.InsertItem(index, item) : item.Collection = Me : RaiseEvent CollectionChanged(Me, New CollectionChangeEventArgs(CollectionChangeAction.Add, item))
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim b = Me(index) : MyBase.RemoveItem(index) : RaiseEvent CollectionChanged(Me, New CollectionChangeEventArgs(CollectionChangeAction.Remove, b))
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : RaiseEvent CollectionChanged(Me, New CollectionChangeEventArgs(CollectionChangeAction.Refresh, Nothing))
        End Sub
        Public ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(b) b.Visible)
            End Get
        End Property
    End Class

    Public Class ButtonPressedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal button As EditorButton)
            Me.Button = button
        End Sub
        Public ReadOnly Property Button As EditorButton
    End Class
    Public Delegate Sub ButtonPressedEventHandler(ByVal sender As Object, ByVal e As ButtonPressedEventArgs)

    Public Class ChangingEventArgs
        Inherits CancelEventArgs
        Public Sub New(ByVal oldValue As Object, ByVal newValue As Object)
            Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public Sub New(ByVal oldValue As Object, ByVal newValue As Object, ByVal cancel As Boolean)
            MyBase.New(cancel) : Me.OldValue = oldValue : Me.NewValue = newValue
        End Sub
        Public ReadOnly Property OldValue As Object
        Public Property NewValue As Object
    End Class
    Public Delegate Sub ChangingEventHandler(ByVal sender As Object, ByVal e As ChangingEventArgs)

    Public Class CloseUpEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Sub New(ByVal value As Object, ByVal accept As Boolean)
            Me.Value = value : Me.AcceptValue = accept
        End Sub
        Public Sub New(ByVal value As Object, ByVal accept As Boolean, ByVal closeMode As PopupCloseMode)
            Me.New(value, accept) : Me.CloseMode = closeMode
        End Sub
        Public Property Value As Object
        Public Property AcceptValue As Boolean = True
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class
    Public Delegate Sub CloseUpEventHandler(ByVal sender As Object, ByVal e As CloseUpEventArgs)

    Public Class ClosedEventArgs
        Inherits EventArgs
        Public Sub New(ByVal closeMode As PopupCloseMode)
            Me.CloseMode = closeMode
        End Sub
        Public ReadOnly Property CloseMode As PopupCloseMode
    End Class
    Public Delegate Sub ClosedEventHandler(ByVal sender As Object, ByVal e As ClosedEventArgs)

    Public Class ConvertEditValueEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub ConvertEditValueEventHandler(ByVal sender As Object, ByVal e As ConvertEditValueEventArgs)

    Public Class CustomDisplayTextEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object, ByVal displayText As String)
            Me.Value = value : Me.DisplayText = displayText
        End Sub
        Public ReadOnly Property Value As Object
        Public Property DisplayText As String
    End Class
    Public Delegate Sub CustomDisplayTextEventHandler(ByVal sender As Object, ByVal e As CustomDisplayTextEventArgs)

    Public Class OpenLinkEventArgs
        Inherits EventArgs
        Public Sub New(ByVal editValue As Object)
            Me.EditValue = editValue
        End Sub
        Public Property EditValue As Object
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub OpenLinkEventHandler(ByVal sender As Object, ByVal e As OpenLinkEventArgs)

    Public Class InvalidValueExceptionEventArgs
        Inherits EventArgs
        Public Sub New(ByVal errorText As String, ByVal value As Object)
            Me.ErrorText = errorText : Me.Value = value
        End Sub
        Public Property ErrorText As String
        Public ReadOnly Property Value As Object
        Public Property ExceptionMode As ExceptionMode
        Public Property WindowCaption As String
        Public Property WindowText As String
    End Class
    Public Delegate Sub InvalidValueExceptionEventHandler(ByVal sender As Object, ByVal e As InvalidValueExceptionEventArgs)

    Public Class BaseContainerValidateEditorEventArgs
        Inherits EventArgs
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Property Valid As Boolean = True
        Public Property ErrorText As String
    End Class
    Public Delegate Sub BaseContainerValidateEditorEventHandler(ByVal sender As Object, ByVal e As BaseContainerValidateEditorEventArgs)

    Public Class ItemCheckEventArgs
        Inherits EventArgs
        Public Sub New(ByVal index As Integer, ByVal state As CheckState)
            Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As CheckState
    End Class
    Public Delegate Sub ItemCheckEventHandler(ByVal sender As Object, ByVal e As ItemCheckEventArgs)
    Public Class ItemCheckingEventArgs
        Inherits CancelEventArgs
        Public Sub New(ByVal index As Integer, ByVal newValue As CheckState, ByVal oldValue As CheckState)
            Me.Index = index : Me.NewValue = newValue : Me.OldValue = oldValue
        End Sub
        Public ReadOnly Property Index As Integer
        Public Property NewValue As CheckState
        Public ReadOnly Property OldValue As CheckState
    End Class
    Public Delegate Sub ItemCheckingEventHandler(ByVal sender As Object, ByVal e As ItemCheckingEventArgs)

    Public Class ListBoxDrawItemEventArgs
        Inherits EventArgs
        Public Sub New(ByVal g As Graphics, ByVal appearance As DevExpress.Utils.AppearanceObject, ByVal bounds As Rectangle, ByVal item As Object, ByVal index As Integer, ByVal state As DrawItemState)
            Graphics = g : Me.Appearance = appearance : Me.Bounds = bounds : Me.Item = item : Me.Index = index : Me.State = state
        End Sub
        Public ReadOnly Property Graphics As Graphics
        Public ReadOnly Property Cache As DevExpress.Utils.Drawing.GraphicsCache
            Get
                Return New DevExpress.Utils.Drawing.GraphicsCache(Graphics)
            End Get
        End Property
        Public ReadOnly Property Appearance As DevExpress.Utils.AppearanceObject
        Public ReadOnly Property Bounds As Rectangle
        Public ReadOnly Property Item As Object
        Public ReadOnly Property Index As Integer
        Public ReadOnly Property State As DrawItemState
        Public Property Handled As Boolean
    End Class
    Public Delegate Sub ListBoxDrawItemEventHandler(ByVal sender As Object, ByVal e As ListBoxDrawItemEventArgs)

    ''' A value with a description: the items of radio groups, combo boxes and list boxes.
    Public Class ListItemBase
        Public Property Value As Object
        Public Property Description As String
        Public Property Tag As Object
        Public Property Enabled As Boolean = True
        Public Overrides Function ToString() As String
            Return If(Description, Convert.ToString(Value))
        End Function
    End Class

    Public Class RadioGroupItem
        Inherits ListItemBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal enabled As Boolean)
            Me.New(value, description) : Me.Enabled = enabled
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal enabled As Boolean, ByVal tag As Object)
            Me.New(value, description, enabled) : Me.Tag = tag
        End Sub
    End Class

    Public Class ImageComboBoxItem
        Inherits ListItemBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Sub New(ByVal description As String, ByVal value As Object)
            Me.Description = description : Me.Value = value
        End Sub
        Public Sub New(ByVal description As String, ByVal value As Object, ByVal imageIndex As Integer)
            Me.New(description, value) : Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(ByVal description As String, ByVal imageIndex As Integer)
            Me.New(description, CObj(description), imageIndex)
        End Sub
        Public Property ImageIndex As Integer = -1
    End Class

    Public Class CheckedListBoxItem
        Inherits ListItemBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Sub New(ByVal value As Object, ByVal isChecked As Boolean)
            Me.Value = value : CheckState = If(isChecked, CheckState.Checked, CheckState.Unchecked)
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String)
            Me.Value = value : Me.Description = description
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal state As CheckState)
            Me.New(value, description) : CheckState = state
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal state As CheckState, ByVal enabled As Boolean)
            Me.New(value, description, state) : Me.Enabled = enabled
        End Sub
        Public Property CheckState As CheckState
        Public Property Checked As Boolean
            Get
                Return CheckState = CheckState.Checked
            End Get
            Set(value As Boolean)
                CheckState = If(value, CheckState.Checked, CheckState.Unchecked)
            End Set
        End Property
    End Class

    Public Class ImageListBoxItem
        Inherits ListItemBase
        Public Sub New()
        End Sub
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Sub New(ByVal value As Object, ByVal imageIndex As Integer)
            Me.Value = value : Me.ImageIndex = imageIndex
        End Sub
        Public Sub New(ByVal value As Object, ByVal description As String, ByVal imageIndex As Integer)
            Me.New(value, imageIndex) : Me.Description = description
        End Sub
        Public Property ImageIndex As Integer = -1
    End Class

    ''' A list of items that tells its owner when it changes.
    Public Class ListItemCollection(Of T)
        Inherits System.Collections.ObjectModel.Collection(Of T)
        Private _update As Integer
        Public Event CollectionChanged As CollectionChangeEventHandler
        Public Sub AddRange(ByVal items As IEnumerable)
            BeginUpdate()
            For Each i In items : Add(ConvertItem(i)) : Next
            EndUpdate()
        End Sub
        Public Overloads Function Add(ByVal item As Object) As Integer
            MyBase.Add(ConvertItem(item)) : Return Count - 1
        End Function
        Protected Overridable Function ConvertItem(ByVal item As Object) As T
            Return DirectCast(item, T)
        End Function
        Public Sub BeginUpdate()
            _update += 1
        End Sub
        Public Sub EndUpdate()
            _update -= 1 : If _update = 0 Then OnChanged(CollectionChangeAction.Refresh, Nothing)
        End Sub
        Protected Sub OnChanged(ByVal action As CollectionChangeAction, ByVal item As Object)
            If _update = 0 Then RaiseEvent CollectionChanged(Me, New CollectionChangeEventArgs(action, item))
        End Sub
        Protected Overrides Sub InsertItem(ByVal index As Integer, ByVal item As T)
            MyBase.InsertItem(index, item) : OnChanged(CollectionChangeAction.Add, item)
        End Sub
        Protected Overrides Sub RemoveItem(ByVal index As Integer)
            Dim i = Me(index) : MyBase.RemoveItem(index) : OnChanged(CollectionChangeAction.Remove, i)
        End Sub
        Protected Overrides Sub SetItem(ByVal index As Integer, ByVal item As T)
            MyBase.SetItem(index, item) : OnChanged(CollectionChangeAction.Refresh, item)
        End Sub
        Protected Overrides Sub ClearItems()
            MyBase.ClearItems() : OnChanged(CollectionChangeAction.Refresh, Nothing)
        End Sub
    End Class

    Public Class ComboBoxItemCollection
        Inherits ListItemCollection(Of Object)
    End Class

    Public Class RadioGroupItemCollection
        Inherits ListItemCollection(Of RadioGroupItem)
        Protected Overrides Function ConvertItem(ByVal item As Object) As RadioGroupItem
            Return If(TryCast(item, RadioGroupItem), New RadioGroupItem(item, Convert.ToString(item)))
        End Function
        Public Function GetItemIndexByValue(ByVal value As Object) As Integer
            For i As Integer = 0 To Count - 1
                If Object.Equals(Me(i).Value, value) Then Return i
            Next
            Return -1
        End Function
    End Class

    Public Class ImageComboBoxItemCollection
        Inherits ListItemCollection(Of ImageComboBoxItem)
        Protected Overrides Function ConvertItem(ByVal item As Object) As ImageComboBoxItem
            Return If(TryCast(item, ImageComboBoxItem), New ImageComboBoxItem(Convert.ToString(item), item))
        End Function
        Public Function GetItem(ByVal value As Object) As ImageComboBoxItem
            Return Me.FirstOrDefault(Function(i) Object.Equals(i.Value, value))
        End Function
        Public Sub AddEnum(ByVal enumType As Type)
            BeginUpdate()
            For Each v In [Enum].GetValues(enumType) : Add(New ImageComboBoxItem(v.ToString(), v)) : Next
            EndUpdate()
        End Sub
    End Class

    Public Class CheckedListBoxItemCollection
        Inherits ListItemCollection(Of CheckedListBoxItem)
        Protected Overrides Function ConvertItem(ByVal item As Object) As CheckedListBoxItem
            Return If(TryCast(item, CheckedListBoxItem), New CheckedListBoxItem(item))
        End Function
        Public Overloads Function Add(ByVal value As Object, ByVal isChecked As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, isChecked)) : Return Count - 1
        End Function
        Public Overloads Function Add(ByVal value As Object, ByVal description As String) As Integer
            MyBase.Add(New CheckedListBoxItem(value, description)) : Return Count - 1
        End Function
        Public Overloads Function Add(ByVal value As Object, ByVal description As String, ByVal state As CheckState, ByVal enabled As Boolean) As Integer
            MyBase.Add(New CheckedListBoxItem(value, description, state, enabled)) : Return Count - 1
        End Function
        Public Function GetCheckedValues() As List(Of Object)
            Return Me.Where(Function(i) i.Checked).Select(Function(i) i.Value).ToList()
        End Function
    End Class

    Public Class ImageListBoxItemCollection
        Inherits ListItemCollection(Of ImageListBoxItem)
        Protected Overrides Function ConvertItem(ByVal item As Object) As ImageListBoxItem
            Return If(TryCast(item, ImageListBoxItem), New ImageListBoxItem(item))
        End Function
        Public Overloads Function Add(ByVal value As Object, ByVal imageIndex As Integer) As Integer
            MyBase.Add(New ImageListBoxItem(value, imageIndex)) : Return Count - 1
        End Function
    End Class

    Public Class LookUpColumnInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal fieldName As String)
            Me.FieldName = fieldName : Caption = fieldName
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String)
            Me.FieldName = fieldName : Me.Caption = caption
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal width As Integer)
            Me.New(fieldName) : Me.Width = width
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer)
            Me.New(fieldName, caption) : Me.Width = width
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal width As Integer, ByVal caption As String)
            Me.New(fieldName, caption) : Me.Width = width
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment)
            Me.New(fieldName, caption, width) : Me.FormatType = formatType : Me.FormatString = formatString : Me.Visible = visible : Me.Alignment = alignment
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment, ByVal sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment) : Me.SortOrder = sortOrder
        End Sub
        Public Sub New(ByVal fieldName As String, ByVal caption As String, ByVal width As Integer, ByVal formatType As DevExpress.Utils.FormatType, ByVal formatString As String, ByVal visible As Boolean, ByVal alignment As DevExpress.Utils.HorzAlignment, ByVal sortOrder As DevExpress.Data.ColumnSortOrder, ByVal allowSort As DevExpress.Utils.DefaultBoolean)
            Me.New(fieldName, caption, width, formatType, formatString, visible, alignment, sortOrder) : Me.AllowSort = allowSort
        End Sub
        Public Property FieldName As String
        Public Property Caption As String
        Public Property Width As Integer = 20
        Public Property FormatType As DevExpress.Utils.FormatType
        Public Property FormatString As String = ""
        Public Property Visible As Boolean = True
        Public Property Alignment As DevExpress.Utils.HorzAlignment
        Public Property SortOrder As DevExpress.Data.ColumnSortOrder
        Public Property AllowSort As DevExpress.Utils.DefaultBoolean
        Public Function GetDisplayText(ByVal value As Object) As String
            Return New DevExpress.Utils.FormatInfo With {.FormatType = FormatType, .FormatString = FormatString}.GetDisplayText(value)
        End Function
    End Class

    Public Class LookUpColumnInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of LookUpColumnInfo)
        Public Sub AddRange(ByVal columns As LookUpColumnInfo())
            For Each c As LookUpColumnInfo In columns : Add(c) : Next
        End Sub
        Public Overloads Function Add(ByVal fieldName As String) As LookUpColumnInfo
            Dim c As New LookUpColumnInfo(fieldName) : Add(c) : Return c
        End Function
        Default Public Overloads ReadOnly Property Item(ByVal fieldName As String) As LookUpColumnInfo
            Get
                Return Me.FirstOrDefault(Function(c) String.Equals(c.FieldName, fieldName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property
        Public ReadOnly Property VisibleCount As Integer
            Get
                Return Enumerable.Count(Me, Function(c) c.Visible)
            End Get
        End Property
    End Class
End Namespace
