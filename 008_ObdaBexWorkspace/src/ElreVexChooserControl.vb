' Provides a drop-down chooser that lets the user pick one database row, keeps that row's key in
' ID and shows the row's display field as the editor text. The selected ElreVexDataTable type, or
' the Custom properties, feed PrepareSQLDefinition, which fills the SQL* fields that
' GetDisplayValue, GetSQLQuery and SearchData all read. On the first popup, and on the next popup
' after ResetControl, ReCreateGridColumns builds the grid columns and the BF filter fields, and
' then the SQL definition is prepared. Rows are loaded by the filter, the refresh button, F5, the
' active check box and type-and-search. Picking a row sets ID, which looks up the display text and
' then raises OnIdClear and OnIdChanged, so ElreVexDatabaseLayer must be assigned before the
' control is used.
Imports ObdaBex.Functions

''' <summary>
''' These designer attributes make ID the property selected first in the property grid and
''' OnIdChanged the handler created when the control is double-clicked in the designer.
''' </summary>
<System.ComponentModel.DefaultProperty("ID")>
<System.ComponentModel.DefaultEvent("OnIdChanged")>
Public Class ElreVexChooserControl
    Inherits DevExpress.XtraEditors.XtraUserControl

#Region "Events"
    ''' <summary>
    ''' Raised on every assignment to ID, including a repeated value or a cleared one, after Text
    ''' has been refreshed, so handlers already see the new display text.
    ''' </summary>
    Public Event OnIdChanged(ByVal source As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Raised just before OnIdChanged whenever the new ID is empty, so a handler that only cares
    ''' about clearing need not test the value itself.
    ''' </summary>
    Public Event OnIdClear(ByVal source As Object, ByVal e As EventArgs)
    ''' <summary>
    ''' Handled is passed by reference, so a handler can set it to True.
    ''' </summary>
    Public Event OnNewDataClick(ByVal source As Object, ByVal e As EventArgs, ByRef Handled As Boolean)
#End Region

#Region "Variables"
    Public CustomControlWhere As ElreVexCallbackFunction
    ''' <summary>
    ''' True until the first popup has built the columns and the SQL definition. ResetControl sets
    ''' it back so that the next popup rebuilds them with the current settings.
    ''' </summary>
    Private bFirstPopup As Boolean = True
    ''' <summary>
    ''' Set in QueryPopUp and cleared in PopUpEdit_Closed. F10, key presses and F5 check it so that
    ''' they do not reopen an open popup and only refresh an open one.
    ''' </summary>
    Private bPopupActive As Boolean = False

    ''' <summary>
    ''' The SQL* fields are written only by SetSQLDefinition and stay empty until
    ''' PrepareSQLDefinition has run. SQLSelect holds either a column list or a full query that
    ''' starts with "SELECT ".
    ''' </summary>
    Private SQLTableName As String = ""
    Private SQLPrimaryKey As String = ""
    Private SQLDisplayField As String = ""
    Private SQLSelect As String = ""
    Private SQLSearchFields As String = ""
    Private SQLOrderBy As String = ""
    ''' <summary>
    ''' Holds the fixed where part for the table type joined with ElreVexWherePart, without the
    ''' WHERE keyword. GetSQLQuery adds WHERE itself, and SearchData checks this field to decide
    ''' whether its own filter starts with WHERE or AND.
    ''' </summary>
    Private SQLWherePart As String = ""

#End Region

    Public Sub New()
        InitializeComponent()
        ' Only the width gets a default here. The Resize handler forces the height to the editor's
        ' height.
        Width = 150
    End Sub

#Region "Properties - non design time"
    ''' <summary>
    ''' The selected key. The ID setter replaces DBNull with Nothing, so "no selection" is always
    ''' Nothing in this field.
    ''' </summary>
    Private _ID As Object
    ''' <summary>
    ''' Alias for ID, so setting EditValue performs the same display lookup and raises the same
    ''' events.
    ''' </summary>
    Public Property EditValue As Object
        Get
            Return ID
        End Get
        Set(ByVal value As Object)
            ID = value
        End Set
    End Property

    <System.ComponentModel.Browsable(False)>
    Public Property ID() As Object
        Get
            Return _ID
        End Get
        Set(value As Object)
            ' The steps run in a fixed order: store the value, normalise DBNull, look up the
            ' display text, then raise the events. Example: assigning DBNull.Value leaves _ID as
            ' Nothing, sets Text to "", raises OnIdClear and then OnIdChanged.
            _ID = value
            If TypeOf _ID Is DBNull Then _ID = Nothing
            GetDisplayValue()
            ' Only Nothing can reach this test, because a DBNull value was already converted to
            ' Nothing above.
            If _ID Is Nothing Or TypeOf _ID Is DBNull Then RaiseEvent OnIdClear(Me, New EventArgs())
            RaiseEvent OnIdChanged(Me, New EventArgs())
        End Set
    End Property

    Private _ElreVexDatabaseLayer As Database.DatabaseLayer
    ''' <summary>
    ''' Not shown in the designer, so code must set it. SearchData throws while it is Nothing, and
    ''' GetDisplayValue writes a message into Text instead of a value.
    ''' </summary>
    <System.ComponentModel.Browsable(False)>
    Public Property ElreVexDatabaseLayer As Database.DatabaseLayer
        Get
            Return _ElreVexDatabaseLayer
        End Get
        Set(value As Database.DatabaseLayer)
            _ElreVexDatabaseLayer = value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to Custom. Changing this property does not call ResetControl, so a control that has
    ''' already shown its popup keeps its old columns and SQL until a reset. GetDisplayValue calls
    ''' PrepareSQLDefinition itself and therefore picks up the new type at once.
    ''' </summary>
    Private _ElreVexDataTable As Enumerators.ElreVexDataTableType = Enumerators.ElreVexDataTableType.Custom
    <System.ComponentModel.DefaultValue(GetType(Int16), "Custom")>
    Public Property ElreVexDataTable As Enumerators.ElreVexDataTableType
        Get
            Return _ElreVexDataTable
        End Get
        Set(ByVal value As Enumerators.ElreVexDataTableType)
            _ElreVexDataTable = value
        End Set
    End Property

    Private _ElreVexCustomTableName As String
    <System.ComponentModel.Description("Define custom database table name. Used only when DataTable is set to 'Custom'.")>
    Public Property ElreVexCustomTableName As String
        Get
            Return _ElreVexCustomTableName
        End Get
        Set(ByVal value As String)
            ' At run time a Nothing value is ignored and the old name is kept. The designer may
            ' store Nothing. Any accepted value resets the control so that the next popup rebuilds
            ' the columns and SQL for the new table.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexCustomTableName = value
                ResetControl()
            End If
        End Set
    End Property

    Private _ElreVexCustomPrimaryKey As String
    <System.ComponentModel.Description("Define primary key name for the data. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is defined.")>
    Public Property ElreVexCustomPrimaryKey As String
        Get
            Return _ElreVexCustomPrimaryKey
        End Get
        Set(ByVal value As String)
            ' Unlike the table name, changing the key does not reset the control. The new key
            ' takes effect on the next PrepareSQLDefinition, which every GetDisplayValue call
            ' runs.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexCustomPrimaryKey = value
            End If
        End Set
    End Property

    Private _ElreVexCustomDisplayField As String
    <System.ComponentModel.Description("Define name of the field which value will be shown on the text value of the control. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is defined.")>
    Public Property ElreVexCustomDisplayField As String
        Get
            Return _ElreVexCustomDisplayField
        End Get
        Set(ByVal value As String)
            ' The display field also serves as the Custom search field. When no grid columns are
            ' defined it becomes the single default grid column.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexCustomDisplayField = value
            End If
        End Set
    End Property

    Private _ElreVexCustomQuery As String
    ''' <summary>
    ''' Used as the whole SQLSelect when the type is Custom, the table name is empty and this text
    ''' is not empty. GetSQLQuery and GetDisplayValue only treat it as a full query when it begins
    ''' with "SELECT " after trimming, in any case. A {0} marker inside it is where filters and the
    ''' key condition are inserted.
    ''' </summary>
    <System.ComponentModel.Description("Define query which will be evaluated when fetching data. Used only when DataTableType is set to 'Custom' and 'CustomTableName' is not defined.")>
    Public Property ElreVexCustomQuery As String
        Get
            Return _ElreVexCustomQuery
        End Get
        Set(ByVal value As String)
            ' As with the other custom settings, Nothing is ignored at run time, and this setter
            ' does not reset the control.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexCustomQuery = value
            End If
        End Set
    End Property

    Private _ElreVexCustomOrderBy As String
    <System.ComponentModel.Description("Define order by which will be evaluated when fetching data. Used only when DataTableType is set to 'Custom' and 'CustomQuery' is not defined.")>
    Public Property ElreVexCustomOrderBy As String
        Get
            Return _ElreVexCustomOrderBy
        End Get
        Set(ByVal value As String)
            ' Only applied by GetSQLQuery when SQLSelect is a column list. A full custom query
            ' carries its own ordering.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexCustomOrderBy = value
            End If
        End Set
    End Property

    Private _ElreVexWherePart As String
    <System.ComponentModel.Description("Define custom where part.")>
    Public Property ElreVexWherePart As String
        Get
            Return _ElreVexWherePart
        End Get
        Set(value As String)
            ' Stored without the WHERE keyword and joined to the type's fixed where part with AND
            ' in SetSQLDefinition. Setting it resets the control so that the next popup uses the
            ' new condition.
            If DesignMode OrElse value IsNot Nothing Then
                _ElreVexWherePart = value
                ResetControl()
            End If
        End Set
    End Property

    Private _ElreVexShowInactive As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("If True, 'Show inactive data' check box is checked.")>
    Public Property ElreVexShowInactive As Boolean
        Get
            Return _ElreVexShowInactive
        End Get
        Set(value As Boolean)
            _ElreVexShowInactive = value
        End Set
    End Property

    ''' <summary>
    ''' Read by QueryPopUp and SearchData. When False, opening the popup shows no rows until a
    ''' filter, refresh, check box change or typed search loads them.
    ''' </summary>
    Private _ElreVexFetchDataOnPopup As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("If True, data is fetched when user clicks on popup.")>
    Public Property ElreVexFetchDataOnPopup As Boolean
        Get
            Return _ElreVexFetchDataOnPopup
        End Get
        Set(value As Boolean)
            _ElreVexFetchDataOnPopup = value
        End Set
    End Property

    Private _AllowFocused As Boolean = True
    <System.ComponentModel.DefaultValue(GetType(Boolean), "True")>
    <System.ComponentModel.Description("If True, control allows focus.")>
    Public Property AllowFocused() As Boolean
        Get
            Return _AllowFocused
        End Get
        Set(ByVal value As Boolean)
            ' Passed straight on to the inner editor, which is the part that actually receives
            ' focus.
            _AllowFocused = value
            PopUpEdit.Properties.AllowFocused = value
        End Set
    End Property

    ''' <summary>
    ''' Serialised by content, so the designer writes the column items themselves. For Custom the
    ''' grid columns and the generated select list both come from this collection, and
    ''' ReCreateGridColumns may add a default display column to it.
    ''' </summary>
    Private _ElreVexGridColumns As Classes.ElreVexGridColumnCollection = New Classes.ElreVexGridColumnCollection()
    <System.ComponentModel.Browsable(True)>
    <System.ComponentModel.DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Content)>
    <System.ComponentModel.Description("Columns for data list when search is performed. Used only when DataTableType is set to 'Custom'.")>
    Public ReadOnly Property ElreVexGridColumns() As Classes.ElreVexGridColumnCollection
        Get
            Return _ElreVexGridColumns
        End Get
    End Property

    Private _ElreVexShowGridHeader As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("If True, grid column header is visible.")>
    Public Property ElreVexShowGridHeader As Boolean
        Get
            Return _ElreVexShowGridHeader
        End Get
        Set(value As Boolean)
            ' Read only while the first popup is being set up, so changing it afterwards has no
            ' visible effect until the control is reset.
            _ElreVexShowGridHeader = value
        End Set
    End Property

    Private _ElreVexRefreshDataVisible As Boolean = True
    <System.ComponentModel.DefaultValue(GetType(Boolean), "True")>
    <System.ComponentModel.Description("Visibility of the Refresh button.")>
    Public Property ElreVexRefreshDataVisible As Boolean
        Get
            Return _ElreVexRefreshDataVisible
        End Get
        Set(value As Boolean)
            _ElreVexRefreshDataVisible = value
            ' The button's visibility is updated before the layout, because ActionPanelVisibility
            ' positions the new button from the refresh button's place.
            pb_refresh.Visible = _ElreVexRefreshDataVisible
            ActionPanelVisibility()
        End Set
    End Property

    Private _ElreVexNewDataVisible As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("Visibility of the Add New button.")>
    Public Property ElreVexNewDataVisible As Boolean
        Get
            Return _ElreVexNewDataVisible
        End Get
        Set(value As Boolean)
            _ElreVexNewDataVisible = value
            ' New-button visibility also depends on ElreVexEnabled, so both the visibility refresh
            ' and the layout are rerun.
            ChooserControlVisiblity()
            ActionPanelVisibility()
        End Set
    End Property

    Private _ElreVexEnabled As Boolean = True
    <System.ComponentModel.DefaultValue(GetType(Boolean), "True")>
    <System.ComponentModel.Description("If True, grid user action is possible.")>
    Public Property ElreVexEnabled As Boolean
        Get
            Return _ElreVexEnabled
        End Get
        Set(value As Boolean)
            ' Disabling also stops popups: QueryPopUp cancels them, and F10 and typing do not open
            ' them.
            _ElreVexEnabled = value
            ChooserControlVisiblity()
        End Set
    End Property

    Private _ElreVexClearEnabled As Boolean = True
    <System.ComponentModel.DefaultValue(GetType(Boolean), "True")>
    <System.ComponentModel.Description("If True, clear button is enabled.")>
    Public Property ElreVexClearEnabled As Boolean
        Get
            Return _ElreVexClearEnabled
        End Get
        Set(value As Boolean)
            _ElreVexClearEnabled = value
            ChooserControlVisiblity()
        End Set
    End Property

    ''' <summary>
    ''' Works out each button's visibility from the flag combinations. Example: ElreVexEnabled False
    ''' hides the clear, drop-down and new buttons and pb_new, whatever the other flags say. Editor
    ''' buttons are matched by their Tag text, and a button with any other Tag is left as it is.
    ''' </summary>
    Private Sub ChooserControlVisiblity()
        Dim bClearEnabled = ElreVexEnabled AndAlso ElreVexClearEnabled
        Dim bDropdownEnabled = ElreVexEnabled
        Dim bNewEnabled = ElreVexEnabled AndAlso ElreVexNewDataVisible
        pb_new.Visible = bNewEnabled

        For Each edButton As DevExpress.XtraEditors.Controls.EditorButton In PopUpEdit.Properties.Buttons
            If edButton.Tag = "DELETE" Then
                edButton.Visible = bClearEnabled
            End If
            If edButton.Tag = "DROPDOWN" Then
                edButton.Visible = bDropdownEnabled
            End If
            If edButton.Tag = "NEW" Then
                edButton.Visible = bNewEnabled
            End If
        Next

        ' The active filter check box and its footer appear only when the feature is on and a
        ' field name is set. The field name defaults to "active", so setting ElreVexActiveEnabled
        ' alone is usually enough.
        Dim bShowFilter = ElreVexActiveEnabled AndAlso ElreVexActiveDataFieldName <> ""
        chkActive.Visible = bShowFilter
        FooterPanel.Visible = bShowFilter
    End Sub

    ''' <summary>
    ''' A size of (0,0) means automatic. SetPopupSize then takes the width from the editor, with at
    ''' least 100, and uses a height of 200.
    ''' </summary>
    Private _ElreVexDropDownSize As Drawing.Size = New Drawing.Size(0, 0)
    <System.ComponentModel.Description("Visibility of the Refresh button.")>
    Public Property ElreVexDropDownSize As Drawing.Size
        Get
            Return _ElreVexDropDownSize
        End Get
        Set(value As Drawing.Size)
            _ElreVexDropDownSize = value
            ' Applied immediately because SetPopupSize writes straight to PopUpContainer.
            SetPopupSize()
        End Set
    End Property

    ''' <summary>
    ''' Lays the action buttons out from left to right with 10 pixels between them. Example: with
    ''' refresh at Left 2 and Width 24, pb_new moves to 2 + 24 + 10 = 36. With refresh hidden,
    ''' pb_new starts at 2. pb_refresh itself is never moved.
    ''' </summary>
    Private Sub ActionPanelVisibility()
        Dim iTempLeft As Integer = 2
        If ElreVexRefreshDataVisible Then
            iTempLeft = pb_refresh.Left + pb_refresh.Width + 10
        End If
        If ElreVexNewDataVisible Then
            pb_new.Left = iTempLeft
            iTempLeft = pb_new.Left + pb_new.Width + 10
        End If
        ' The panel and its splitter are hidden together when neither button is wanted.
        ActionPanel.Visible = ElreVexNewDataVisible OrElse ElreVexRefreshDataVisible
        ActionSplitter.Visible = ActionPanel.Visible
    End Sub

    Private _ElreVexPopUpSizeable As Boolean = True
    <System.ComponentModel.DefaultValue(GetType(Boolean), "True")>
    <System.ComponentModel.Description("Get or sets a value indicating whether end-users can resize the popup window.")>
    Public Property ElreVexPopUpSizeable As Boolean
        Get
            Return _ElreVexPopUpSizeable
        End Get
        Set(value As Boolean)
            _ElreVexPopUpSizeable = value
            ' Passed straight on to the inner editor's popup setting.
            PopUpEdit.Properties.PopupSizeable = _ElreVexPopUpSizeable
        End Set
    End Property

    Private _ElreVexTypeAndSearch As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("Visibility of the Refresh button.")>
    Public Property ElreVexTypeAndSearch As Boolean
        Get
            Return _ElreVexTypeAndSearch
        End Get
        Set(value As Boolean)
            _ElreVexTypeAndSearch = value
            ' The label doubles as the place where the typed search text appears, so it is shown
            ' only while type-and-search is on.
            TypeAndSearchLabel.Visible = _ElreVexTypeAndSearch
        End Set
    End Property

    Private _ElreVexTypeAndSearchNumChars As Integer = 3
    <System.ComponentModel.DefaultValue(GetType(Integer), "3")>
    <System.ComponentModel.Description("Number of chars when TypeAndSearch starts data filter.")>
    Public Property ElreVexTypeAndSearchNumChars As Integer
        Get
            Return _ElreVexTypeAndSearchNumChars
        End Get
        Set(value As Integer)
            ' Values of zero or below become 1, so searching then starts from the first character
            ' typed.
            If value <= 0 Then
                _ElreVexTypeAndSearchNumChars = 1
            Else
                _ElreVexTypeAndSearchNumChars = value
            End If
        End Set
    End Property

#End Region

#Region "Public functions"
    ''' <summary>
    ''' Returns True for any stored value, including 0 or an empty string. Only Nothing or DBNull
    ''' count as "no selection".
    ''' </summary>
    Public Function IDExists() As Boolean
        If ID Is Nothing OrElse TypeOf ID Is DBNull Then Return False
        Return True
    End Function

#End Region

#Region "Control Events"
    ''' <summary>
    ''' Locks the control's height to the editor's, so any other height snaps back. The popup size
    ''' is recomputed because its automatic width follows the editor's width.
    ''' </summary>
    Private Sub ElreVexChooserControl_Resize(sender As Object, e As EventArgs) Handles Me.Resize
        Me.Height = PopUpEdit.Height
        SetPopupSize()
    End Sub

    ''' <summary>
    ''' Buttons are told apart here by their predefined Kind, while ChooserControlVisiblity tells
    ''' them apart by Tag.
    ''' </summary>
    Private Sub PopUpEdit_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles PopUpEdit.ButtonClick
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Delete Then
            ' Goes through the ID setter, so Text is cleared and OnIdClear and OnIdChanged are
            ' raised.
            ID = Nothing
        End If
        If e.Button.Kind = DevExpress.XtraEditors.Controls.ButtonPredefines.Plus Then
            NewDataClicked()
        End If
    End Sub

    ''' <summary>
    ''' Only sets the flag. The columns, filter fields and SQL are rebuilt on the next QueryPopUp,
    ''' and rows already in the grid stay until the next load.
    ''' </summary>
    Private Sub ResetControl()
        bFirstPopup = True
    End Sub

    Private Sub PopUpEdit_Closed(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.ClosedEventArgs) Handles PopUpEdit.Closed
        bPopupActive = False
    End Sub

    Private Sub PopUpEdit_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles PopUpEdit.KeyDown
        ' F10 opens the popup only when it is closed and the control is enabled.
        If e.KeyCode = Keys.F10 Then
            If Not bPopupActive AndAlso ElreVexEnabled Then PopUpEdit.ShowPopup()
        End If
    End Sub

    Private Sub View_KeyPress(sender As Object, e As KeyPressEventArgs) Handles View.KeyPress
        ' Key presses in the grid and in the editor share ProcessKeyPress, so typing can go on
        ' after focus has moved into the popup.
        ProcessKeyPress(e)
    End Sub

    ''' <summary>
    ''' Does nothing unless both ElreVexEnabled and ElreVexTypeAndSearch are on. Enter (13) and
    ''' Escape (27) are left to the other handlers. Any other key opens a closed popup. Letters and
    ''' digits are appended to the search text, Backspace (8) removes the last character, and other
    ''' characters such as a space change nothing. The event is not marked as handled.
    ''' </summary>
    Private Sub ProcessKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If ElreVexEnabled AndAlso ElreVexTypeAndSearch Then
            Select Case Asc(e.KeyChar)
                Case 13
                    'ENTER
                    Exit Select
                Case 27
                    'ESC
                    Exit Select
                Case Else
                    If Not bPopupActive Then PopUpEdit.ShowPopup()
                    If Char.IsLetterOrDigit(e.KeyChar) Then
                        TypeAndSearch(e.KeyChar)
                    Else
                        If Asc(e.KeyChar) = 8 Then
                            'BACKSPACE
                            TypeAndSearchBackSpace()
                        End If
                    End If
                    Exit Select
            End Select
        End If
    End Sub

    Private _TypeAndSearchString As String = ""
    ''' <summary>
    ''' Each assignment updates the label shown in the popup. SearchData is called with
    ''' FromTypeAndSearch True, so it loads rows even when ElreVexFetchDataOnPopup is False.
    ''' </summary>
    Private Property TypeAndSearchString As String
        Get
            Return _TypeAndSearchString
        End Get
        Set(value As String)
            ' The previous value tells a real change to empty apart from assigning "" again.
            ' Example: RefreshData clearing a text that is already empty does not search from
            ' here.
            Dim sTempString As String = _TypeAndSearchString
            _TypeAndSearchString = value
            TypeAndSearchLabel.Text = value
            ' Searching starts once the typed text reaches ElreVexTypeAndSearchNumChars, and runs
            ' again when the text becomes empty to reload the unfiltered list. Example with 3: "a"
            ' and "ab" do not query, "abc" and "abcd" do, and deleting back to "" queries again.
            If _TypeAndSearchString.Length >= _ElreVexTypeAndSearchNumChars Then
                SearchData(True, True)
            Else
                If _TypeAndSearchString = "" AndAlso sTempString <> "" Then
                    SearchData(True, True)
                End If
            End If
        End Set
    End Property

    Private _ElreVexActiveEnabled As Boolean = False
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")>
    <System.ComponentModel.Description("Helps to filter non enabled data.")>
    Public Property ElreVexActiveEnabled As Boolean
        Get
            Return _ElreVexActiveEnabled
        End Get
        Set(value As Boolean)
            ' The check box visibility and the active condition in SearchData both depend on this
            ' flag.
            _ElreVexActiveEnabled = value
            ChooserControlVisiblity()
        End Set
    End Property

    Private _ElreVexActiveDataFieldName As String = "active"
    <System.ComponentModel.DefaultValue(GetType(String), "active")>
    <System.ComponentModel.Description("Field name for filtering non enabled data.")>
    Public Overridable Property ElreVexActiveDataFieldName As String
        Get
            Return _ElreVexActiveDataFieldName
        End Get
        Set(value As String)
            ' The name is kept whatever ElreVexActiveEnabled is, so the two can be set in either
            ' order (the designer sets the name first). Visibility is refreshed either way.
            If value IsNot Nothing Then
                _ElreVexActiveDataFieldName = value
            End If
            ChooserControlVisiblity()
        End Set
    End Property

    Private Sub TypeAndSearch(ByVal c As Char)
        ' Each appended character passes through the TypeAndSearchString setter and may trigger a
        ' query.
        TypeAndSearchString += c.ToString
    End Sub

    ''' <summary>
    ''' Nothing happens on empty text. A single character becomes "", which reloads the unfiltered
    ''' list. Longer text loses its last character through the 1-based Mid. Example with the default
    ''' of 3: "abcd" becomes "abc" and queries again, while "abc" becomes "ab" and leaves the grid
    ''' as it was.
    ''' </summary>
    Private Sub TypeAndSearchBackSpace()
        If TypeAndSearchString <> "" Then
            If TypeAndSearchString.Length = 1 Then
                TypeAndSearchString = ""
            Else
                TypeAndSearchString = Mid(TypeAndSearchString, 1, TypeAndSearchString.Length - 1)
            End If
        End If
    End Sub

    Private Sub PopUpEdit_KeyPress(sender As Object, e As KeyPressEventArgs) Handles PopUpEdit.KeyPress
        ProcessKeyPress(e)
    End Sub

    ''' <summary>
    ''' Cancelling the query keeps a disabled control from opening. bPopupActive is set before any
    ''' setup, so key handlers treat the popup as open from this point.
    ''' </summary>
    Private Sub PopUpEdit_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles PopUpEdit.QueryPopUp
        If Not ElreVexEnabled Then
            e.Cancel = True
            Exit Sub
        End If
        bPopupActive = True
        If bFirstPopup Then
            ' Columns are built before the SQL definition because for Custom the select list is
            ' taken from ElreVexGridColumns. That includes the default display column added there.
            ReCreateGridColumns()
            PrepareSQLDefinition()
            ' The header setting is applied only here, during the first popup.
            View.OptionsView.ShowColumnHeaders = ElreVexShowGridHeader
            ' Rows are loaded only during first-time setup. Later popups show whatever the
            ' previous load left in the grid.
            If _ElreVexFetchDataOnPopup Then SearchData(True)
            bFirstPopup = False
        End If
    End Sub

    ''' <summary>
    ''' The parameters have the same names as the fields, so each assignment needs Me. to reach the
    ''' field. The where part parameter defaults to "", meaning there is no fixed restriction for
    ''' the type.
    ''' </summary>
    Private Sub SetSQLDefinition(ByVal SQLTableName As String, ByVal SQLPrimaryKey As String, ByVal SQLDisplayField As String, ByVal SQLSelect As String, ByVal SQLSearchFields As String, ByVal SQLOrderBy As String, Optional ByVal SQLWherePart As String = "")
        Me.SQLTableName = SQLTableName
        Me.SQLPrimaryKey = SQLPrimaryKey
        Me.SQLDisplayField = SQLDisplayField
        Me.SQLSelect = SQLSelect
        Me.SQLSearchFields = SQLSearchFields
        Me.SQLOrderBy = SQLOrderBy
        ' Merges the fixed where part for the table type with ElreVexWherePart using AND. Example:
        ' "entity_type='B'" and "x=1" give "entity_type='B' AND x=1".
        Dim sTempWherePart As String = SQLWherePart
        ' An empty or Nothing ElreVexWherePart compares equal to "" in Visual Basic, so the fixed
        ' part is kept unchanged.
        If ElreVexWherePart <> "" Then
            If sTempWherePart = "" Then
                sTempWherePart = ElreVexWherePart
            Else
                sTempWherePart = sTempWherePart & " AND " & ElreVexWherePart
            End If
        End If
        Me.SQLWherePart = sTempWherePart
    End Sub

    ''' <summary>
    ''' Maps each table type to table, key, display field, select list, search fields, order by and
    ''' an optional fixed where part. Entity types share vw_elrevex_entity and differ only by
    ''' entity_type, and Entity itself has no restriction.
    ''' </summary>
    Private Sub PrepareSQLDefinition()
        ' Runs on every GetDisplayValue call and on each first popup, so the SQL fields always
        ' follow the current type and custom properties. A type with no Case here leaves the
        ' fields as they were.
        Select Case ElreVexDataTable
            Case Enumerators.ElreVexDataTableType.Bank
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name", "entity_type='B'")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Custom
                Dim sTempSelect As String = ""
                ' A full custom query is used only when no table name is given. A table name
                ' always wins, and the select list is then built from the grid columns.
                If ElreVexDataTable = Enumerators.ElreVexDataTableType.Custom AndAlso ElreVexCustomTableName = "" AndAlso ElreVexCustomQuery <> "" Then
                    sTempSelect = ElreVexCustomQuery
                Else
                    If ElreVexGridColumns IsNot Nothing Then
                        ' Joins the non-blank field names with commas, and Mid drops the leading
                        ' comma. Example: columns name and code give ",name,code" and then
                        ' "name,code". Columns with blank field names are skipped.
                        For Each cColumn As Classes.ElreVexGridColumn In ElreVexGridColumns
                            If Trim(cColumn.FieldName) <> "" Then
                                sTempSelect = sTempSelect & "," & cColumn.FieldName
                            End If
                        Next
                        If sTempSelect <> "" Then sTempSelect = Mid(sTempSelect, 2)
                    End If
                End If
                ' For Custom, the display field doubles as the search field, and ElreVexWherePart is
                ' the only where part.
                SetSQLDefinition(_ElreVexCustomTableName, ElreVexCustomPrimaryKey, ElreVexCustomDisplayField, sTempSelect, ElreVexCustomDisplayField, ElreVexCustomOrderBy)
                Exit Select
            Case Enumerators.ElreVexDataTableType.Company
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name", "entity_type='C'")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Certificate
                SetSQLDefinition("elrevex_certificate", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ChargingDevice
                ' Most types show and sort by name. Here the list also fetches code, which the
                ' grid columns for this type display.
                SetSQLDefinition("elrevex_charging_device", "id", "name", "code, name", "code, name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.City
                SetSQLDefinition("elrevex_city", "id", "name", "code, name", "code, name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Conditioning
                SetSQLDefinition("elrevex_conditioning", "id", "name", "code, name", "code, name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ContactingStatus
                SetSQLDefinition("contacting_status", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Country
                SetSQLDefinition("elrevex_country", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.County
                SetSQLDefinition("elrevex_county", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Currency
                SetSQLDefinition("elrevex_currency", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Document
                SetSQLDefinition("elrevex_document", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Entity
                ' Entity uses the same view and list as Bank, Company, Office, Partner and
                ' Warehouse, but with no entity_type condition.
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Equipment
                SetSQLDefinition("elrevex_equipment", "id", "name", "name, inventory_code, description", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.EquipmentCondition
                SetSQLDefinition("elrevex_equipment_condition", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.EquipmentType
                SetSQLDefinition("elrevex_equipment_type", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ExpertExam
                SetSQLDefinition("elrevex_expert_exam", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Language
                SetSQLDefinition("elrevex_language", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Office
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name", "entity_type='O'")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Partner
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name", "entity_type='P'")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Product
                SetSQLDefinition("vw_elrevex_product", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductColor
                SetSQLDefinition("elrevex_product_color", "id", "name", "code,name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductPurpose
                SetSQLDefinition("elrevex_product_purpose", "id", "name", "code,name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductSize
                SetSQLDefinition("elrevex_product_size", "id", "name", "code, name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductType
                SetSQLDefinition("elrevex_product_type", "id", "name", "code, name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.PaymentType
                SetSQLDefinition("elrevex_payment_type", "id", "name", "code, name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Qualification
                SetSQLDefinition("elrevex_qualification", "id", "name", "code, name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Tax
                SetSQLDefinition("elrevex_tax", "id", "name", "code, name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Transaction
                SetSQLDefinition("elrevex_transaction", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Unit
                ' Unit is the only type here that uses code, not name, as both its display field
                ' and its ordering.
                SetSQLDefinition("elrevex_unit", "id", "code", "code, name", "code, name", "code")
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleBrand
                SetSQLDefinition("elrevex_vehicle_brand", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleCategory
                SetSQLDefinition("elrevex_vehicle_category", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleCostType
                SetSQLDefinition("elrevex_vehicle_cost_type", "id", "name", "name", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.WorkPosition
                SetSQLDefinition("elrevex_work_position", "id", "name", "name, description", "name", "name")
                Exit Select
            Case Enumerators.ElreVexDataTableType.Warehouse
                SetSQLDefinition("vw_elrevex_entity", "id", "name", "name, address, city_name, city_code", "name", "name", "entity_type='W'")
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Forwards to the inner editor. GetDisplayValue writes the looked-up value here, and code that
    ''' sets Text directly changes only what is shown, not ID.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return PopUpEdit.Text
        End Get
        Set(ByVal value As String)
            PopUpEdit.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Looks up the text for the current ID and writes it to Text. An empty key or missing display
    ''' field gives "", and a missing database layer gives a message. A full custom query is run
    ''' with the key as a parameter, and anything else goes through GetSingleValue by table, display
    ''' field and key.
    ''' </summary>
    Private Sub GetDisplayValue()
        ' Prepares the definition first when it has never been built, because the test below needs
        ' the display field.
        If SQLDisplayField = "" Then
            PrepareSQLDefinition()
        End If
        If ID Is Nothing OrElse TypeOf ID Is DBNull OrElse SQLDisplayField = "" Then
            Text = ""
            Exit Sub
        End If
        ' A missing layer shows a message in the editor, while SearchData throws in the same
        ' situation.
        If ElreVexDatabaseLayer Is Nothing Then
            Text = "Database connection not set."
            Exit Sub
        End If
        ' Prepared again even when already built, so changes to the type or custom properties
        ' since the last popup are reflected in the lookup.
        PrepareSQLDefinition()
        Dim sTempValue As String = ""
        ' For a full custom query the key condition reaches the query through its own {0}, with
        ' WHERE or AND as SearchData gives its filters, or is appended as " WHERE key=@id" when
        ' the query has no {0}. The key goes as a parameter, a text key as text, and the display
        ' field is read from the returned row.
        If Mid(UCase(Trim(SQLSelect)), 1, 7) = "SELECT " Then
            Dim sSQL As String = SQLSelect
            Dim oKeyParam As Database.DatabaseLayerParameter = New Database.DatabaseLayerParameter("@id", Database.Types.DatabaseLayerDBType.Number)
            ' A String key is sent as a string parameter, and every other key type goes as Number.
            If TypeOf ID Is String Then oKeyParam.LayerDBType = Database.Types.DatabaseLayerDBType.String
            oKeyParam.Value = ID
            If sSQL.Contains("{0}") Then
                ' Example: "SELECT id, name FROM t {0}" with no where part becomes "SELECT id,
                ' name FROM t  WHERE id=@id".
                sSQL = String.Format(sSQL, If(SQLWherePart = "", " WHERE ", " AND ") & SQLPrimaryKey & "=@id")
            Else
                sSQL = sSQL & " WHERE " & SQLPrimaryKey & "=@id"
            End If
            ' The display field must be one of the columns the custom query returns, because the
            ' value is read from the returned row by that name.
            sTempValue = ElreVexDatabaseLayer.GetDataRow(sSQL, oKeyParam).Item(SQLDisplayField).ToString
        Else
            ' The key is sent as text from ID.ToString, together with the table, display field and
            ' key column names.
            sTempValue = (ElreVexDatabaseLayer.GetSingleValue(SQLTableName, SQLDisplayField, ID.ToString, , SQLPrimaryKey)).ToString
        End If
        Text = sTempValue
        Exit Sub
    End Sub

    ''' <summary>
    ''' Builds the query template whose {0} receives SearchData's filter. A full custom query is
    ''' returned unchanged, so filters only reach it when it contains its own {0}. String.Format
    ''' ignores an argument that has no marker.
    ''' </summary>
    Private Function GetSQLQuery() As String
        Dim sSQL As String = ""
        ' The test needs the exact seven characters "SELECT " at the start after trimming, in any
        ' case.
        If Mid(Trim(UCase(SQLSelect.ToUpper)), 1, 7) <> "SELECT " Then
            sSQL = "SELECT "
            ' The key comes first so that every loaded row carries the column DataSelected reads.
            ' Example: key "id" and select "name" give "SELECT id,name".
            If SQLPrimaryKey <> "" Then
                sSQL = sSQL & SQLPrimaryKey
                If SQLSelect <> "" Then sSQL = sSQL & ","
            End If
            If SQLSelect <> "" Then sSQL = sSQL & SQLSelect
            sSQL = sSQL & " FROM " & SQLTableName
            ' The fixed where part is written before the {0} marker. That is why SearchData starts
            ' its own filter with AND when SQLWherePart is not empty.
            If SQLWherePart <> "" Then sSQL = sSQL & " WHERE " & SQLWherePart
            ' The filter built by SearchData replaces {0} through String.Format, so it lands after
            ' the fixed WHERE part and before ORDER BY. Example for Bank: "SELECT id,name,
            ' address, city_name, city_code FROM vw_elrevex_entity WHERE entity_type='B' {0}  ORDER BY
            ' name".
            sSQL = sSQL & " {0} "
            ' The ordering is added after the marker, so filters always land before ORDER BY.
            If SQLOrderBy <> "" Then sSQL = sSQL & " ORDER BY " & SQLOrderBy
        Else
            sSQL = SQLSelect
        End If
        Return sSQL
    End Function

    ''' <summary>
    ''' Joins the BF filter, the type-and-search condition and the active condition with AND. It
    ''' prefixes the result with WHERE or AND, places it into GetSQLQuery's template, and binds the
    ''' loaded table to the grid. PopupSearch True with FromTypeAndSearch False is the only
    ''' combination that can skip loading.
    ''' </summary>
    Private Sub SearchData(ByVal PopupSearch As Boolean, Optional ByVal FromTypeAndSearch As Boolean = False)
        If ElreVexDatabaseLayer Is Nothing Then
            Throw New System.Exception("Chooser control is not connected to database layer.")
        End If
        ' A popup-triggered search loads data only when ElreVexFetchDataOnPopup is set. Filter,
        ' refresh, check box and type-and-search calls always load.
        If Not PopupSearch OrElse ElreVexFetchDataOnPopup OrElse FromTypeAndSearch Then
            Dim sSQL As String = ""
            Dim sFilterWherePart As String = ""
            Dim sActiveWherePart As Object = ""
            Dim oParams() As Database.DatabaseLayerParameter = Nothing
            ' Both values come from BF. The where part is plain text, and the parameters stay
            ' Nothing when BF supplies none, which the branch below relies on.
            sFilterWherePart = BF.GetFilterWherePart("")
            oParams = BF.GetFilterParameters()
            ' Type-and-search conditions are added only when the filter panel returns no
            ' parameters. Each non-blank column of the grid, as ReCreateGridColumns built it for
            ' the table type, gets its own parameter holding the typed text, matched anywhere in
            ' the value.
            If FromTypeAndSearch AndAlso oParams Is Nothing Then
                Dim iParamIndex As Integer = 0
                Dim sTempParamName As String = ""
                Dim sTempWhere As String = ""
                ' The parameter array is sized to the total number of grid columns. Parameter
                ' names follow the position in that array, and the index only advances for
                ' non-blank field names.
                ReDim Preserve oParams(View.Columns.Count - 1)
                For Each cColumn As DevExpress.XtraGrid.Columns.GridColumn In View.Columns
                    If Trim(cColumn.FieldName) <> "" Then
                        sTempParamName = "@typeandsearchparameter" & iParamIndex.ToString
                        ' Example with the columns name and address and the typed text "abc": the
                        ' condition reads "name LIKE '%' + @typeandsearchparameter0 + '%' OR
                        ' address LIKE '%' + @typeandsearchparameter1 + '%'", and both parameters
                        ' hold "abc".
                        sTempWhere = sTempWhere & " OR " & cColumn.FieldName & " LIKE '%' + " & sTempParamName & " + '%'"
                        oParams(iParamIndex) = New Database.DatabaseLayerParameter(sTempParamName, Database.Types.DatabaseLayerDBType.String)
                        oParams(iParamIndex).Value = TypeAndSearchString
                        iParamIndex += 1
                    End If
                Next
                If sTempWhere <> "" Then
                    ' Mid from position 4 drops the leading " OR". The brackets keep the OR group
                    ' together when AND conditions are added around it.
                    sTempWhere = "(" & Mid(sTempWhere, 4) & ")"
                    If sFilterWherePart <> "" Then sTempWhere = " AND " & sTempWhere
                    sFilterWherePart = sFilterWherePart & sTempWhere
                End If
            End If
            ' Checked gives "active=1" with the default field name, and Unchecked gives
            ' "active!=1". The indeterminate state adds no condition, so every row is listed.
            If ElreVexActiveEnabled AndAlso Trim(ElreVexActiveDataFieldName) <> "" Then
                If chkActive.CheckState = CheckState.Checked Then
                    sActiveWherePart = ElreVexActiveDataFieldName & "=1"
                ElseIf chkActive.CheckState = CheckState.Unchecked Then
                    sActiveWherePart = ElreVexActiveDataFieldName & "!=1"
                End If
                If sActiveWherePart <> "" Then
                    If sFilterWherePart <> "" Then
                        sFilterWherePart = sFilterWherePart & " AND " & sActiveWherePart
                    Else
                        sFilterWherePart = sActiveWherePart
                    End If
                End If
            End If
            ' GetSQLQuery has already written WHERE when a fixed where part exists. Example for
            ' Bank with a name filter: "... WHERE entity_type='B'  AND name ..." before ORDER BY.
            If sFilterWherePart <> "" Then
                If SQLWherePart = "" Then
                    sFilterWherePart = " WHERE " & sFilterWherePart
                Else
                    sFilterWherePart = " AND " & sFilterWherePart
                End If
            End If
            sSQL = String.Format(GetSQLQuery(), sFilterWherePart)
            ' The parameter overload is used whenever BF or type-and-search produced parameters.
            ' Each load replaces the grid's DataSource, so the previous rows and selection are
            ' dropped.
            If oParams Is Nothing Then
                Grid.DataSource = ElreVexDatabaseLayer.GetDataTable(sSQL)
            Else
                Grid.DataSource = ElreVexDatabaseLayer.GetDataTable(sSQL, oParams)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the grid columns for the current type in a local collection, fills
    ''' BF.ElreVexFilterFields, shows or hides the filter area, and then rebuilds View's columns.
    ''' The Custom case adds no filter fields, so the filter area is always hidden for Custom.
    ''' Type-and-search later takes its columns from View.
    ''' </summary>
    Private Sub ReCreateGridColumns()
        Dim sCachedColumns As Classes.ElreVexGridColumnCollection = New Classes.ElreVexGridColumnCollection
        ' Filter fields are cleared before rebuilding so a reset does not duplicate them.
        BF.ElreVexFilterFields.Clear()
        Select Case ElreVexDataTable
            Case Enumerators.ElreVexDataTableType.Custom
                ' This is the same collection object as ElreVexGridColumns, not a copy, so the default
                ' column added below stays in the public collection.
                sCachedColumns = ElreVexGridColumns
                ' The default column is added only when the collection is empty and a display
                ' field is set. Because it goes into the public collection, later resets find
                ' Count above 0 and do not add it again.
                If ElreVexGridColumns IsNot Nothing AndAlso ElreVexGridColumns.Count <= 0 AndAlso ElreVexCustomDisplayField <> "" Then
                    sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", ElreVexCustomDisplayField, 100))
                End If
                Exit Select
            Case Enumerators.ElreVexDataTableType.Certificate
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ChargingDevice
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.City
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Pošta", "code", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Pošta", "code", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Conditioning
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ContactingStatus
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Country
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.County
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Currency
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Document
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Transakcija", "transaction_name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                ' This filter field uses the Chooser column type together with the Transaction
                ' table type, and compares transaction_id by Equal as a Number.
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Transakcija", "transaction_id", 200, Enumerators.ElreVexFilterColumnType.Chooser, Database.Types.DatabaseLayerDBType.Number, Enumerators.ElreVexFilterCompareType.Equal, Enumerators.ElreVexDataTableType.Transaction))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ExpertExam
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Equipment
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Inventorni broj", "inventory_code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Opis", "description", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Inventorni broj", "inventory_code", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Opis", "description", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                ' Like the Document transaction filter, this field filters equipment_id by Equal
                ' with a Chooser of the EquipmentType table type.
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Vrsta", "equipment_id", 200, Enumerators.ElreVexFilterColumnType.Chooser, Database.Types.DatabaseLayerDBType.Number, Enumerators.ElreVexFilterCompareType.Equal, Enumerators.ElreVexDataTableType.EquipmentType))
                Exit Select
            Case Enumerators.ElreVexDataTableType.EquipmentCondition
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.EquipmentType
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Language
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            ' These six types share the view and select list set in PrepareSQLDefinition, so they
            ' share one column layout here. They filter only by name.
            Case Enumerators.ElreVexDataTableType.Bank, Enumerators.ElreVexDataTableType.Company, Enumerators.ElreVexDataTableType.Entity, Enumerators.ElreVexDataTableType.Office, Enumerators.ElreVexDataTableType.Partner, Enumerators.ElreVexDataTableType.Warehouse
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Adresa", "address", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Mjesto", "city_name", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Pošta", "city_code", 60))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.PaymentType
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Product
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductColor
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductPurpose
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductSize
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.ProductType
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 100))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Šifra", "code", 100, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Qualification
                ' Qualification, Tax and Unit show a code column but offer a filter only on name.
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Oznaka", "code", 80))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Tax
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 80))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Transaction
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.Unit
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Šifra", "code", 80))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleBrand
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleCategory
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.VehicleCostType
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 100))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select
            Case Enumerators.ElreVexDataTableType.WorkPosition
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Naziv", "name", 200))
                sCachedColumns.Add(New Classes.ElreVexGridColumn("Opis", "description", 200))
                BF.ElreVexFilterFields.Add(New Classes.ElreVexFilterField("Naziv", "name", 200, Enumerators.ElreVexFilterColumnType.Text, Database.Types.DatabaseLayerDBType.String, Enumerators.ElreVexFilterCompareType.XLikeX))
                Exit Select

        End Select
        ' The filter panel and its splitter appear only when at least one filter field was added
        ' for the type.
        Dim bVisibleFilter As Boolean = BF.ElreVexFilterFields IsNot Nothing AndAlso BF.ElreVexFilterFields.Count > 0
        FilterPanel.Visible = bVisibleFilter
        SplitPanel.Visible = bVisibleFilter

        ' The old columns are cleared before the rebuild, so a reset never doubles them. The
        ' ElreVexGridColumn values are passed through one by one, including format, sort mode and
        ' alignment.
        View.Columns.Clear()
        If sCachedColumns IsNot Nothing AndAlso sCachedColumns.Count > 0 Then
            For Each cColumn As Classes.ElreVexGridColumn In sCachedColumns
                AddGridViewColumn(View, cColumn.Caption, cColumn.FieldName, cColumn.Width, cColumn.Visible, cColumn.ColumnType, cColumn.Format, cColumn.SortMode, cColumn.Align)
            Next
        End If
    End Sub

    ''' <summary>
    ''' A single row click already selects the row and closes the popup. The double-click handler
    ''' leads to the same result.
    ''' </summary>
    Private Sub View_RowClick(sender As Object, e As EventArgs) Handles View.RowClick
        DataSelected()
    End Sub

    Private Sub View_DoubleClick(sender As Object, e As EventArgs) Handles View.DoubleClick
        DataSelected()
    End Sub

    ''' <summary>
    ''' Reads the key from the first selected row by SQLPrimaryKey, so that column must be in the
    ''' loaded data. Generated queries always include it, and a full custom query must return it.
    ''' Setting ID runs the display lookup and the events before the popup closes, and
    ''' PopUpEdit_Closed then clears bPopupActive.
    ''' </summary>
    Private Sub DataSelected()
        If View.SelectedRowsCount > 0 Then
            ID = View.GetDataRow(View.GetSelectedRows(0)).Item(SQLPrimaryKey)
            PopUpEdit.ClosePopup()
        End If
    End Sub

    Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
        ' Enter in the grid selects the focused row in the same way as a click.
        If e.KeyCode = Keys.Enter Then
            DataSelected()
        End If
    End Sub

    Private Sub BF_OnFilter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BF.OnFilter
        ' Applying the panel filter always reloads, whatever ElreVexFetchDataOnPopup says.
        SearchData(False)
    End Sub

    ''' <summary>
    ''' Builds a parameter that carries the current selection, for callers that put the chosen key
    ''' into their own queries. The ID setter never stores DBNull, so testing for Nothing covers the
    ''' empty case, and that case is sent as DBNull.Value.
    ''' </summary>
    Public Function GetDatabaseLayerParameter(ByVal ParameterName As String, ByVal DataType As Database.Types.DatabaseLayerDBType) As Database.DatabaseLayerParameter
        Dim newParam As Database.DatabaseLayerParameter = New Database.DatabaseLayerParameter(ParameterName, DataType)
        If ID Is Nothing Then
            newParam.Value = DBNull.Value
        Else
            newParam.Value = ID
        End If
        Return newParam
    End Function

    Private Sub pb_refresh_Click(sender As Object, e As EventArgs) Handles pb_refresh.Click
        RefreshData()
    End Sub

    ''' <summary>
    ''' Clears the typed text first. If the text was not empty, the setter has already reloaded with
    ''' the text cleared, and the following call loads once more without any type-and-search
    ''' condition.
    ''' </summary>
    Private Sub RefreshData()
        TypeAndSearchString = ""
        SearchData(False)
    End Sub

    Private Sub Grid_KeyDown(sender As Object, e As KeyEventArgs) Handles Grid.KeyDown
        ' The refresh only reacts while the popup is open.
        If e.KeyCode = Keys.F5 AndAlso bPopupActive Then
            RefreshData()
        End If
    End Sub

    ''' <summary>
    ''' Works out the popup size from ElreVexDropDownSize, treating negative values as 0. Examples
    ''' with the editor 150 wide: (0,0) gives 150x200; with the editor 80 wide, (0,0) gives 100x200;
    ''' (300,0) gives 300x200; (300,250) is kept as 300x250.
    ''' </summary>
    Private Sub SetPopupSize()
        Dim iWidth As Integer = _ElreVexDropDownSize.Width, iHeight As Integer = _ElreVexDropDownSize.Height
        If iWidth < 0 Then iWidth = 0
        If iHeight < 0 Then iHeight = 0
        If iWidth > 0 AndAlso iHeight > 0 Then
            'FIXING MINIMAL WIDTH AND HEIGHT
            If iWidth <= 0 Then iWidth = 100
            If iHeight <= 0 Then iHeight = 100
        End If
        'SETTING CONTROL WIDTH
        If iWidth = 0 Then
            ' A zero width means automatic: it follows the editor's width but is never below 100.
            If iWidth < PopUpEdit.Width Then
                If PopUpEdit.Width < 100 Then
                    iWidth = 100
                Else
                    iWidth = PopUpEdit.Width
                End If
            End If
        End If
        ' A zero height always falls back to 200.
        If iHeight = 0 Then iHeight = 200
        PopUpContainer.Size = New System.Drawing.Size(iWidth, iHeight)
    End Sub

    Private Sub pb_new_Click(sender As Object, e As EventArgs) Handles pb_new.Click
        NewDataClicked()
    End Sub

    ''' <summary>
    ''' Handled starts as False before the event is raised, and the same path serves both pb_new and
    ''' the editor's Plus button.
    ''' </summary>
    Private Sub NewDataClicked()
        Dim bHandled As Boolean = False
        RaiseEvent OnNewDataClick(Me, New EventArgs, bHandled)
    End Sub

    Private Sub chkActive_CheckStateChanged(sender As Object, e As EventArgs) Handles chkActive.CheckStateChanged
        ' Every change of the check state reloads at once, whether or not the popup was set up to
        ' fetch data. Like any load, it throws while ElreVexDatabaseLayer is Nothing.
        SearchData(False)
    End Sub


#End Region

End Class
