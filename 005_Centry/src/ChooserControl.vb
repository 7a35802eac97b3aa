' Implements a lookup editor that lets the user pick one record, or several, from a database table
' selected by CentryDataObjectType. Setting that type fixes the table, key, display expression and
' grid columns, and builds the base SELECT that Trazi extends with a name filter, the Aktivan
' state, CentryWhere and an ORDER BY. In single-select mode a row picked in ViewSearch sets ID,
' and the ID setter reads the display text back through GetObjekt. In multi-select mode rows move
' between GridDefault (found rows) and GridSearch (chosen rows), and each move rebuilds IDArray,
' ID and a ';'-joined Text. GetSQLWhere, SQLParameter and OnFilterCallbackFunction turn the chosen
' ids into an IN filter that another query can use.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList.Columns
Imports System.ComponentModel
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports ObdaBex.Functions.Functions

''' <summary>
''' Makes OnIdChanged the event the designer wires up by default when the control is double-clicked
''' on a form.
''' </summary>
<DefaultEvent("OnIdChanged")>
Public Class ChooserControl

    Public GetWhereCallback As ObdaBex.Workspace.Functions.ElreVexCallbackFunction

#Region " PRIVATE variables định nghĩa giá trị cố định mặc định biến dữ liệu "
    ''' <summary>
    ''' Set by the first QueryPopUp so that CentryAutoFetchDataOnPopup triggers Trazi only once;
    ''' ResetData clears it so the next popup searches again.
    ''' </summary>
    Dim bFirstPopUp As Boolean = False
    Private CurrentAlias As String = "" 'biến thể hiện table hiện tại
    Private CurrentTable As String = "" 'Tên bảng hiện thời 
    ''' <summary>
    ''' Holds the field list and FROM clause that AddViewColumns builds; Trazi appends the WHERE and
    ''' ORDER BY parts to it.
    ''' </summary>
    Private CurrentQuery As String = "" 'Table truy vấn hoặc sp hiện tại
    Private CurrentWhere As String = "" 'Câu lệnh where của query 
    ''' <summary>
    ''' Overwritten by AddViewColumns with the order column for the type, for example display_name
    ''' for User.
    ''' </summary>
    Private CurrentOrderBy As String = "" 'Thứ tự dữ liệu
    ''' <summary>
    ''' SQL expression that GetObjekt selects as the display text; it can be a computed expression,
    ''' as for City, and not only a column name.
    ''' </summary>
    Private CurrentTextField As String = "" 'Trường chạy text
    Private CurrentPrimaryKey As String = "" 'Id để select

    ''' <summary>
    ''' Nothing means no selection; in multi-select mode it follows the first entry of IDArray.
    ''' </summary>
    Private _ID As Nullable(Of Long)
    ''' <summary>
    ''' In multi-select mode, holds the ids of the rows in GridSearch; each Move method clears and
    ''' refills it in place.
    ''' </summary>
    Private _IDArray As New List(Of Long)
    Private _Text As String = ""
    Private _CentryAddNewAllowed As Boolean
    Private _CentryEnabledEntry As Boolean = True
    Private _CentryEnabledFinder As Boolean = True
    Private _CentryWhere As String = ""
    Private _CentryShowOnlyButton As Boolean = False
    Private _CentryDataObjectType As mdlEnumerators.DataObjectType = mdlEnumerators.DataObjectType.None
    Private _CentryReadOnly As Boolean = False
    Private _CentryRemoveAllowed As Boolean = False
    Private _CentryReadOnlyShowLabel As Boolean = False
    Private _CentryAutoFetchDataOnPopup As Boolean = True
    Private _MultiSelect As Boolean
    ''' <summary>
    ''' A single parameter object reused across calls: GetSQLWhere sets its name and the
    ''' SQLParameter getter sets its value.
    ''' </summary>
    Private _SQLParameter As New DatabaseLayerParameter
    ''' <summary>
    ''' Guards the one-time creation of the chosen checkbox columns and their CheckedChanged
    ''' handlers in Visibility, so repeated Visibility calls with MultiSelect on do not add them
    ''' twice.
    ''' </summary>
    Private columnChosenAdded As Boolean = False
#End Region

#Region " EVENTS kích hoạt hoặc thực hiện "
    Public Event OnIdChanged(ByVal sender As Object, ByVal e As EventArgs)
    Public Event OnIdClear(ByVal source As Object, ByVal e As EventArgs)

    Public Event OnNewDataClick(ByVal source As Object, ByVal e As EventArgs, ByRef Handled As Boolean)
    Public Event OnAcceptClick(ByVal source As Object, ByVal e As EventArgs)

#End Region

