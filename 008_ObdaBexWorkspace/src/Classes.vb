' Defines plain data holders and typed collections for grid columns, filter fields, menus, action
' menus, parameters and database update steps, plus two general event argument classes. Every
' collection derives from CollectionBase and sends Add, Remove and the indexer through List, which
' is the collection itself seen as IList, so base validation and the On...Complete hooks run on
' each change. Items are built by chained constructors in which each overload calls the one with
' one argument fewer and then sets one more member. Menu, action menu, parameter and update items
' each own a nested collection of their own kind, which forms trees. Only the filter field, action
' menu and parameter collections report changes, and only the filter field collection reacts to
' inherited Clear, RemoveAt or indexer writes.
Imports System.ComponentModel

''' <summary>
''' Types declared in a module are promoted to the enclosing namespace, so callers can write
''' ObdaBex.Workspace.ElreVexGridColumn without the module name.
''' </summary>
Public Module Classes

#Region "Event Args"

    ''' <summary>
    ''' General event payload with a main Data object and ten untyped slots. Their meaning is agreed
    ''' between the code that raises the event and the code that handles it. The constructors chain,
    ''' so New(d, p1, p2, p3) runs New(d) and then sets Param1, Param2 and Param3 in that order.
    ''' Param4 to Param10 can only be filled through the public fields.
    ''' </summary>
    Public Class ElreVexEventArgs
        Inherits EventArgs

        Public Data As Object
        Public Param1 As Object
        Public Param2 As Object
        Public Param3 As Object
        Public Param4 As Object
        Public Param5 As Object
        Public Param6 As Object
        Public Param7 As Object
        Public Param8 As Object
        Public Param9 As Object
        Public Param10 As Object

        ''' <summary>
        ''' Leaves every field Nothing. The parameter collection raises its CollectionChanged event
        ''' with an instance built this way.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(Data As Object)
            Me.Data = Data
        End Sub

        Public Sub New(Data As Object, Param1 As Object)
            Me.New(Data)
            Me.Param1 = Param1
        End Sub

        Public Sub New(Data As Object, Param1 As Object, Param2 As Object)
            Me.New(Data, Param1)
            Me.Param2 = Param2
        End Sub

        Public Sub New(Data As Object, Param1 As Object, Param2 As Object, Param3 As Object)
            Me.New(Data, Param1, Param2)
            Me.Param3 = Param3
        End Sub
    End Class

    ''' <summary>
    ''' Same pattern as ElreVexEventArgs with an ID in front. The constructors fill ID, Data, Param1 and
    ''' Param2; the rest can only be set through the fields.
    ''' </summary>
    Public Class ElreVexInterfaceEventArgs
        Inherits EventArgs

        Public ID As Object
        Public Data As Object
        Public Param1 As Object
        Public Param2 As Object
        Public Param3 As Object
        Public Param4 As Object
        Public Param5 As Object
        Public Param6 As Object
        Public Param7 As Object
        Public Param8 As Object
        Public Param9 As Object
        Public Param10 As Object

        Public Sub New()
        End Sub

        Public Sub New(ID As Object)
            Me.ID = ID
        End Sub

        Public Sub New(ID As Object, Data As Object)
            Me.New(ID)
            Me.Data = Data
        End Sub

        Public Sub New(ID As Object, Data As Object, Param1 As Object)
            Me.New(ID, Data)
            Me.Param1 = Param1
        End Sub

        Public Sub New(ID As Object, Data As Object, Param1 As Object, Param2 As Object)
            Me.New(ID, Data, Param1)
            Me.Param2 = Param2
        End Sub
    End Class

#End Region

#Region "Grid"

    ''' <summary>
    ''' Typed wrapper over CollectionBase for grid column definitions. It raises no events of its
    ''' own. Adding Nothing is refused by CollectionBase's default validation with an
    ''' ArgumentNullException.
    ''' </summary>
    Public Class ElreVexGridColumnCollection
        Inherits CollectionBase

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexGridColumn
            Get
                ' List is this collection seen as IList, so an index outside 0 to Count - 1 throws
                ' ArgumentOutOfRangeException from the inner list. The cast succeeds for anything
                ' added through the typed Add.
                Return DirectCast(List.Item(Index), ElreVexGridColumn)
            End Get
        End Property

        Public Function Contains(ByVal GridColumn As ElreVexGridColumn) As Boolean
            ' Uses the column's Equals, which is reference equality because ElreVexGridColumn does
            ' not override it. Two separate columns with the same FieldName are therefore
            ' different entries.
            Return List.Contains(GridColumn)
        End Function

        ''' <summary>
        ''' Returns the zero-based position of the new column. Duplicates are accepted, so adding
        ''' the same instance twice gives two entries, at indexes 0 and 1 in an empty collection.
        ''' </summary>
        Public Function Add(ByVal GridColumn As ElreVexGridColumn) As Integer
            Return List.Add(GridColumn)
        End Function

        Public Sub Remove(ByVal GridColumn As ElreVexGridColumn)
            ' CollectionBase throws ArgumentException when the column is not in the list. When the
            ' column appears more than once, only the first occurrence is removed.
            List.Remove(GridColumn)
        End Sub
    End Class

    ''' <summary>
    ''' Describes one grid column through explicit backing fields. No setter checks its value, so a
    ''' width of zero or below, or a Nothing field name, is stored as given.
    ''' </summary>
    Public Class ElreVexGridColumn

        Private _FieldName As String
        Public Property FieldName() As String
            Get
                Return _FieldName
            End Get
            Set(ByVal value As String)
                _FieldName = value
            End Set
        End Property

        Private _Caption As String
        Public Property Caption() As String
            Get
                Return _Caption
            End Get
            Set(ByVal value As String)
                _Caption = value
            End Set
        End Property

        Private _Width As Integer
        Public Property Width() As Integer
            Get
                Return _Width
            End Get
            Set(ByVal value As Integer)
                _Width = value
            End Set
        End Property

        Private _Visible As Boolean
        Public Property Visible() As Boolean
            Get
                Return _Visible
            End Get
            Set(ByVal value As Boolean)
                _Visible = value
            End Set
        End Property

        Private _ColumnType As Enumerators.ElreVexDataColumnType
        Public Property ColumnType() As Enumerators.ElreVexDataColumnType
            Get
                Return _ColumnType
            End Get
            Set(ByVal value As Enumerators.ElreVexDataColumnType)
                _ColumnType = value
            End Set
        End Property

        Private _SortMode As Enumerators.ElreVexDataSortType
        Public Property SortMode() As Enumerators.ElreVexDataSortType
            Get
                Return _SortMode
            End Get
            Set(ByVal value As Enumerators.ElreVexDataSortType)
                _SortMode = value
            End Set
        End Property

        Private _Align As Enumerators.ElreVexAlignType
        Public Property Align() As Enumerators.ElreVexAlignType
            Get
                Return _Align
            End Get
            Set(ByVal value As Enumerators.ElreVexAlignType)
                _Align = value
            End Set
        End Property

        Private _Format As String
        Public Property Format() As String
            Get
                Return _Format
            End Get
            Set(ByVal value As String)
                _Format = value
            End Set
        End Property

        ''' <summary>
        ''' Prefers the caption, then the field name, then a fixed label. Trim turns Nothing into an
        ''' empty string, so unset values fall through: Caption "  " with FieldName "Qty" returns
        ''' "Qty". The chosen text is returned untrimmed, so Caption " Name " keeps its spaces.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_Caption) <> "" Then
                Return _Caption
            ElseIf Trim(_FieldName) <> "" Then
                Return _FieldName
            Else
                Return "GridColumn"
            End If
        End Function

        ''' <summary>
        ''' Sets the defaults that every other overload starts from: width 100, visible, no sorting
        ''' and left alignment. ColumnType is not set here, so it keeps the zero value of its
        ''' enumeration, and Format stays Nothing.
        ''' </summary>
        Public Sub New()
            _Width = 100
            _Visible = True
            _SortMode = Enumerators.ElreVexDataSortType.None
            _Align = ObdaBex.Workspace.Enumerators.ElreVexAlignType.Left
        End Sub

        ''' <summary>
        ''' Each longer overload calls the one with one argument fewer and then assigns its last
        ''' argument. Every overload therefore passes through New() first, and its defaults hold
        ''' unless a later step replaces them.
        ''' </summary>
        Public Sub New(ByVal Caption As String)
            Me.New()
            Me.Caption = Caption
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String)
            Me.New(Caption)
            Me.FieldName = FieldName
        End Sub

        ''' <summary>
        ''' The Width argument replaces the default of 100. New("Price", "price", 80) gives Width
        ''' 80, while Visible stays True.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer)
            Me.New(Caption, FieldName)
            Me.Width = Width
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal Visible As Boolean)
            Me.New(Caption, FieldName, Width)
            Me.Visible = Visible
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal Visible As Boolean, ByVal ColumnType As Enumerators.ElreVexDataColumnType)
            Me.New(Caption, FieldName, Width, Visible)
            Me.ColumnType = ColumnType
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal Visible As Boolean, ByVal ColumnType As Enumerators.ElreVexDataColumnType, ByVal Format As String)
            Me.New(Caption, FieldName, Width, Visible, ColumnType)
            Me.Format = Format
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal Visible As Boolean, ByVal ColumnType As Enumerators.ElreVexDataColumnType, ByVal Format As String, ByVal SortMode As Enumerators.ElreVexDataSortType)
            Me.New(Caption, FieldName, Width, Visible, ColumnType, Format)
            Me.SortMode = SortMode
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal Visible As Boolean, ByVal ColumnType As Enumerators.ElreVexDataColumnType, ByVal Format As String, ByVal SortMode As Enumerators.ElreVexDataSortType, ByVal Align As Enumerators.ElreVexAlignType)
            Me.New(Caption, FieldName, Width, Visible, ColumnType, Format, SortMode)
            Me.Align = Align
        End Sub
    End Class

#End Region

#Region "Filter"

    ''' <summary>
    ''' Holds filter fields and, when an ElreVexFilterControl was passed to the constructor, asks it
    ''' to rebuild its filter GUI after each change. There are two notification paths. The
    ''' On...Complete overrides fire for every change made through the base class, including
    ''' inherited Clear and RemoveAt. OnItemAdded and OnItemRemoved fire only from this class's own
    ''' Add and Remove.
    ''' </summary>
    Public Class ElreVexFilterFieldsCollection
        Inherits CollectionBase

        ''' <summary>
        ''' Both events pass the affected field as a third argument, next to a new empty EventArgs.
        ''' </summary>
        Public Event OnItemAdded(ByVal source As Object, ByVal e As EventArgs, ByVal FilterField As ElreVexFilterField)
        Public Event OnItemRemoved(ByVal source As Object, ByVal e As EventArgs, ByVal FilterField As ElreVexFilterField)

        ''' <summary>
        ''' Stays Nothing when the parameterless constructor is used. The collection then still
        ''' raises its events but triggers no GUI rebuild.
        ''' </summary>
        Private FilterControl As ElreVexFilterControl = Nothing

        Public Sub New()
        End Sub

        Public Sub New(ByVal FilterControl As ElreVexFilterControl)
            Me.FilterControl = FilterControl
        End Sub

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexFilterField
            Get
                Return DirectCast(List.Item(Index), ElreVexFilterField)
            End Get
        End Property

        Public Function Contains(ByVal FilterField As ElreVexFilterField) As Boolean
            Return List.Contains(FilterField)
        End Function

        Public Function Add(ByVal FilterField As ElreVexFilterField) As Integer
            Dim i As Integer
            ' List.Add runs OnInsertComplete, so the filter GUI has already been rebuilt when
            ' OnItemAdded handlers run. If base validation throws for a Nothing field, neither the
            ' rebuild nor the event happens.
            i = List.Add(FilterField)
            RaiseEvent OnItemAdded(Me, New EventArgs(), FilterField)
            Return i
        End Function

        Public Sub Remove(ByVal FilterField As ElreVexFilterField)
            ' If the field is not in the list, CollectionBase throws here and OnItemRemoved is not
            ' raised. Otherwise OnRemoveComplete has rebuilt the GUI before the event fires.
            List.Remove(FilterField)
            RaiseEvent OnItemRemoved(Me, New EventArgs(), FilterField)
        End Sub

        ''' <summary>
        ''' Inherited Clear lands here. It rebuilds the GUI once but raises no OnItemRemoved, so
        ''' listeners that track individual fields are not told which fields went away.
        ''' </summary>
        Protected Overrides Sub OnClearComplete()
            MyBase.OnClearComplete()
            NotifyFilterGUI()
        End Sub

        ''' <summary>
        ''' Reached from both Remove and inherited RemoveAt, so each removal rebuilds the GUI once.
        ''' </summary>
        Protected Overrides Sub OnRemoveComplete(ByVal index As Integer, ByVal value As Object)
            MyBase.OnRemoveComplete(index, value)
            NotifyFilterGUI()
        End Sub

        ''' <summary>
        ''' Only reachable by writing through the IList indexer, because the typed Item property
        ''' here is read-only.
        ''' </summary>
        Protected Overrides Sub OnSetComplete(ByVal index As Integer, ByVal oldValue As Object, ByVal newValue As Object)
            MyBase.OnSetComplete(index, oldValue, newValue)
            NotifyFilterGUI()
        End Sub

        ''' <summary>
        ''' Runs after every successful insertion, whether it comes from Add or from IList.Insert.
        ''' </summary>
        Protected Overrides Sub OnInsertComplete(ByVal index As Integer, value As Object)
            MyBase.OnInsertComplete(index, value)
            NotifyFilterGUI()
        End Sub

        ''' <summary>
        ''' Calls CreateFilterGUI once per change, so adding ten fields one at a time rebuilds the
        ''' GUI ten times.
        ''' </summary>
        Private Sub NotifyFilterGUI()
            If FilterControl IsNot Nothing Then
                FilterControl.CreateFilterGUI()
            End If
        End Sub
    End Class

    ''' <summary>
    ''' Settings for one filter input, grouped by Category for a property grid: general field
    ''' settings, the database column it maps to, and members for boolean, date, number and chooser
    ''' filters. The property initializers set the starting values. The DefaultValue attributes only
    ''' tell the designer which values count as unchanged.
    ''' </summary>
    Public Class ElreVexFilterField

        <Category("Database")>
        <Description("Name of database field.")>
        Public Property FieldName As String

        <Category("Field")>
        <Description("Label caption.")>
        Public Property Caption As String

        <Category("Field")>
        <Description("Width of the field in pixels.")>
        Public Property Width As Integer = 100

        <Category("Field")>
        <Description("Width of the field label in pixels.")>
        Public Property LabelWidth As Integer = 100

        <Category("Field")>
        <Description("Visibility of the field.")>
        Public Property Visible As Boolean = True

        <Category("Field")>
        <Description("Type of the filter field.")>
        Public Property FilterType As Enumerators.ElreVexFilterColumnType

        <Category("Field")>
        <Description("Custom control for the field.")>
        Public Property CustomControl As Object

        ''' <summary>
        ''' Defaults to the String member. Only the five-argument and longer constructors replace
        ''' it.
        ''' </summary>
        <Category("Database")>
        <Description("Type of database field.")>
        Public Property ColumnType As Database.Types.DatabaseLayerDBType = Database.Types.DatabaseLayerDBType.String

        <Category("Field")>
        <Description("Level of filter field.")>
        Public Property Level As Enumerators.ElreVexFilterLevelType = Enumerators.ElreVexFilterLevelType.Level0

        ' TYPE BOOLEAN

        <Category("TypeBoolean")>
        <DefaultValue(GetType(Boolean), "False")>
        Public Property Checked As Boolean = False

        ''' <summary>
        ''' Starts as Indeterminate, while Checked starts as False. The two are stored separately,
        ''' and nothing in this class keeps them in step.
        ''' </summary>
        <Category("TypeBoolean")>
        <DefaultValue(GetType(CheckState), "Indeterminate")>
        Public Property CheckState As CheckState = CheckState.Indeterminate

        ' TYPE DATE

        <Category("Field")>
        <Description("Date or number format of the filter field.")>
        Public Property Format As String

        <Category("Field")>
        <Description("Define type of comparation for the first field (or only, if the RangedValue is set to False).")>
        Public Property Compare1 As Enumerators.ElreVexFilterCompareType

        <Category("Field")>
        <Description("If the RangedValue is set to True, define type of comparation for the second field.")>
        Public Property Compare2 As Enumerators.ElreVexFilterCompareType

        <Category("Field")>
        <Description("If set to True, enables entry od From-To values. Valid only form Date and Numberic types.")>
        <DefaultValue(GetType(Boolean), "False")>
        Public Property RangedValue As Boolean = False

        ' TYPE NUMBER

        <Category("Number")>
        <Description("Number of decimals of the filter field.")>
        Public Property NumberDecimals As Integer = 0

        ' TYPE CHOOSER

        <Category("Chooser")>
        <DefaultValue(GetType(Short), "Custom")>
        Public Property ChooserDataTable As Enumerators.ElreVexDataTableType = Enumerators.ElreVexDataTableType.Custom

        <Category("Chooser")>
        <Description("Define custom database table name. Used only when DataTable is set to 'Custom'.")>
        Public Property ChooserCustomTableName As String

        <Category("Chooser")>
        <Description("Define query which will be evaluated when fetching data. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is not defined.")>
        Public Property ChooserCustomQuery As String

        <Category("Chooser")>
        <Description("Define primary key name for the data. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is defined.")>
        Public Property ChooserCustomPrimaryKey As String

        <Category("Chooser")>
        <Description("Define name of the field which value will be shown on the text value of the control. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is defined.")>
        Public Property ChooserCustomDisplayField As String

        <Category("Chooser")>
        <DefaultValue(GetType(Boolean), "False")>
        <Description("If True, 'Show inactive data' check box is checked.")>
        Public Property ChooserShowInactive As Boolean = False

        <Category("Chooser")>
        <DefaultValue(GetType(Boolean), "False ")>
        <Description("If True, data is fetched when user clicks on popup.")>
        Public Property ChooserFetchDataOnPopup As Boolean = False

        <Category("Chooser")>
        <DefaultValue(GetType(Boolean), "False")>
        <Description("If True, grid header of the dropdown is visible.")>
        Public Property ChooserShowGridHeader As Boolean = False

        ''' <summary>
        ''' Has no initializer, so it starts as an empty Size of 0 by 0.
        ''' </summary>
        <Category("Chooser")>
        <Description("Size of the drop down list.")>
        Public Property ChooserDropDownSize As Size

        ''' <summary>
        ''' Both callbacks are public fields rather than properties, so a property grid does not
        ''' list them and they must be assigned in code.
        ''' </summary>
        Public ClearCallback As Functions.ElreVexCallbackFunction
        Public FilterCallback As Functions.ElreVexFilterFieldCallbackFunction

        ''' <summary>
        ''' Reads the backing fields that Visual Basic generates for the Caption and FieldName
        ''' auto-properties. The fallback order is the same as for grid columns: with no caption and
        ''' FieldName "date_from", the result is "date_from".
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_Caption) <> "" Then
                Return _Caption
            ElseIf Trim(_FieldName) <> "" Then
                Return _FieldName
            Else
                Return "FilterField"
            End If
        End Function

        ''' <summary>
        ''' The property initializers are the only defaults: width and label width 100, visible,
        ''' Level0, the String column type and a Custom chooser table.
        ''' </summary>
        Public Sub New()
        End Sub

        Public Sub New(ByVal Caption As String)
            Me.New()
            Me.Caption = Caption
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String)
            Me.New(Caption)
            Me.FieldName = FieldName
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer)
            Me.New(Caption, FieldName)
            Me.Width = Width
        End Sub

        ''' <summary>
        ''' FilterType has no initializer, so the shorter constructors leave it at the zero value of
        ''' its enumeration. No constructor sets Compare2 or the custom chooser settings; they must
        ''' be set through their properties.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal FilterType As Enumerators.ElreVexFilterColumnType)
            Me.New(Caption, FieldName, Width)
            Me.FilterType = FilterType
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal FilterType As Enumerators.ElreVexFilterColumnType, ByVal ColumnType As Database.Types.DatabaseLayerDBType)
            Me.New(Caption, FieldName, Width, FilterType)
            Me.ColumnType = ColumnType
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal FilterType As Enumerators.ElreVexFilterColumnType, ByVal ColumnType As Database.Types.DatabaseLayerDBType, ByVal Compare1 As Enumerators.ElreVexFilterCompareType)
            Me.New(Caption, FieldName, Width, FilterType, ColumnType)
            Me.Compare1 = Compare1
        End Sub

        ''' <summary>
        ''' The DataTable argument is stored in ChooserDataTable and replaces its Custom default.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal FilterType As Enumerators.ElreVexFilterColumnType, ByVal ColumnType As Database.Types.DatabaseLayerDBType, ByVal Compare1 As Enumerators.ElreVexFilterCompareType, ByVal DataTable As Enumerators.ElreVexDataTableType)
            Me.New(Caption, FieldName, Width, FilterType, ColumnType, Compare1)
            Me.ChooserDataTable = DataTable
        End Sub

        Public Sub New(ByVal Caption As String, ByVal FieldName As String, ByVal Width As Integer, ByVal FilterType As Enumerators.ElreVexFilterColumnType, ByVal ColumnType As Database.Types.DatabaseLayerDBType, ByVal Compare1 As Enumerators.ElreVexFilterCompareType, ByVal DataTable As Enumerators.ElreVexDataTableType, ByVal CustomControl As Object)
            Me.New(Caption, FieldName, Width, FilterType, ColumnType, Compare1, DataTable)
            Me.CustomControl = CustomControl
        End Sub
    End Class