#Region " DỮ LIỆU raiserror và callback hàm gọi lại "

    Public Sub New()
        ' This call is required by the Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
    End Sub

    ''' <summary>
    ''' Builds a configured instance. Every flag parameter defaults to False, whereas the field
    ''' defaults start entry, finder and popup fetch as True, so a call that passes only Name and
    ''' type yields a control whose popup QueryPopUp cancels. MultiSelect is assigned after
    ''' CentryDataObjectType, so the chosen columns that Visibility adds are created after
    ''' AddViewColumns has cleared and rebuilt the view columns.
    ''' </summary>
    Public Sub New(Name As String, CentryDataObjectType As mdlEnumerators.DataObjectType, Optional MultiSelect As Boolean = False, Optional CentryAddNewAllowed As Boolean = False, Optional CentryAutoFetchDataOnPopup As Boolean = False, Optional CentryEnabledEntry As Boolean = False, Optional CentryEnabledFinder As Boolean = False, Optional CentryReadOnly As Boolean = False, Optional CentryReadOnlyShowLabel As Boolean = False, Optional CentryRemoveAllowed As Boolean = False, Optional CentryShowOnlyButton As Boolean = False, Optional CentryWhere As String = "")
        Me.New()
        Me.CentryAddNewAllowed = CentryAddNewAllowed
        Me.CentryAutoFetchDataOnPopup = CentryAutoFetchDataOnPopup
        Me.CentryDataObjectType = CentryDataObjectType
        Me.CentryEnabledEntry = CentryEnabledEntry
        Me.CentryEnabledFinder = CentryEnabledFinder
        Me.CentryReadOnly = CentryReadOnly
        Me.CentryReadOnlyShowLabel = CentryReadOnlyShowLabel
        Me.CentryRemoveAllowed = CentryRemoveAllowed
        Me.CentryShowOnlyButton = CentryShowOnlyButton
        Me.CentryWhere = CentryWhere
        Me.MultiSelect = MultiSelect
        Me.Name = Name
    End Sub

#End Region

#Region " PROPERTIES & EVENT mở rộng "

    ''' <summary>
    ''' Pins the control's height to the editor's height after every resize, so only the width
    ''' follows the layout.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        'Raises the Resize event.
        MyBase.OnResize(e)
        Me.Height = EditControl.Height
    End Sub

    ''' <summary>
    ''' Pushes the new font to the editor, then reruns OnResize so the control's height follows the
    ''' editor's height at that font.
    ''' </summary>
    Protected Overrides Sub OnFontChanged(e As EventArgs)
        MyBase.OnFontChanged(e)
        EditControl.Font = Font
        OnResize(e)
    End Sub

    <Browsable(False)>
    Public Property ID As Nullable(Of Long)
        Get
            Return _ID
        End Get
        Set(ByVal VNewValue As Nullable(Of Long))
            ' Acts only on a real change, so assigning the current value raises no OnIdChanged. In
            ' single-select mode a non-null id loads the display text through GetObjekt and
            ' Nothing clears it; in multi-select mode the Move methods own Text, so the setter
            ' leaves it alone. OnIdChanged is raised in both modes.
            If Not _ID.Equals(VNewValue) Then
                _ID = VNewValue
                If Not MultiSelect Then
                    If _ID IsNot Nothing AndAlso ID IsNot Nothing Then
                        GetObjekt()
                    Else
                        Me.Text = ""
                    End If
                    ' Rerun so the DEL button follows whether an id is now set.
                    Visibility()
                End If
                RaiseEvent OnIdChanged(Me, New EventArgs)
            End If
        End Set
    End Property

    <Browsable(False)>
    Public Property IDArray As List(Of Long)
        Get
            Return _IDArray
        End Get
        Set(ByVal VNewValue As List(Of Long))
            ' Stores the given list itself. A non-empty list sets ID to its first entry, for
            ' example {5, 9} makes ID 5, while an empty list leaves ID as it was.
            _IDArray = VNewValue
            If (VNewValue.Count > 0) Then
                ID = VNewValue(0)
            End If
        End Set
    End Property

    <Browsable(False)>
    Public ReadOnly Property IdExists() As Boolean
        Get
            Return Not ID Is Nothing AndAlso ID IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' The built assembly carries no initializer for _Text (the compiler drops it), so
    ''' _Text starts as Nothing: a text never set reads as empty, as a control's text does.
    ''' </summary>
    Public Overrides Property Text As String
        Get
            Return If(_Text, "")
        End Get
        Set(ByVal Value As String)
            ' Keeps the backing field, the editor and the read-only label in step, so whichever of
            ' the two Visibility shows displays the same text.
            _Text = Value
            EditControl.Text = Value
            TextLabel.Text = Value
        End Set
    End Property

    ''' <summary>
    ''' Most of the Centry flag setters below rerun Visibility or ShowHide, so a flag can change at
    ''' run time and the buttons follow at once.
    ''' </summary>
    Public Property CentryAddNewAllowed As Boolean
        Get
            Return _CentryAddNewAllowed
        End Get
        Set(ByVal Value As Boolean)
            _CentryAddNewAllowed = Value
            Visibility()
        End Set
    End Property

    Public Property CentryEnabledEntry As Boolean
        Get
            Return _CentryEnabledEntry
        End Get
        Set(ByVal Value As Boolean)
            _CentryEnabledEntry = Value
            Visibility()
        End Set
    End Property

    Public Property CentryEnabledFinder As Boolean
        Get
            Return _CentryEnabledFinder
        End Get
        Set(ByVal Value As Boolean)
            _CentryEnabledFinder = Value
            ' The DOWN button is driven both here and by CentryReadOnly, so whichever of the two
            ' is set last decides its visibility.
            ShowHide("DOWN", _CentryEnabledFinder)
        End Set
    End Property

    Public Property CentryWhere As String
        Get
            Return _CentryWhere
        End Get
        Set(ByVal Value As String)
            ' Extra SQL condition that Trazi ANDs, exactly as written, into every search query;
            ' GetObjekt does not use it.
            _CentryWhere = Value
        End Set
    End Property

    Public Property CentryShowOnlyButton As Boolean
        Get
            Return _CentryShowOnlyButton
        End Get
        Set(ByVal Value As Boolean)
            _CentryShowOnlyButton = Value
            Visibility()
        End Set
    End Property

    Public Property CentryDataObjectType As mdlEnumerators.DataObjectType
        Get
            Return _CentryDataObjectType
        End Get
        Set(ByVal Value As mdlEnumerators.DataObjectType)
            ' Outside design mode, resets the text field, order and key to name, name and id,
            ' looks up the table for the type, and then rebuilds the grid columns and
            ' CurrentQuery. For example, Currency displays code, so choosing a currency shows its
            ' code rather than its name.
            _CentryDataObjectType = Value
            If Not DesignMode Then
                CurrentTextField = "name"
                CurrentOrderBy = "name"
                CurrentPrimaryKey = "id"
                CurrentTable = mdlFunctions.GetDataObjectTypeTable(_CentryDataObjectType)
                Select Case _CentryDataObjectType
                    Case mdlEnumerators.DataObjectType.City
                        ' City text is the name plus ', zip' only when zip is present: a zip of
                        ' 10000 gives 'Name, 10000', and no zip gives just 'Name'.
                        CurrentTextField = "name + CASE WHEN zip IS NULL THEN '' ELSE ', ' + zip END"
                    Case mdlEnumerators.DataObjectType.Currency
                        CurrentTextField = "code"
                    Case mdlEnumerators.DataObjectType.DocumentPerson
                        ' ISNULL on each part keeps the concatenation from becoming NULL when one
                        ' part is missing, so a row without a case number shows '; Name'.
                        CurrentTextField = "ISNULL(case_number,'') + '; ' + ISNULL(name,'')"
                    Case mdlEnumerators.DataObjectType.User
                        CurrentTextField = "display_name"
                End Select
            End If
            If Not DesignMode Then
                InitializeSearchPage()
            End If
        End Set
    End Property

    Public Property CentryReadOnly As Boolean
        Get
            Return _CentryReadOnly
        End Get
        Set(ByVal Value As Boolean)
            _CentryReadOnly = Value
            ' Read-only hides the DOWN button here and, through Visibility, the NEW and DEL
            ' buttons as well.
            ShowHide("DOWN", Not _CentryReadOnly)
            Visibility()
        End Set
    End Property

    Public Property CentryRemoveAllowed As Boolean
        Get
            Return _CentryRemoveAllowed
        End Get
        Set(ByVal Value As Boolean)
            _CentryRemoveAllowed = Value
            Visibility()
        End Set
    End Property

    Public Property CentryReadOnlyShowLabel As Boolean
        Get
            Return _CentryReadOnlyShowLabel
        End Get
        Set(ByVal Value As Boolean)
            _CentryReadOnlyShowLabel = Value
            Visibility()
        End Set
    End Property

    Public Property CentryAutoFetchDataOnPopup As Boolean
        Get
            Return _CentryAutoFetchDataOnPopup
        End Get
        Set(ByVal Value As Boolean)
            ' Read only by QueryPopUp, and only on the first popup since the last ResetData.
            _CentryAutoFetchDataOnPopup = Value
        End Set
    End Property

    Public Property MultiSelect As Boolean
        Get
            Return _MultiSelect
        End Get
        Set(ByVal Value As Boolean)
            _MultiSelect = Value
            ' Switches the popup between the single grid and the two-grid layout at once through
            ' Visibility.
            Visibility()
        End Set
    End Property

    <Browsable(False)>
    Public ReadOnly Property SQLParameter() As DatabaseLayerParameter
        Get
            ' The value is the chosen ids joined by commas, for example {3, 7, 12} gives '3,7,12'.
            ' With no ids chosen, the value from the previous call stays.
            If IDArray.Count > 0 Then
                _SQLParameter.Value = String.Join(",", IDArray.ToArray)
            End If
            Return _SQLParameter
        End Get
    End Property

    Public Sub OnFilterCallbackFunction(ByVal source As Object, ByRef e As ObdaBex.Workspace.Classes.ElreVexEventArgs)
        ' GetSQLWhere runs first because it sets the parameter name that Param2 then reads; Param3
        ' carries the joined ids. With no ids chosen, Param1 is empty and the name and value are
        ' whatever the parameter held before.
        e.Param1 = GetSQLWhere(e.Data)
        e.Param2 = SQLParameter.ParameterName
        e.Param3 = SQLParameter.Value
    End Sub