#End Region

#Region "Menu"

    ''' <summary>
    ''' Ordered list of menu items with no change events. Each item holds its own child collection,
    ''' so a menu tree is built by adding items to an item's Items.
    ''' </summary>
    Public Class ElreVexMenuCollection
        Inherits CollectionBase

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexMenuItem
            Get
                Return DirectCast(List.Item(Index), ElreVexMenuItem)
            End Get
        End Property

        ''' <summary>
        ''' List is this collection seen as IList, so this property returns the same instance.
        ''' coll.Items.Add(x) therefore does the same as coll.Add(x).
        ''' </summary>
        Public ReadOnly Property Items As ElreVexMenuCollection
            Get
                Return DirectCast(List, ElreVexMenuCollection)
            End Get
        End Property

        Public Function Contains(ByVal MenuItem As ElreVexMenuItem) As Boolean
            Return List.Contains(MenuItem)
        End Function

        ''' <summary>
        ''' Duplicates are accepted, and no parent is recorded. One item added to two menus appears
        ''' in both and is the same object in each.
        ''' </summary>
        Public Function Add(ByVal MenuItem As ElreVexMenuItem) As Integer
            Return List.Add(MenuItem)
        End Function

        Public Sub Remove(ByVal MenuItem As ElreVexMenuItem)
            List.Remove(MenuItem)
        End Sub
    End Class

    ''' <summary>
    ''' One entry of a menu tree. The Items field is created with the item, so children can be added
    ''' right away unless code has replaced the public field.
    ''' </summary>
    Public Class ElreVexMenuItem
        Public Items As New ElreVexMenuCollection

        <Category("MenuItem")>
        <Description("Menu item's ID. Used for manipulation of item in console.")>
        Public Property ID As String

        <Category("MenuItem")>
        <Description("Language translation ID.")>
        Public Property TranslationID As Integer = 0

        <Category("MenuItem")>
        <Description("Menu item's caption.")>
        Public Property Caption As String

        <Category("MenuItem")>
        <Description("Visibility of the menu item.")>
        Public Property Visible As Boolean = True

        <Category("MenuItem")>
        <Description("True if menu item is enabled.")>
        Public Property Enabled As Boolean = True

        <Category("MenuItem")>
        <Description("Image of menu item.")>
        Public Property ItemImage As Image

        ''' <summary>
        ''' The callback and its arguments are stored together. The arguments object is held by
        ''' reference, so later changes to it are seen by anyone who reads this property.
        ''' </summary>
        Public Property MenuItemCallback As Functions.ElreVexMenuItemCallback
        Public Property MenuItemCallbackArgs As ElreVexEventArgs

        ''' <summary>
        ''' Checks only the caption, whereas grid columns and filter fields fall back to a field
        ''' name. An item that has only an ID shows the fixed label.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_Caption) <> "" Then
                Return _Caption
            Else
                Return "SideMenuItem"
            End If
        End Function

        Public Sub New()
        End Sub

        Public Sub New(ByVal Caption As String)
            Me.New()
            Me.Caption = Caption
        End Sub

        ''' <summary>
        ''' The argument order here is Caption, ID, TranslationID, while ElreVexActionMenuItem takes
        ''' Caption, TranslationID, ID. Positional calls copied between the two classes must be
        ''' reordered.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal ID As String)
            Me.New(Caption)
            Me.ID = ID
        End Sub

        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer)
            Me.New(Caption, ID)
            Me.TranslationID = TranslationID
        End Sub

        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer, ByVal ItemImage As Image)
            Me.New(Caption, ID, TranslationID)
            Me.ItemImage = ItemImage
        End Sub

        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer, ByVal ItemImage As Image, ByVal MenuItemCallback As Functions.ElreVexMenuItemCallback)
            Me.New(Caption, ID, TranslationID, ItemImage)
            Me.MenuItemCallback = MenuItemCallback
        End Sub

        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer, ByVal ItemImage As Image, ByVal MenuItemCallback As Functions.ElreVexMenuItemCallback, ByVal MenuItemCallbackArgs As ElreVexEventArgs)
            Me.New(Caption, ID, TranslationID, ItemImage, MenuItemCallback)
            Me.MenuItemCallbackArgs = MenuItemCallbackArgs
        End Sub

        ''' <summary>
        ''' The last two overloads add Enabled and then Visible. Without them, both keep their True
        ''' initializers.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer, ByVal ItemImage As Image, ByVal MenuItemCallback As Functions.ElreVexMenuItemCallback, ByVal MenuItemCallbackArgs As ElreVexEventArgs, ByVal Enabled As Boolean)
            Me.New(Caption, ID, TranslationID, ItemImage, MenuItemCallback, MenuItemCallbackArgs)
            Me.Enabled = Enabled
        End Sub

        Public Sub New(ByVal Caption As String, ByVal ID As String, ByVal TranslationID As Integer, ByVal ItemImage As Image, ByVal MenuItemCallback As Functions.ElreVexMenuItemCallback, ByVal MenuItemCallbackArgs As ElreVexEventArgs, ByVal Enabled As Boolean, ByVal Visible As Boolean)
            Me.New(Caption, ID, TranslationID, ItemImage, MenuItemCallback, MenuItemCallbackArgs, Enabled)
            Me.Visible = Visible
        End Sub
    End Class

    ''' <summary>
    ''' Works like the menu collection but raises CollectionChanged after Add and Remove. It has no
    ''' On...Complete overrides, so inherited Clear, RemoveAt or an IList indexer write change the
    ''' list without notice. A change inside a child item's Items raises only that child
    ''' collection's event.
    ''' </summary>
    Public Class ElreVexActionMenuCollection
        Inherits CollectionBase

        Public Event CollectionChanged(source As Object, e As EventArgs)

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexActionMenuItem
            Get
                Return DirectCast(List.Item(Index), ElreVexActionMenuItem)
            End Get
        End Property

        Public ReadOnly Property Items As ElreVexActionMenuCollection
            Get
                Return DirectCast(List, ElreVexActionMenuCollection)
            End Get
        End Property

        Public Function Contains(ByVal ActionMenuItem As ElreVexActionMenuItem) As Boolean
            Return List.Contains(ActionMenuItem)
        End Function

        Public Function Add(ByVal ActionMenuItem As ElreVexActionMenuItem) As Integer
            Dim i As Integer = List.Add(ActionMenuItem)
            ' Raised after List.Add has succeeded, so handlers already see the new item. A Nothing
            ' item throws before the event is raised.
            RaiseEvent CollectionChanged(Me, New EventArgs())
            Return i
        End Function

        Public Sub Remove(ByVal ActionMenuItem As ElreVexActionMenuItem)
            List.Remove(ActionMenuItem)
            ' Reached only when List.Remove did not throw, which means the item was in the list.
            RaiseEvent CollectionChanged(Me, New EventArgs())
        End Sub
    End Class

    ''' <summary>
    ''' Action menu entry with its own nested action menu collection. Unlike ElreVexMenuItem, its ID
    ''' is an Object that starts as Nothing.
    ''' </summary>
    Public Class ElreVexActionMenuItem
        Public Items As New ElreVexActionMenuCollection

        <Category("ActionMenuItem")>
        <Description("Action menu item ID.")>
        Public Property ID As Object = Nothing

        <Category("ActionMenuItem")>
        <Description("Language translation ID.")>
        Public Property TranslationID As Integer = 0

        <Category("ActionMenuItem")>
        <Description("Menu item's caption.")>
        Public Property Caption As String

        <Category("ActionMenuItem")>
        <Description("Visibility of the menu item.")>
        Public Property Visible As Boolean = True

        <Category("ActionMenuItem")>
        <Description("True if menu item is enabled.")>
        Public Property Enabled As Boolean = True

        <Category("ActionMenuItem")>
        <Description("Image of menu item.")>
        Public Property ItemImage As Image

        <Category("ActionMenuItem")>
        <Description("Callback function.")>
        Public Property MenuItemCallback As Functions.ElreVexMenuItemCallback

        <Category("ActionMenuItem")>
        <Description("Callback function event arguments.")>
        Public Property MenuItemCallbackArgs As ElreVexEventArgs

        ''' <summary>
        ''' Returns the fixed label when the caption is blank or Nothing.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_Caption) <> "" Then
                Return _Caption
            Else
                Return "ActionMenuItem"
            End If
        End Function

        Public Sub New()
        End Sub

        Public Sub New(ByVal Caption As String)
            Me.New()
            Me.Caption = Caption
        End Sub

        Public Sub New(ByVal Caption As String, ByVal TranslationID As Integer)
            Me.New(Caption)
            Me.TranslationID = TranslationID
        End Sub

        Public Sub New(ByVal Caption As String, ByVal TranslationID As Integer, ByVal ID As Object)
            Me.New(Caption, TranslationID)
            Me.ID = ID
        End Sub

        Public Sub New(ByVal Caption As String, ByVal TranslationID As Integer, ByVal ID As Object, ByVal ItemImage As Image)
            Me.New(Caption, TranslationID, ID)
            Me.ItemImage = ItemImage
        End Sub

        ''' <summary>
        ''' No overload sets Enabled, Visible or MenuItemCallbackArgs; they are set through their
        ''' properties after construction.
        ''' </summary>
        Public Sub New(ByVal Caption As String, ByVal TranslationID As Integer, ByVal ID As Object, ByVal ItemImage As Image, ByVal MenuItemCallback As Functions.ElreVexMenuItemCallback)
            Me.New(Caption, TranslationID, ID, ItemImage)
            Me.MenuItemCallback = MenuItemCallback
        End Sub
    End Class

#End Region

#Region "Parameter"

    ''' <summary>
    ''' Ordered key and value list that allows duplicate keys, because Add never checks for them.
    ''' Lookups scan from the start and return the first match.
    ''' </summary>
    Public Class ElreVexParameterCollection
        Inherits CollectionBase

        ''' <summary>
        ''' Raised with an empty ElreVexEventArgs, so handlers get no indication of which item changed.
        ''' </summary>
        Public Event CollectionChanged(ByVal source As Object, e As ElreVexEventArgs)

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexParameterItem
            Get
                Return DirectCast(List.Item(Index), ElreVexParameterItem)
            End Get
        End Property

        Public ReadOnly Property Items As ElreVexParameterCollection
            Get
                Return DirectCast(List, ElreVexParameterCollection)
            End Get
        End Property

        Public Function Contains(ByVal ParameterItem As ElreVexParameterItem) As Boolean
            Return List.Contains(ParameterItem)
        End Function

        Public Function Add(ByVal ParameterItem As ElreVexParameterItem) As Integer
            ' The event fires after the item is in the list, so handlers that read Count see the
            ' new size.
            Dim i As Integer = List.Add(ParameterItem)
            RaiseEvent CollectionChanged(Me, New ElreVexEventArgs())
            Return i
        End Function

        ''' <summary>
        ''' Returns the index from the typed Add, boxed as Object, such as 0 for the first
        ''' parameter. The new item gets IsTMObject True from its initializer.
        ''' </summary>
        Public Function Add(ByVal Key As String, ByVal Value As Object) As Object
            Return Add(New ElreVexParameterItem(Key, Value))
        End Function

        Public Function Add(ByVal Key As String, ByVal Value As Object, ByVal IsTMObject As Boolean) As Object
            Return Add(New ElreVexParameterItem(Key, Value, IsTMObject))
        End Function

        Public Sub Remove(ByVal ParameterItem As ElreVexParameterItem)
            ' If the item is not in the list, CollectionBase throws and no event is raised.
            List.Remove(ParameterItem)
            RaiseEvent CollectionChanged(Me, New ElreVexEventArgs())
        End Sub

        ''' <summary>
        ''' Matches keys by case-sensitive ordinal comparison through String.Equals. With keys "Id"
        ''' and "ID" stored, asking for "ID" returns the second one. Items with a Nothing key are
        ''' skipped, so a Nothing argument always returns Nothing, and a key that is not found
        ''' returns Nothing rather than throwing.
        ''' </summary>
        Public Function GetItemByKey(ByVal Key As String) As ElreVexParameterItem
            For Each ParameterItem As ElreVexParameterItem In List
                If ParameterItem.Key IsNot Nothing AndAlso ParameterItem.Key.Equals(Key) Then Return ParameterItem
            Next
            Return Nothing
        End Function

        ''' <summary>
        ''' Compares with the stored value's own Equals, so the type of a boxed number matters: a
        ''' stored Integer 5 does not match a Long 5. Items whose Value is Nothing are skipped, so
        ''' searching for Nothing returns Nothing.
        ''' </summary>
        Public Function GetItemByValue(ByVal Value As Object) As ElreVexParameterItem
            For Each ParameterItem As ElreVexParameterItem In List
                If ParameterItem.Value IsNot Nothing AndAlso ParameterItem.Value.Equals(Value) Then Return ParameterItem
            Next
            Return Nothing
        End Function
    End Class

    ''' <summary>
    ''' Key and value pair that also owns a nested parameter collection. IsTMObject starts as True,
    ''' and only the three-argument constructor changes it.
    ''' </summary>
    Public Class ElreVexParameterItem
        Public Items As New ElreVexParameterCollection

        <Category("ParameterItem")>
        <Description("Parameter Key.")>
        Public Property Key As String = Nothing

        <Category("ParameterItem")>
        <Description("Parameter value.")>
        Public Property Value As Object

        Public Property IsTMObject As Boolean = True

        ''' <summary>
        ''' Shows the key, or the fixed label when the key is Nothing or blank.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_Key) <> "" Then
                Return _Key
            Else
                Return "ParameterItem"
            End If
        End Function

        Public Sub New()
        End Sub

        Public Sub New(ByVal Key As String)
            Me.New()
            Me.Key = Key
        End Sub

        Public Sub New(ByVal Key As String, ByVal Value As Object)
            Me.New(Key)
            Me.Value = Value
        End Sub

        Public Sub New(ByVal Key As String, ByVal Value As Object, ByVal IsTMObject As Boolean)
            Me.New(Key, Value)
            Me.IsTMObject = IsTMObject
        End Sub
    End Class