#End Region

    ''' <summary>
    ''' Reads the display text for the current ID from CurrentTable and sets Text. Its only caller
    ''' is the ID setter in single-select mode with a non-null ID, so ID always has a value here.
    ''' </summary>
    Private Sub GetObjekt()
        Dim Query As String = ""
        Dim oDr As DataRow
        Dim DbLayerPar(0) As DatabaseLayerParameter

        Query = "SELECT {0} FROM {1} WHERE {2}=@p1"
        ' Builds, for Currency, 'SELECT code FROM <table> WHERE id=@p1'. Only the id is bound as a
        ' parameter; the field, table and key names come from CentryDataObjectType.
        Query = String.Format(Query, CurrentTextField, CurrentTable, CurrentPrimaryKey)

        DbLayerPar(0) = New DatabaseLayerParameter("@p1", DatabaseLayerDBType.Number)
        DbLayerPar(0).Value = ID.Value

        oDr = mdlVariables.Common.GetDataRow(Query, DbLayerPar)

        ' When no row matches, the text becomes empty rather than raising an error.
        If oDr Is Nothing Then
            Text = ""
        Else
            oDr = RemoveDataRowDBNull(oDr)
            Text = Trim(oDr(0).ToString)
        End If

    End Sub

    ''' <summary>
    ''' Recomputes the buttons, editor style, grid layout and label or editor visibility from the
    ''' current flags and ID. Nearly every state change calls it, so it must be cheap to repeat, and
    ''' the checkbox columns are therefore created only once.
    ''' </summary>
    Private Sub Visibility()
        If CentryReadOnly OrElse Not CentryAddNewAllowed Then
            ShowHide("NEW", False)
            pb_new.Enabled = False
        Else
            ShowHide("NEW", True)
            pb_new.Enabled = True
        End If

        ' DEL appears only when there is an id to remove; after Clear sets ID to Nothing it hides
        ' again.
        If CentryReadOnly OrElse Not CentryRemoveAllowed OrElse ID Is Nothing Then
            ShowHide("DEL", False)
        Else
            ShowHide("DEL", True)
        End If

        If CentryShowOnlyButton Then
            EditControl.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Else
            EditControl.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        End If

        ' Single-select shows only GridSearch, filling the popup; the found-list grid, its panel
        ' and the chosen columns are hidden.
        If Not MultiSelect Then
            GridDefault.Visible = False
            ElreVexPanelControl2.Visible = False
            SplitContainerControl1.PanelVisibility = SplitPanelVisibility.Panel2
            GridSearch.Dock = DockStyle.Fill
            If ViewDefault.Columns("chosen") IsNot Nothing Then
                ViewDefault.Columns("chosen").Visible = False
            End If

            If ViewSearch.Columns("chosen") IsNot Nothing Then
                ViewSearch.Columns("chosen").Visible = False
            End If
        Else
            ' Multi-select shows both split panels: GridDefault with the found rows and GridSearch
            ' with the chosen ones.
            GridDefault.Dock = DockStyle.Fill
            GridSearch.Dock = DockStyle.Fill
            SplitContainerControl1.PanelVisibility = SplitPanelVisibility.Both
            ElreVexPanelControl2.Visible = True
            GridDefault.Visible = True
            If Not columnChosenAdded Then
                ' The chosen column is an unbound Boolean whose value comes from the
                ' CustomUnboundColumnData handlers (False in ViewDefault, True in ViewSearch), so
                ' ticking a box is a signal to move the row, not stored data.
                Dim gridColumnCheckBox As GridColumn = ViewDefault.Columns.AddField("chosen")
                gridColumnCheckBox.Width = 30
                gridColumnCheckBox.MinWidth = 30
                gridColumnCheckBox.MaxWidth = 30
                gridColumnCheckBox.Caption = ""
                gridColumnCheckBox.AbsoluteIndex = 0
                gridColumnCheckBox.VisibleIndex = ViewDefault.Columns.Count
                gridColumnCheckBox.UnboundType = DevExpress.Data.UnboundColumnType.Boolean
                gridColumnCheckBox.OptionsColumn.AllowEdit = True
                gridColumnCheckBox.OptionsColumn.AllowMove = False
                gridColumnCheckBox.OptionsFilter.AllowFilter = False

                gridColumnCheckBox.ColumnEditName = "checkChosen" ' Assign a unique name to your repository checkbox.
                gridColumnCheckBox.OptionsColumn.ShowCaption = False 'hide the column header caption
                Dim ri_chk_default As RepositoryItemCheckEdit = New RepositoryItemCheckEdit()
                GridDefault.RepositoryItems.Add(ri_chk_default)
                gridColumnCheckBox.ColumnEdit = ri_chk_default

                Dim gridColumnCheckBox1 As GridColumn = ViewSearch.Columns.AddField("chosen")
                gridColumnCheckBox1.Width = 30
                gridColumnCheckBox1.MinWidth = 30
                gridColumnCheckBox1.MaxWidth = 30
                gridColumnCheckBox1.Caption = ""
                gridColumnCheckBox1.AbsoluteIndex = 0
                gridColumnCheckBox1.VisibleIndex = ViewDefault.Columns.Count
                gridColumnCheckBox1.UnboundType = DevExpress.Data.UnboundColumnType.Boolean
                gridColumnCheckBox1.OptionsColumn.AllowEdit = True
                gridColumnCheckBox1.OptionsFilter.AllowFilter = False
                gridColumnCheckBox1.OptionsColumn.ShowCaption = False
                gridColumnCheckBox1.OptionsColumn.AllowMove = False

                Dim ri_chk_search As RepositoryItemCheckEdit = New RepositoryItemCheckEdit()
                GridSearch.RepositoryItems.Add(ri_chk_search)
                gridColumnCheckBox1.ColumnEdit = ri_chk_search
                ' The handlers ignore their sender and act on each view's focused row through
                ' MoveRight and MoveLeft.
                AddHandler TryCast(gridColumnCheckBox.RealColumnEdit, RepositoryItemCheckEdit).CheckedChanged, Sub() ChosenDefaultItem_CheckedChanged()
                AddHandler TryCast(gridColumnCheckBox1.RealColumnEdit, RepositoryItemCheckEdit).CheckedChanged, Sub() ChosenSearchItem_CheckedChanged()
                columnChosenAdded = True
            End If
            If ViewDefault.Columns("chosen") IsNot Nothing Then
                ViewDefault.Columns("chosen").Visible = True
            End If

            If ViewSearch.Columns("chosen") IsNot Nothing Then
                ViewSearch.Columns("chosen").Visible = True
            End If
        End If

        ' The label replaces the editor only when read-only and show-label are both on; read-only
        ' alone keeps the editor visible with its buttons hidden.
        TextLabel.Visible = CentryReadOnly AndAlso CentryReadOnlyShowLabel
        EditControl.Visible = Not CentryReadOnly OrElse Not CentryReadOnlyShowLabel
    End Sub

    ''' <summary>
    ''' Sets Visible on every editor button whose Tag matches, compared case-insensitively, so
    ''' 'down' matches 'DOWN'.
    ''' </summary>
    Private Sub ShowHide(ByVal Tag As String, ByVal Visible As Boolean)
        For Each Button As DevExpress.XtraEditors.Controls.EditorButton In EditControl.Properties.Buttons
            If DBNullStr(Button.Tag).ToString.ToUpper = Tag.ToUpper Then
                Button.Visible = Visible
            End If
        Next
    End Sub

    Private Sub NewData()
        Try
            ' NewCentryData returns Nothing when no record was made; only a new id replaces ID and
            ' closes the popup. Errors are reported through Message rather than passed to the
            ' caller.
            Dim tempValue As Nullable(Of Long) = mdlData.NewCentryData(CentryDataObjectType, Nothing)
            If tempValue IsNot Nothing Then
                Me.ID = tempValue
                EditControl.ClosePopup()
            End If
        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    Private Sub EditControl_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles EditControl.ButtonClick
        Try
            Dim Tag As String

            ' Only NEW and DEL are acted on here; any other tag, and an empty one, does nothing in
            ' this handler.
            Tag = DBNullStr(e.Button.Tag)
            If Tag = "" Then Exit Sub
            Select Case Tag.ToUpper
                Case "NEW"
                    NewData()
                    Exit Sub
                Case "DEL"
                    Clear()
                    Exit Sub
            End Select

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

#Region " INITIALIZES "

    ''' <summary>
    ''' Both views get the same columns. An error is shown in a message box and stops the rebuild at
    ''' that point.
    ''' </summary>
    Private Sub InitializeSearchPage()
        Try
            AddViewColumns(ViewSearch)
            AddViewColumns(ViewDefault)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Clears the view's columns, adds the captions and widths for the type, and builds
    ''' CurrentQuery from FieldList, the table and the order. The default fields are 'id, name,
    ''' active', ordered by name, and each case either replaces FieldList or appends to it. For
    ''' example, City gives 'SELECT id, name, active, zip FROM &lt;table&gt;'. A type not listed
    ''' gets no columns but still the default query.
    ''' </summary>
    Private Sub AddViewColumns(ByVal View As GridView)
        Dim FieldList As String
        Dim OrderBy As String = ""
        Dim Table As String
        Dim VisibleIndex As Integer = -1

        ' The Aktivan filter checkbox is shown only for Action and CalendarAction.
        Aktivan.Visible = False
        View.Columns.Clear()

        FieldList = "id, name, active"
        OrderBy = "name"
        Table = CurrentTable

        Select Case CentryDataObjectType
            Case mdlEnumerators.DataObjectType.Action
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                Aktivan.Visible = True
            Case mdlEnumerators.DataObjectType.AssetsType
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.BidRejectionReason
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.BidRejectionStrategy
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.BusinessSpace
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.CalendarAction
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                Aktivan.Visible = True
            Case mdlEnumerators.DataObjectType.ChildrenStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.City
                AddViewColumn(View, "Naziv", "name", 400, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Pošta", "zip", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                FieldList = FieldList & ", zip"
            Case mdlEnumerators.DataObjectType.CompanyStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.CompanyType
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ContactingStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ContactResult
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ContactStrategy
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ContentType
                FieldList = "id, code, name, active"
                AddViewColumn(View, "Naziv", "name", 400, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Country
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.County
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Currency
                FieldList = "id, code, name"
                AddViewColumn(View, "Šifra", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.DebtorPosition
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.DebtorStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.DocumentPerson
                FieldList = "id, case_number, name"
                AddViewColumn(View, "Predmet", "case_number", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Osoba", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.DocumentationType
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.DocumentType
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Šifra", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.EducationalStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.EmploymentStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Entity
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Group
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ImportanceStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.ImplementationActivity
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.InactivityReason
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Interest
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.InvoiceType
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 400, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.MaritalStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.MeasurementUnit
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Organization
                FieldList = FieldList & ", leader"
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Voditelj", "leader", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Person
                AddViewColumn(View, "Naziv", "name", 300, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Adresa", "address", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.PaymentDevice
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.PaymentType
                FieldList = "id, code, name"
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.PersonBehavior
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.PersonType
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Project
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.RealEstateType
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.SettlementType
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Status
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.SurveyContactResult
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.TariffCalculationType
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 400, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Tariff
                FieldList = "id, code, name"
                AddViewColumn(View, "Naziv", "name", 400, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Tax
                ' Tax keeps the default fields and adds three more; the rate column uses 'n2', so
                ' a rate is shown with two decimals.
                FieldList = FieldList & ", code, description, tax_rate"
                AddViewColumn(View, "Naziv", "name", 150, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Oznaka", "code", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Opis", "description", 150, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Stopa", "tax_rate", 100, True, mdlEnumerators.GridViewColumnType.Number, "n2", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.User
                FieldList = FieldList & ", display_name, username"
                ' User sorts by display_name, which is also its CurrentTextField.
                OrderBy = "display_name"
                AddViewColumn(View, "Naziv", "display_name", 200, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Korisnik", "username", 150, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Adresa", "address", 150, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
                AddViewColumn(View, "Mjesto", "city", 100, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.UserStatus
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.VehicleType
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Work
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.Workflow
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
            Case mdlEnumerators.DataObjectType.WorkflowItem
                AddViewColumn(View, "Naziv", "name", 500, True, mdlEnumerators.GridViewColumnType.Text, "", "", DevExpress.XtraGrid.ColumnSortMode.Default, VisibleIndex)
        End Select
        ' Runs once per view, so the second call, for ViewDefault, writes the same query again.
        CurrentQuery = "SELECT " & FieldList & " FROM " & Table
        CurrentOrderBy = OrderBy
    End Sub

#End Region

#Region " MOVEs "

    ''' <summary>
    ''' Does the same as the editor's NEW button; Visibility enables it under the same rule.
    ''' </summary>
    Private Sub pb_new_Click(sender As System.Object, e As System.EventArgs) Handles pb_new.Click
        NewData()
    End Sub

    Public Function GetSQLWhere(fieldname As String) As String
        Dim sSQLWhere As String = ""
        If IDArray.Count > 0 Then
            SQLParameter.ParameterName = fieldname
            SQLParameter.ParameterName = SQLParameter.ParameterName.Replace(".", "_")
            sSQLWhere = sSQLWhere & fieldname & " IN (SELECT items from dbo.split(@" + SQLParameter.ParameterName + ", ','))"
        End If
        Return sSQLWhere
    End Function

    Public Sub Clear()
        ' In multi-select mode, moves every chosen row back to the found grid first. The explicit
        ' ID = Nothing still clears ID when MoveAllLeft exits early because a grid has no table.
        ' Visibility then hides DEL.
        If MultiSelect Then
            MoveAllLeft()
            Me.ID = Nothing
        Else
            Me.ID = Nothing
        End If
        Visibility()
    End Sub

    ''' <summary>
    ''' Indeterminate means no filter; checked adds ' AND ISNULL(active,0)=1' and unchecked the same
    ''' with 0, so NULL counts as inactive. tbl_field is empty, so the column name is unqualified.
    ''' </summary>
    Private Function GetAktivanWhereUvjet() As String
        Dim sql_where_uvjet As String

        Dim tbl_field As String = ""
        If Aktivan.CheckState = CheckState.Indeterminate Then
            sql_where_uvjet = String.Empty
        Else
            Select Case Aktivan.Checked
                Case True
                    sql_where_uvjet = " AND " + "ISNULL(" & tbl_field & "active,0)=1"
                Case False
                    sql_where_uvjet = " AND " + "ISNULL(" & tbl_field & "active,0)=0"
                Case Else
                    sql_where_uvjet = String.Empty
            End Select
        End If
        GetAktivanWhereUvjet = sql_where_uvjet
    End Function

    ''' <summary>
    ''' Builds and runs the search query from CurrentQuery, a WHERE clause from the typed text, the
    ''' Aktivan state, CurrentWhere and CentryWhere, then ORDER BY CurrentOrderBy. Nothing runs
    ''' until CentryDataObjectType has set a table.
    ''' </summary>
    Public Sub Trazi()
        Try
            If CurrentTable = "" Then Exit Sub

            Dim dt As DataTable
            Dim AddWhere As String = ""
            Dim OrderByWhere As String = ""
            Dim Query As String = "{0} {1} {2}"
            ' The text has single quotes doubled (so "o'b" becomes "o''b"), is passed to
            ' ReplaceValue with ' ' and '%', is wrapped in '%' on both sides and is placed inside
            ' UPPER(...).
            Dim SearchUvjetString As String = " UPPER('%" & ReplaceValue(SearchUvjet.Text.Replace("'", "''"), " ", "%") & "%')"

            If Trim(SearchUvjet.Text) <> "" Then
                Select Case CentryDataObjectType
                    Case Else
                        ' Every type searches the name column.
                        AddWhere = AddWhere & " AND name LIKE {0}"
                End Select
            End If

            AddWhere = String.Format(AddWhere, SearchUvjetString)

            AddWhere = AddWhere & GetAktivanWhereUvjet()


            If CurrentWhere <> "" Then
                AddWhere = AddWhere & " AND " & CurrentWhere
            End If

            If CentryWhere <> "" Then
                AddWhere = AddWhere & " AND " & CentryWhere
            End If

            If AddWhere <> "" Then
                ' Each clause begins with ' AND ', so Mid from position 5 drops ' AND': ' AND name
                ' LIKE x' becomes ' WHERE  name LIKE x'.
                AddWhere = " WHERE " & Mid(AddWhere, 5)
            End If

            If CurrentOrderBy <> "" Then
                OrderByWhere = "ORDER BY " & CurrentOrderBy
            End If

            ' Gives, for example, 'SELECT id, name, active FROM <table>  WHERE  name LIKE ...
            ' ORDER BY name'.
            Query = String.Format(Query, CurrentQuery, AddWhere, OrderByWhere)

            dt = Common.GetDataTable(Query)

            If Not MultiSelect Then
                GridSearch.DataSource = dt
            Else
                ' In multi-select mode, GridSearch holds the chosen rows and is kept. New results
                ' go to GridDefault minus any row whose id is already chosen; the loop runs
                ' backwards so RemoveAt does not shift rows still to be checked.
                Dim dtTmp As DataTable = GridSearch.DataSource
                If dtTmp IsNot Nothing Then
                    For i As Integer = dt.Rows.Count - 1 To 0 Step -1
                        For Each tmpR As DataRow In dtTmp.Rows
                            If tmpR("id") = dt.Rows(i)("id") Then
                                dt.Rows.RemoveAt(i)
                                Exit For
                            End If
                        Next
                    Next
                    Me.GridDefault.DataSource = dt
                    GridSearch.DataSource = dtTmp
                Else
                    ' On the first search the chosen table is an empty copy of the results, so
                    ' both tables share the same columns and the Move methods can copy fields by
                    ' name.
                    dtTmp = dt.Copy()
                    dtTmp.Rows.Clear()
                    Me.GridDefault.DataSource = dt
                    GridSearch.DataSource = dtTmp
                End If
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try

        ' Runs even after a failed query. In single-select mode it selects the first row so Enter
        ' picks it at once, or focuses the search box when nothing matched; focus then ends on
        ' GridSearch in both cases.
        If Not MultiSelect Then
            If (ViewSearch.RowCount > 0) Then
                ViewSearch.ClearSelection()
                ViewSearch.SelectRow(0)
                ViewSearch.Focus()
            Else
                SearchUvjet.Focus()
            End If
            GridSearch.Focus()
        End If
    End Sub

    ''' <summary>
    ''' The field the chosen rows' text is built from: the second column in visible order, or the
    ''' first when the second is the chosen checkbox.
    ''' </summary>
    Private Function TextFieldName() As String
        TextFieldName = ViewSearch.VisibleColumns(1).FieldName
        If TextFieldName = "chosen" Then TextFieldName = ViewSearch.VisibleColumns(0).FieldName
    End Function

    ''' <summary>
    ''' Moves the focused found row into the chosen table, then rebuilds IDArray, ID and Text from
    ''' all chosen rows. It copies the focused row, while the selection count only decides whether
    ''' anything runs.
    ''' </summary>
    Private Sub MoveRight()
        Try

            Dim rowHandle As Integer
            Dim newDR As DataRow
            Dim dt As DataTable
            Dim dt1 As DataTable
            Dim dr As DataRow

            If ViewDefault.SelectedRowsCount = 0 Then Exit Sub

            rowHandle = ViewDefault.FocusedRowHandle
            dt = GridDefault.DataSource
            dt1 = GridSearch.DataSource

            If dt Is Nothing Then Exit Sub
            If dt1 Is Nothing Then Exit Sub

            dr = ViewDefault.GetDataRow(rowHandle)

            newDR = dt1.NewRow()
            For Each col As DataColumn In dt.Columns
                newDR(col.ColumnName) = dr(col.ColumnName)
            Next

            dt1.Rows.Add(newDR)
            dt.Rows.Remove(dr)
            ViewSearch.SetRowCellValue(-2147483647, ViewSearch.Columns("chosen"), True)

            GridDefault.DataSource = dt
            GridSearch.DataSource = dt1

            Me.IDArray.Clear()
            Me.Text = ""

            ' Text is built from the column TextFieldName names, while the id always
            ' comes from the "id" field. Example: chosen rows named A and B give "A;B" once the
            ' trailing ';' is cut.
            Dim edit_field_name As String = TextFieldName()
            'pošto guid more bitt string, onda edit_field_id je id
            For Each dr1 As DataRow In dt1.Rows
                Me.IDArray.Add(dr1("id"))
                Me.Text = Me.Text & dr1(edit_field_name).ToString
                Me.Text = Me.Text & ";"
            Next

            If Me.IDArray.Count > 0 Then
                ' ID follows the first chosen id. Because the ID setter acts only on a change,
                ' OnIdChanged fires when that first id differs, not each time a row is added. In
                ' multi-select mode the setter leaves Text alone, so the joined text survives.
                Me.ID = Me.IDArray(0)
            End If
            If Me.Text <> "" Then
                Me.Text = Me.Text.Remove(Me.Text.Length - 1, 1)
            End If

            ' Focuses the moved row in the chosen grid when it can be found by its id.
            rowHandle = ViewSearch.LocateByValue("id", newDR("id"))
            If rowHandle <> Integer.MinValue Then
                ViewSearch.FocusedRowHandle = rowHandle
            End If

            ' Enables clear-all once anything is chosen and disables choose-all when the found
            ' list is empty.
            If ViewSearch.RowCount <> 0 Then
                pb_clear_all.Enabled = True
            End If

            If ViewDefault.RowCount = 0 Then
                pb_choose_all.Enabled = False
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Works like MoveRight in the other direction: returns the focused chosen row to the found
    ''' table and rebuilds IDArray, ID and Text from the rows still chosen. Unlike MoveRight it sets
    ''' ID to Nothing when the last row leaves, so removing the only chosen row raises OnIdChanged
    ''' with no id.
    ''' </summary>
    Private Sub MoveLeft()
        Try
            Dim rowHandle As Integer
            Dim newDR As DataRow
            Dim dt As DataTable
            Dim dt1 As DataTable
            Dim dr As DataRow


            If ViewSearch.SelectedRowsCount = 0 Then Exit Sub
            rowHandle = ViewSearch.FocusedRowHandle

            dt = GridDefault.DataSource
            dt1 = GridSearch.DataSource

            If dt Is Nothing Then Exit Sub
            If dt1 Is Nothing Then Exit Sub

            dr = ViewSearch.GetDataRow(rowHandle)
            newDR = dt.NewRow()

            For Each col As DataColumn In dt1.Columns
                newDR(col.ColumnName) = dr(col.ColumnName)
            Next

            dt.Rows.Add(newDR)

            dt1.Rows.Remove(dr)
            ViewDefault.SetRowCellValue(-2147483647, ViewDefault.Columns("chosen"), False)

            GridDefault.DataSource = dt
            GridSearch.DataSource = dt1

            Dim edit_field_name As String = TextFieldName()
            Me.IDArray.Clear()
            Me.Text = ""
            For Each dr1 As DataRow In dt1.Rows

                Me.IDArray.Add(dr1("id"))
                Me.Text = Me.Text & dr1(edit_field_name).ToString
                Me.Text = Me.Text & ";"
            Next

            If Me.IDArray.Count > 0 Then
                Me.ID = Me.IDArray(0)
            Else
                Me.ID = Nothing
            End If
            If Me.Text <> "" Then
                Me.Text = Me.Text.Remove(Me.Text.Length - 1, 1)
            End If

            rowHandle = ViewDefault.LocateByValue("id", newDR("id"))
            If rowHandle <> Integer.MinValue Then
                ViewDefault.FocusedRowHandle = rowHandle
            End If

            If ViewDefault.RowCount <> 0 Then
                pb_choose_all.Enabled = True
            End If

            If ViewSearch.RowCount = 0 Then
                pb_clear_all.Enabled = False
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Moves every found row into the chosen table, walking backwards so that removing a row does
    ''' not shift those not yet copied, then rebuilds IDArray, ID and Text as MoveRight does. The
    ''' rows arrive in reverse order, so when nothing was chosen before, the first id becomes the
    ''' last found row's id.
    ''' </summary>
    Private Sub MoveAllRight()
        Try
            Dim newDR As DataRow
            Dim dt As DataTable
            Dim dt1 As DataTable
            Dim field_name_id As String

            dt = GridDefault.DataSource
            dt1 = GridSearch.DataSource

            If dt Is Nothing Then Exit Sub
            If dt1 Is Nothing Then Exit Sub

            For i As Integer = dt.Rows.Count - 1 To 0 Step -1
                newDR = dt1.NewRow()
                For Each col As DataColumn In dt.Columns
                    newDR(col.ColumnName) = dt.Rows(i)(col.ColumnName)
                Next
                dt1.Rows.Add(newDR)
                dt.Rows.Remove(dt.Rows(i))
                ViewSearch.SetRowCellValue(-2147483647, ViewSearch.Columns("chosen"), True)
            Next

            GridDefault.DataSource = dt
            GridSearch.DataSource = dt1

            field_name_id = TextFieldName()

            Me.IDArray.Clear()
            Me.Text = ""
            For Each dr As DataRow In dt1.Rows
                Me.IDArray.Add(dr("id"))
                Me.Text = Me.Text & dr(field_name_id).ToString
                Me.Text = Me.Text & ";"
            Next
            If Me.IDArray.Count > 0 Then
                Me.ID = Me.IDArray(0)
            End If

            If Me.Text <> "" Then
                Me.Text = Me.Text.Remove(Me.Text.Length - 1, 1)
            End If

            If ViewSearch.RowCount <> 0 Then
                pb_clear_all.Enabled = True
            End If

            If ViewDefault.RowCount = 0 Then
                pb_choose_all.Enabled = False
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Returns every chosen row to the found table; afterwards IDArray and Text are empty and ID is
    ''' Nothing. Clear relies on this.
    ''' </summary>
    Private Sub MoveAllLeft()
        Try
            Dim newDR As DataRow
            Dim dt As DataTable
            Dim dt1 As DataTable
            Dim field_name_id As String

            dt = GridDefault.DataSource
            dt1 = GridSearch.DataSource

            If dt Is Nothing Then Exit Sub
            If dt1 Is Nothing Then Exit Sub

            For i As Integer = dt1.Rows.Count - 1 To 0 Step -1

                newDR = dt.NewRow()

                For Each col As DataColumn In dt1.Columns
                    newDR(col.ColumnName) = dt1.Rows(i)(col.ColumnName)
                Next

                dt.Rows.Add(newDR)
                dt1.Rows.Remove(dt1.Rows(i))
                ViewDefault.SetRowCellValue(-2147483647, ViewDefault.Columns("chosen"), False)
            Next

            GridDefault.DataSource = dt
            GridSearch.DataSource = dt1

            field_name_id = TextFieldName()

            Me.IDArray.Clear()
            Me.Text = ""
            For Each dr As DataRow In dt1.Rows
                Me.IDArray.Add(dr("id"))
                Me.Text = Me.Text & dr(field_name_id).ToString
                Me.Text = Me.Text & ";"
            Next
            If Me.IDArray.Count > 0 Then
                Me.ID = Me.IDArray(0)
            Else
                Me.ID = Nothing
            End If

            If Me.Text <> "" Then
                Me.Text = Me.Text.Remove(Me.Text.Length - 1, 1)
            End If

            If ViewDefault.RowCount <> 0 Then
                pb_choose_all.Enabled = True
            End If

            If ViewSearch.RowCount = 0 Then
                pb_clear_all.Enabled = False
            End If

        Catch ex As Exception
            Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Ticking a found row's box moves it to the chosen list, and unticking one in the chosen grid
    ''' moves it back.
    ''' </summary>
    Private Sub ChosenDefaultItem_CheckedChanged()
        MoveRight()
    End Sub
    Private Sub ChosenSearchItem_CheckedChanged()
        MoveLeft()
    End Sub
    ''' <summary>
    ''' The chosen values are computed, not stored: every found row reads False and every chosen row
    ''' reads True, so a row's box shows which grid holds it.
    ''' </summary>
    Private Sub ViewDefault_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles ViewDefault.CustomUnboundColumnData
        If e.Column.FieldName = "chosen" Then
            If e.IsGetData Then
                e.Value = False
            End If
        End If
    End Sub

    Private Sub ViewSearch_CustomUnboundColumnData(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CustomColumnDataEventArgs) Handles ViewSearch.CustomUnboundColumnData
        If e.Column.FieldName = "chosen" Then
            If e.IsGetData Then
                e.Value = True
            End If
        End If
    End Sub
#End Region

#Region " SEARCH & SELECT "

    Private Sub pb_trazi_Click(sender As System.Object, e As System.EventArgs) Handles pb_trazi.Click
        Trazi()
    End Sub

    Private Sub SearchUvjet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SearchUvjet.KeyDown
        ' Enter in the search box runs the search.
        If e.KeyCode = Keys.Return Then Trazi()
    End Sub

    ''' <summary>
    ''' Takes the id of the first selected row as ID, which loads its text in single-select mode,
    ''' and closes the popup. It is reached only when MultiSelect is off.
    ''' </summary>
    Private Sub ItemSelected()
        Try
            Dim dr As DataRow
            If ViewSearch.SelectedRowsCount > 0 Then
                dr = ViewSearch.GetDataRow(ViewSearch.GetSelectedRows(0))
                Me.ID = dr("id")
                EditControl.ClosePopup()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub EditControl_CloseUp(sender As System.Object, e As DevExpress.XtraEditors.Controls.CloseUpEventArgs) Handles EditControl.CloseUp
        ' Rerun after the popup closes so DEL reflects any id just picked.
        Visibility()
    End Sub

    Private Sub EditControl_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles EditControl.KeyPress
        ' Typing into the closed editor opens the popup and starts a search with that key; Enter
        ' (13) is excluded, so it does not open the popup.
        If Not EditControl.IsPopupOpen AndAlso Asc(e.KeyChar) <> 13 Then
            EditControl.ShowPopup()
            SearchUvjet.Focus()
            SetSearchText(e.KeyChar)
        End If
    End Sub

    ''' <summary>
    ''' Space (32) and codes from 42 up are appended and searched. Backspace (8) removes the last
    ''' character and searches again, but only if there was text, so 'ab' becomes 'a'. Other keys
    ''' only move the caret. The caret is then placed at the end, and On Error Resume Next ignores
    ''' any failure along the way.
    ''' </summary>
    Private Sub SetSearchText(KeyChar As Char)
        On Error Resume Next
        If Asc(KeyChar) = 32 OrElse Asc(KeyChar) >= 42 Then
            SearchUvjet.Text = SearchUvjet.Text + KeyChar
            Trazi()
        ElseIf Asc(KeyChar) = 8 Then
            If SearchUvjet.Text.Length > 0 Then
                If SearchUvjet.Text.Length > 1 Then
                    SearchUvjet.Text = Mid(SearchUvjet.Text, 1, SearchUvjet.Text.Length - 1)
                Else
                    SearchUvjet.Text = ""
                End If
                Trazi()
            End If
        End If
        SearchUvjet.SelectionStart = SearchUvjet.Text.Length + 1
        SearchUvjet.SelectionLength = 0
    End Sub

    ''' <summary>
    ''' Keys typed while the result grid has focus keep editing the search text.
    ''' </summary>
    Private Sub GridSearch_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles GridSearch.KeyPress
        SetSearchText(e.KeyChar)
    End Sub

    ''' <summary>
    ''' Makes the next popup fetch again when CentryAutoFetchDataOnPopup is on.
    ''' </summary>
    Public Sub ResetData()
        bFirstPopUp = False
    End Sub

    ''' <summary>
    ''' Cancels the popup when entry is disabled. The first popup runs Trazi only if auto-fetch is
    ''' on, and later popups keep the previous results. Focus then lands on GridSearch, with the
    ''' first row selected when there is one.
    ''' </summary>
    Private Sub EditControl_QueryPopUp(sender As System.Object, e As System.ComponentModel.CancelEventArgs) Handles EditControl.QueryPopUp
        If Not _CentryEnabledEntry Then
            e.Cancel = True
            Exit Sub
        End If

        If Not bFirstPopUp Then
            bFirstPopUp = True
            If CentryAutoFetchDataOnPopup Then
                Trazi()
            End If
        End If

        If (ViewSearch.RowCount > 0) Then
            ViewSearch.ClearSelection()
            ViewSearch.SelectRow(0)
            ViewSearch.Focus()
        Else
            SearchUvjet.Focus()
        End If
        GridSearch.Focus()
    End Sub

    Private Sub ViewSearch_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles ViewSearch.KeyDown
        ' Enter picks a row only in single-select mode; multi-select uses the checkboxes and
        ' pb_spremi instead.
        If e.KeyCode = Keys.Enter And MultiSelect = False Then
            ItemSelected()
        End If
    End Sub

    Private Sub ViewSearch_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewSearch.MouseDown
        ' A double left-click picks a row in single-select mode.
        If e.Button = Windows.Forms.MouseButtons.Left And e.Clicks > 1 And MultiSelect = False Then
            ItemSelected()
        End If
    End Sub
    ''' <summary>
    ''' Any change of the Aktivan state reruns the search with the new filter.
    ''' </summary>
    Private Sub Aktivan_CheckedChanged(sender As Object, e As EventArgs) Handles Aktivan.CheckedChanged
        Trazi()
    End Sub
#End Region

    ''' <summary>
    ''' Gives the label and the editor their own Font objects built from the control's font and
    ''' style.
    ''' </summary>
    Private Sub ChooserControl_FontChanged(sender As Object, e As EventArgs) Handles Me.FontChanged
        TextLabel.Font = New Font(Font, Font.Style)
        EditControl.Font = New Font(Font, Font.Style)
    End Sub

    Private Sub pb_choose_all_Click(sender As Object, e As EventArgs) Handles pb_choose_all.Click
        MoveAllRight()
    End Sub

    Private Sub pb_clear_all_Click(sender As Object, e As EventArgs) Handles pb_clear_all.Click
        MoveAllLeft()
    End Sub

    ''' <summary>
    ''' Accept button for multi-select: it raises OnAcceptClick before the popup closes, so handlers
    ''' see the final IDArray and Text.
    ''' </summary>
    Private Sub pb_spremi_Click(sender As Object, e As EventArgs) Handles pb_spremi.Click
        RaiseEvent OnAcceptClick(Me, New EventArgs)
        EditControl.ClosePopup()
    End Sub
End Class