#End Region

#Region "Update"

    ''' <summary>
    ''' Plain ordered list of update items. It neither sorts by Version nor rejects repeated
    ''' versions, so items stay in the order of the Add calls.
    ''' </summary>
    Public Class ElreVexDatabaseUpdateCollection
        Inherits CollectionBase

        Public Default ReadOnly Property Item(ByVal Index As Integer) As ElreVexDatabaseUpdateItem
            Get
                Return DirectCast(List.Item(Index), ElreVexDatabaseUpdateItem)
            End Get
        End Property

        Public ReadOnly Property Items As ElreVexDatabaseUpdateCollection
            Get
                Return DirectCast(List, ElreVexDatabaseUpdateCollection)
            End Get
        End Property

        Public Function Contains(ByVal UpdateItem As ElreVexDatabaseUpdateItem) As Boolean
            Return List.Contains(UpdateItem)
        End Function

        Public Function Add(ByVal UpdateItem As ElreVexDatabaseUpdateItem) As Integer
            Return List.Add(UpdateItem)
        End Function

        Public Sub Remove(ByVal UpdateItem As ElreVexDatabaseUpdateItem)
            List.Remove(UpdateItem)
        End Sub
    End Class

    ''' <summary>
    ''' One update step: SQL text that starts empty, an item type that starts as SQL, and a version
    ''' number that starts at 0.
    ''' </summary>
    Public Class ElreVexDatabaseUpdateItem
        Public Items As New ElreVexDatabaseUpdateCollection

        Public Property SQL As String = ""
        Public Property ItemType As Enumerators.ElreVexUpdateItemType = Enumerators.ElreVexUpdateItemType.SQL
        Public Property Version As Integer = 0

        ''' <summary>
        ''' Returns the whole SQL text, so a long statement gives a long label. Empty or blank SQL
        ''' gives the fixed label.
        ''' </summary>
        Public Overrides Function ToString() As String
            If Trim(_SQL) <> "" Then
                Return _SQL
            Else
                Return "DatabaseUpdateItem"
            End If
        End Function

        Public Sub New()
        End Sub

        ''' <summary>
        ''' Takes Version before SQL, the reverse of the property order. New(3, sql) stores Version
        ''' 3 and the given text.
        ''' </summary>
        Public Sub New(ByVal Version As Integer, ByVal SQL As String)
            Me.New()
            Me.SQL = SQL
            Me.Version = Version
        End Sub

        Public Sub New(ByVal Version As Integer, ByVal SQL As String, ByVal ItemType As Enumerators.ElreVexUpdateItemType)
            Me.New(Version, SQL)
            Me.ItemType = ItemType
        End Sub
    End Class

#End Region

End Module
