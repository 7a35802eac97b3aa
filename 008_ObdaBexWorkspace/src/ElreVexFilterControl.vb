' Provides a user control that turns a designer-configured collection of filter fields into rows
' of label-plus-editor panels, and then into SQL WHERE text. CreateFilterGUI reads
' ElreVexFilterFields and groups the fields by Level into stacked flow panels under a top search
' bar. It records each editor in FilterControls together with its field, comparison and range
' slot. Only level 0 starts visible, and the + and - buttons reveal or hide higher levels. Search
' and Clear raise OnFilter and OnClearFilter, after which GetFilterWherePart, GetFilterParameters
' or GetFilterSQLQuery read the current editor values by walking the same FilterControls list.
' Between BeginUpdate and EndUpdate the rebuild is deferred, so field changes should be wrapped by
' that pair or followed by CreateFilterGUI.
Imports System.ComponentModel

Imports DevExpress.XtraEditors.Repository

Imports ObdaBex.Workspace.Classes
Imports ObdaBex.Database

<DefaultEvent("OnFilter")> _
Partial Public Class ElreVexFilterControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    ''' <summary>
    ''' Raised only by the Search and Clear buttons; OnClearFilter fires after every editor has
    ''' already been reset, so a handler sees the cleared values.
    ''' </summary>
    Public Event OnFilter As OnFilterEventHandler
    Public Event OnClearFilter As OnClearFilterEventHandler

    ''' <summary>
    ''' When True, CreateFilterGUI only ensures the scroll panel exists and returns without
    ''' rebuilding; it is a plain flag, not a counter, so a single EndUpdate ends any number of
    ''' BeginUpdate calls.
    ''' </summary>
    Private bUpdateActive As Boolean = False

    ''' <summary>
    ''' Created once by CreateSearchGUI from the constructor, so the property setters below can
    ''' normally apply their changes to it directly.
    ''' </summary>
    Private SearchPanel As ElreVexPanelControl = Nothing
    Private ButtonSearch As ElreVexSimpleButton = Nothing
    Private ButtonClear As ElreVexSimpleButton = Nothing
    Private ButtonLevelUp As ElreVexSimpleButton = Nothing
    Private ButtonLevelDown As ElreVexSimpleButton = Nothing
    ''' <summary>
    ''' Hosts one flow panel per filter level; it is created lazily by CreateFilterGUI and emptied
    ''' on every rebuild.
    ''' </summary>
    Private MainScrollPanel As ElreVexScrollableControl = Nothing

    'variables for filter
    Private _ElreVexFilterColumns As Integer = 1
    ''' <summary>
    ''' Receives Me, so the collection holds a reference back to this control.
    ''' </summary>
    Private _ElreVexFilterFields As New ElreVexFilterFieldsCollection(Me)
    ''' <summary>
    ''' Kept so that choosers created by later rebuilds can receive it; see the chooser case in
    ''' CreateFilterGUI.
    ''' </summary>
    Private _ElreVexDatabaseLayer As DatabaseLayer
    Private _ElreVexSearchPanelVisible As Boolean = True
    Private _ElreVexSearchPanelBorderVisible As Boolean = False
    Private _ElreVexAllowFocusSearchPanel As Boolean = True


    ''' <summary>
    ''' Value is clamped into the range 1 to 99, so for example 0 or -3 is stored as 1 and 150 is
    ''' stored as 99.
    ''' </summary>
    <Browsable(True)>
    <Description("Number of columns where the filters are placed.")>
    Public Property ElreVexFilterColumns() As Integer
        Get
            Return _ElreVexFilterColumns
        End Get
        Set(ByVal value As Integer)
            If (value <= 0) Then value = 1
            If (value > 99) Then value = 99
            _ElreVexFilterColumns = value
        End Set
    End Property

    ''' <summary>
    ''' Serialized as Content, so the designer writes the field items themselves rather than
    ''' assigning a new collection, which matches the property having no setter.
    ''' </summary>
    <Browsable(True)>
    <DesignerSerializationVisibilityAttribute(DesignerSerializationVisibility.Content)>
    <Description("Fields for generating the filter list.")>
    Public ReadOnly Property ElreVexFilterFields() As ElreVexFilterFieldsCollection
        Get
            Return _ElreVexFilterFields
        End Get
    End Property

    ''' <summary>
    ''' Assigning Nothing is ignored and the previous layer stays; a non-null layer is also pushed
    ''' into every chooser editor already built, outside design mode.
    ''' </summary>
    <Browsable(False)>
    Public Property ElreVexDatabaseLayer() As DatabaseLayer
        Get
            Return _ElreVexDatabaseLayer
        End Get
        Set(ByVal value As DatabaseLayer)
            If value IsNot Nothing Then
                _ElreVexDatabaseLayer = value

                ' Set for all existant ElreVexChooserControl inside filter
                If Not DesignMode AndAlso FilterControls IsNot Nothing Then
                    For Each fc As FilterControlsClass In FilterControls
                        If TypeOf fc.FilterObject Is ElreVexChooserControl Then
                            DirectCast(fc.FilterObject, ElreVexChooserControl).ElreVexDatabaseLayer = _ElreVexDatabaseLayer
                        End If
                    Next fc
                End If
            End If

        End Set
    End Property

    ''' <summary>
    ''' Stores the flag first so CreateSearchGUI uses it even if the panel does not exist yet, and
    ''' touches the panel only when the value actually changes.
    ''' </summary>
    <DefaultValue(True)>
    Public Property ElreVexSearchPanelVisible() As Boolean
        Get
            Return _ElreVexSearchPanelVisible
        End Get
        Set(ByVal value As Boolean)
            If _ElreVexSearchPanelVisible <> value Then

                _ElreVexSearchPanelVisible = value

                If SearchPanel IsNot Nothing Then
                    SearchPanel.Visible = value
                End If
            End If
        End Set
    End Property

    <DefaultValue(False)>
    Public Property ElreVexSearchPanelBorderVisible() As Boolean
        Get
            Return _ElreVexSearchPanelBorderVisible
        End Get
        Set(ByVal value As Boolean)
            ' Toggles between the default border and no border; CreateSearchGUI applies the same
            ' mapping when it first builds the panel.
            If _ElreVexSearchPanelBorderVisible <> value Then

                _ElreVexSearchPanelBorderVisible = value

                If SearchPanel IsNot Nothing Then
                    SearchPanel.BorderStyle = CType(IIf(_ElreVexSearchPanelBorderVisible, DevExpress.XtraEditors.Controls.BorderStyles.Default, DevExpress.XtraEditors.Controls.BorderStyles.NoBorder), DevExpress.XtraEditors.Controls.BorderStyles)
                End If
            End If
        End Set
    End Property

    <DefaultValue(True)>
    Public Property ElreVexAllowFocusSearchPanel() As Boolean
        Get
            Return _ElreVexAllowFocusSearchPanel
        End Get
        Set(ByVal value As Boolean)
            ' Only the Search and Clear buttons follow this flag; the level buttons are always
            ' created with AllowFocus False, so tabbing never stops on them.
            If _ElreVexAllowFocusSearchPanel <> value Then

                _ElreVexAllowFocusSearchPanel = value

                If ButtonSearch IsNot Nothing Then
                    ButtonSearch.AllowFocus = value
                    ButtonClear.AllowFocus = value
                End If
            End If
        End Set
    End Property

    Public Property _FlowPanelSize As Size
    ''' <summary>
    ''' Reports the size of the most recently created level panel, which after a rebuild is the
    ''' highest level; an empty Size is returned when no level was built.
    ''' </summary>
    Public ReadOnly Property FlowPanelSize As Size
        Get
            If FlowLayout Is Nothing Then
                Return New Size()
            End If
            Return FlowLayout.Size
        End Get
    End Property

    Private _FlowLayout As FlowLayoutPanel
    Private Property FlowLayout() As FlowLayoutPanel
        Get
            Return _FlowLayout
        End Get
        Set(ByVal value As FlowLayoutPanel)
            _FlowLayout = value
        End Set
    End Property


    ''' <summary>
    ''' Every editor created by the last rebuild, in creation order; a ranged field contributes two
    ''' entries, and each entry's Index is its list position.
    ''' </summary>
    Private FilterControls As New FilterControlsCollection()
    ''' <summary>
    ''' Holds a LevelItem per built level, linking the level number to its flow panel and its
    ''' current visibility; it is replaced, not cleared, on each rebuild.
    ''' </summary>
    Private LevelCollection As New Collection()

    '*** FUNCTIONS ***/

    ' Constructor
    Public Sub New()
        ' The search bar is built here, so it exists before any filter field is added; the filter
        ' area is only built when CreateFilterGUI or EndUpdate runs.
        FlowLayout = Nothing
        InitializeComponent()

        CreateSearchGUI()
    End Sub

    ''' <summary>
    ''' Suspends rebuilding so that several field changes can be made before one rebuild in
    ''' EndUpdate.
    ''' </summary>
    Public Sub BeginUpdate()
        bUpdateActive = True
    End Sub


    ''' <summary>
    ''' Clears the flag before rebuilding, because CreateFilterGUI returns early while the flag is
    ''' set.
    ''' </summary>
    Public Sub EndUpdate()
        bUpdateActive = False
        CreateFilterGUI()
    End Sub


    Private Sub CreateSearchGUI()
        ' The guard makes repeated calls harmless; the buttons and their handlers are created
        ' once.
        If SearchPanel Is Nothing Then

            SearchPanel = New ElreVexPanelControl()
            SearchPanel.BorderStyle = CType(IIf(Me.ElreVexSearchPanelBorderVisible, DevExpress.XtraEditors.Controls.BorderStyles.Default, DevExpress.XtraEditors.Controls.BorderStyles.NoBorder), DevExpress.XtraEditors.Controls.BorderStyles)
            SearchPanel.Height = 50

            ButtonSearch = New ElreVexSimpleButton()
            ButtonClear = New ElreVexSimpleButton()
            ButtonLevelUp = New ElreVexSimpleButton()
            ButtonLevelDown = New ElreVexSimpleButton()

            With ButtonSearch
                .Text = "Traži"
                .Width = 80
                .Left = 5
                .Top = 5
                .Cursor = Cursors.Hand
                .Image = My.Resources.search_161
                .ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
                SearchPanel.Controls.Add(ButtonSearch)
            End With

            With ButtonClear
                .Text = "Očisti"
                .Width = 80
                .Left = ButtonSearch.Left + ButtonSearch.Width + 5
                .Top = 5
                .Cursor = Cursors.Hand
                .Image = My.Resources.eraser_16
                .ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
                SearchPanel.Controls.Add(ButtonClear)
            End With

            ' The + button is positioned from the panel width before docking and then anchored to
            ' the right, so it stays 25 pixels from the right edge as the control resizes.
            With ButtonLevelDown
                .Text = "+"
                .Width = 22
                .Left = SearchPanel.Width - 25
                .Top = 5
                .Cursor = Cursors.Hand
                .Image = My.Resources.plus_16
                .ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
                .AllowFocus = False
                .Anchor = AnchorStyles.Top Or AnchorStyles.Right
                SearchPanel.Controls.Add(ButtonLevelDown)
            End With

            ' The - button sits 23 pixels left of the + button and starts disabled, because only
            ' level 0 is visible at first; LevelButtonsVisiblity corrects both buttons after each
            ' rebuild.
            With ButtonLevelUp
                .Text = "-"
                .Width = 22
                .Left = ButtonLevelDown.Left - 23
                .Top = 5
                .Cursor = Cursors.Hand
                .Image = My.Resources.minus_16
                .ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
                .AllowFocus = False
                .Anchor = AnchorStyles.Top Or AnchorStyles.Right
                .Enabled = False

                SearchPanel.Controls.Add(ButtonLevelUp)
            End With

            ' The panel is docked to the top and its final height is 10 plus the button height,
            ' giving the 5-pixel margin above the buttons and a matching one below.
            Me.Controls.Add(SearchPanel)
            SearchPanel.Dock = DockStyle.Top
            SearchPanel.BringToFront()
            SearchPanel.Height = (10 + ButtonSearch.Height)

            ' Handlers are attached once, inside the creation guard, so a click never raises an
            ' event twice.
            AddHandler ButtonSearch.Click, AddressOf Me.SearchButtonClick
            AddHandler ButtonClear.Click, AddressOf Me.ClearButtonClick
            AddHandler ButtonLevelDown.Click, AddressOf Me.LevelDownClick
            AddHandler ButtonLevelUp.Click, AddressOf Me.LevelUpClick

            ' Applies the current property values, which may have been set before the panel
            ' existed.
            SearchPanel.Visible = Me.ElreVexSearchPanelVisible
            ButtonSearch.AllowFocus = Me.ElreVexAllowFocusSearchPanel
            ButtonClear.AllowFocus = Me.ElreVexAllowFocusSearchPanel
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole filter area from ElreVexFilterFields: it discards the previous editors
    ''' and level panels, creates a flow panel for each level 0 to 10 that has at least one field,
    ''' and fills it with one panel per field. Editor values entered earlier are lost, except in
    ''' custom controls, which belong to their field and are reused. The scroll panel is brought to
    ''' the front so that, with WinForms docking, it fills only the space left below the top-docked
    ''' search bar.
    ''' </summary>
    Public Sub CreateFilterGUI()

        ' Create main scrollable control if not present
        If MainScrollPanel Is Nothing Then
            MainScrollPanel = New ElreVexScrollableControl()
            MainScrollPanel.Dock = DockStyle.Fill
            Me.Controls.Add(MainScrollPanel)
            MainScrollPanel.BringToFront()
        End If

        ' Don't proceed in case update is active
        If bUpdateActive Then Exit Sub


        ' Custom controls come from the field and survive rebuilds, so they are detached from
        ' their old field panel first; disposing the old level panels below would otherwise
        ' dispose them along with their other children.
        For Each fc As FilterControlsClass In FilterControls
            If fc.FilterField.FilterType = Enumerators.ElreVexFilterColumnType.Custom AndAlso DirectCast(fc.FilterObject, Control).Parent IsNot Nothing Then
                DirectCast(fc.FilterObject, Control).Parent.Controls.Remove(DirectCast(fc.FilterObject, Control))
            End If
        Next fc
        ' Clearing only removes the level panels from the scroll panel; the loop that follows
        ' disposes them, and with them the generated editors.
        MainScrollPanel.Controls.Clear()
        For Each oldItem As LevelItem In LevelCollection
            DirectCast(oldItem.Object, Control).Dispose()
        Next oldItem
        FilterControls.Clear()
        LevelCollection = New Collection()


        Dim editorHeight As Integer = 0
        Dim exFormat As String = ""
        Dim filterFieldIndex As Integer = 0
        ' FlowLayout ends up pointing at the last level panel created, which is what FlowPanelSize
        ' reports.
        FlowLayout = Nothing
        Dim levelExists As Boolean = False
        Dim levelExistsGreater As Boolean = False
        Dim levelVisible As Boolean = True


        ' Levels are scanned by number from 0 to 10, so a field with a level outside that range
        ' gets no editor, and fields are grouped by level regardless of their order in the
        ' collection.
        For levels As Integer = 0 To 10

            levelExists = False
            levelExistsGreater = False
            ' Only level 0 is visible after a rebuild; higher levels are revealed one at a time
            ' with the + button.
            levelVisible = (levels <= 0)

            ' Checks whether any field uses this level, so empty levels get no flow panel and no
            ' LevelItem.
            For Each filterF As ElreVexFilterField In ElreVexFilterFields
                If levelExists = False AndAlso filterF.Level = levels Then levelExists = True
                If levelExistsGreater = False AndAlso filterF.Level > levels Then levelExistsGreater = True
            Next filterF

            ' Add new FlowLayoutControl for level
            If levelExists Then

                ' Each level panel is docked to the top and brought to the front, which in
                ' WinForms docking stacks it below the levels added before it; AutoSize lets the
                ' flow panel wrap its field panels and grow or shrink to fit.
                FlowLayout = New FlowLayoutPanel()
                With FlowLayout
                    .Dock = DockStyle.Top
                    .AutoSize = True
                    .AutoSizeMode = AutoSizeMode.GrowAndShrink
                    .Visible = levelVisible
                    MainScrollPanel.Controls.Add(FlowLayout)
                    FlowLayout.BringToFront()
                End With

                ' Stores the initial visibility so that GetLastLevelVisible can work without
                ' reading the control.
                LevelCollection.Add(New LevelItem(levels, FlowLayout, levelVisible))


                ' Cycle all filter fields and populate controls
                For Each filterF As ElreVexFilterField In ElreVexFilterFields

                    filterFieldIndex += 1
                    If filterF.Level = levels Then

                        exFormat = filterF.Format

                        ' Each field gets a borderless panel with the label at the left and the
                        ' editor starting at LabelWidth; a label width of 100 and field width of
                        ' 120 give a panel 220 pixels wide.
                        Dim root As New ElreVexPanelControl()
                        root.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                        root.Width = (filterF.LabelWidth + filterF.Width)
                        root.Height = 20

                        Dim fieldLabel As New ElreVexSpaceLabel()
                        fieldLabel.Text = filterF.Caption
                        ' The label is 5 pixels narrower than its slot, leaving a gap before the
                        ' editor.
                        fieldLabel.Width = (filterF.LabelWidth - 5)
                        root.Controls.Add(fieldLabel)
                        fieldLabel.Left = 0

                        Select Case filterF.FilterType

                            Case Enumerators.ElreVexFilterColumnType.Text

                                Dim textEdit As New ElreVexTextEdit()
                                textEdit.Width = filterF.Width
                                textEdit.EnterMoveNextControl = True
                                root.Controls.Add(textEdit)
                                textEdit.Left = filterF.LabelWidth
                                textEdit.Top = 0
                                editorHeight = textEdit.Height

                                ' A single editor uses Compare1 and keeps the default RangeIndex
                                ' of 1.
                                FilterControls.Add(New FilterControlsClass(filterF, textEdit, filterF.Compare1))


                            Case Enumerators.ElreVexFilterColumnType.Boolean

                                Dim checkEdit As New ElreVexCheckEdit
                                checkEdit.Width = filterF.Width

                                ' Default CheckState value
                                checkEdit.CheckState = filterF.CheckState
                                ' An indeterminate default makes the box three-state and clears
                                ' EditValue; GetFilterResult skips a check box whose EditValue is
                                ' Nothing, so the field adds no condition until the user clicks
                                ' it.
                                If filterF.CheckState = CheckState.Indeterminate Then
                                    checkEdit.Properties.AllowGrayed = True
                                    checkEdit.EditValue = Nothing
                                Else
                                    ' Default Checked value
                                    checkEdit.Checked = filterF.Checked
                                End If

                                ' The check box text is emptied so that only the caption label
                                ' describes the field.
                                checkEdit.Text = ""

                                root.Controls.Add(checkEdit)
                                checkEdit.Left = filterF.LabelWidth
                                checkEdit.Top = 0
                                editorHeight = checkEdit.Height

                                FilterControls.Add(New FilterControlsClass(filterF, checkEdit, filterF.Compare1))

                            Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime

                                Dim dateedit As New ElreVexDateEdit()
                                ' A field with an empty Format falls back to the short date
                                ' pattern, which is used for the edit mask, the display format and
                                ' the edit format alike.
                                If exFormat = "" Then exFormat = "d"

                                dateedit.Properties.EditMask = exFormat
                                dateedit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                dateedit.Properties.DisplayFormat.FormatString = exFormat
                                dateedit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                dateedit.Properties.EditFormat.FormatString = exFormat

                                dateedit.EditValue = Nothing
                                dateedit.Width = filterF.Width
                                dateedit.EnterMoveNextControl = True
                                root.Controls.Add(dateedit)
                                dateedit.Left = filterF.LabelWidth
                                dateedit.Top = 0
                                editorHeight = dateedit.Height
                                FilterControls.Add(New FilterControlsClass(filterF, dateedit, filterF.Compare1))

                                ' A ranged field gets a dash and a second editor of the same
                                ' width; the second editor uses Compare2 and RangeIndex 2, and it
                                ' is the entry SetFieldValue, GetFieldValue and GetFieldObject
                                ' address with RangeIndex 2.
                                If filterF.RangedValue Then

                                    Dim labelL As New DevExpress.XtraEditors.LabelControl()
                                    labelL.Text = "-"
                                    root.Controls.Add(labelL)
                                    ' Centers the dash vertically against the editor; with a label
                                    ' 14 pixels high and an editor 20 high it sits at Top 3.
                                    labelL.Top = Math.Abs(labelL.Height - dateedit.Height) / 2
                                    labelL.Left = filterF.LabelWidth + dateedit.Width + 2


                                    Dim dateeditL As New ElreVexDateEdit()
                                    dateeditL.Properties.EditMask = exFormat
                                    dateeditL.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                    dateeditL.Properties.DisplayFormat.FormatString = exFormat
                                    dateeditL.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                                    dateeditL.Properties.EditFormat.FormatString = exFormat

                                    dateeditL.EditValue = Nothing
                                    dateeditL.Width = filterF.Width
                                    dateeditL.EnterMoveNextControl = True
                                    root.Controls.Add(dateeditL)
                                    dateeditL.Left = filterF.LabelWidth + dateedit.Width + 10
                                    dateeditL.Top = 0
                                    editorHeight = dateeditL.Height

                                    ' With LabelWidth 100 and Width 90, the dash is at 192, the
                                    ' second editor at 200, and the field panel grows to 200 + 90
                                    ' + 5 = 295 pixels.
                                    root.Width = dateeditL.Left + dateeditL.Width + 5
                                    FilterControls.Add(New FilterControlsClass(filterF, dateeditL, filterF.Compare2, 2))
                                End If

                            Case Enumerators.ElreVexFilterColumnType.Number

                                ' With no Format, the numeric pattern is built from the decimal
                                ' count, so 2 decimals give "n2"; Trim turns the number into its
                                ' text.
                                If exFormat = "" Then exFormat = "n" + Trim(filterF.NumberDecimals)

                                Dim numedit As New ElreVexCalcEdit()
                                numedit.Width = filterF.Width
                                With numedit.Properties
                                    .EditMask = exFormat
                                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                    .DisplayFormat.FormatString = exFormat
                                    .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                    .EditFormat.FormatString = exFormat
                                    ' Precision follows the same decimal count as the mask, so the
                                    ' calculator keeps input and display consistent.
                                    .Precision = filterF.NumberDecimals
                                End With
                                numedit.EnterMoveNextControl = True
                                root.Controls.Add(numedit)
                                numedit.Left = filterF.LabelWidth
                                numedit.Top = 0
                                editorHeight = numedit.Height
                                FilterControls.Add(New FilterControlsClass(filterF, numedit, filterF.Compare1))

                                If filterF.RangedValue Then

                                    Dim labelL As New DevExpress.XtraEditors.LabelControl()
                                    labelL.Text = "-"
                                    root.Controls.Add(labelL)
                                    labelL.Top = Math.Abs(labelL.Height - numedit.Height) / 2
                                    labelL.Left = filterF.LabelWidth + numedit.Width + 2

                                    Dim numeditL As New ElreVexCalcEdit()
                                    numeditL.Width = filterF.Width
                                    With numeditL.Properties
                                        .EditMask = exFormat
                                        .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                        .DisplayFormat.FormatString = exFormat
                                        .EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                                        .EditFormat.FormatString = exFormat
                                        .Precision = filterF.NumberDecimals
                                    End With
                                    numeditL.EnterMoveNextControl = True
                                    root.Controls.Add(numeditL)
                                    numeditL.Left = filterF.LabelWidth + numedit.Width + 10
                                    numeditL.Top = 0
                                    editorHeight = numeditL.Height

                                    root.Width = numeditL.Left + numeditL.Width + 5
                                    FilterControls.Add(New FilterControlsClass(filterF, numeditL, filterF.Compare2, 2))

                                End If

                            Case Enumerators.ElreVexFilterColumnType.Chooser

                                Dim chooser As New ElreVexChooserControl()
                                With chooser
                                    .Width = filterF.Width

                                    .ElreVexCustomDisplayField = filterF.ChooserCustomDisplayField
                                    .ElreVexCustomPrimaryKey = filterF.ChooserCustomPrimaryKey
                                    .ElreVexCustomTableName = filterF.ChooserCustomTableName
                                    .ElreVexCustomQuery = filterF.ChooserCustomQuery
                                    .ElreVexDataTable = filterF.ChooserDataTable
                                    .ElreVexFetchDataOnPopup = filterF.ChooserFetchDataOnPopup
                                    .ElreVexShowInactive = filterF.ChooserShowInactive
                                    .ElreVexShowGridHeader = filterF.ChooserShowGridHeader
                                    .ElreVexDropDownSize = filterF.ChooserDropDownSize

                                    ' The layer is only passed when one was set and the control is
                                    ' running; choosers built earlier receive a later layer
                                    ' through the ElreVexDatabaseLayer setter.
                                    If Not DesignMode AndAlso _ElreVexDatabaseLayer IsNot Nothing Then
                                        .ElreVexDatabaseLayer = _ElreVexDatabaseLayer
                                    End If

                                End With
                                root.Controls.Add(chooser)
                                chooser.Left = filterF.LabelWidth
                                chooser.Top = 0
                                editorHeight = chooser.Height
                                FilterControls.Add(New FilterControlsClass(filterF, chooser, filterF.Compare1))

                            Case Enumerators.ElreVexFilterColumnType.Custom

                                ' The custom control is used late-bound as Object, so at run time
                                ' it has to be a Control with Left, Top, Height and Width.
                                Dim customobject As Object = filterF.CustomControl

                                root.Controls.Add(customobject)
                                customobject.Left = filterF.LabelWidth
                                customobject.Top = 0
                                editorHeight = customobject.Height
                                customobject.Width = filterF.Width
                                FilterControls.Add(New FilterControlsClass(filterF, customobject, filterF.Compare1))
                        End Select

                        ' Vertical centering of the caption uses the height of the editor placed
                        ' last, which for a ranged field is the second editor.
                        fieldLabel.Top = Math.Abs(fieldLabel.Height - editorHeight) / 2
                        FlowLayout.Controls.Add(root)

                    End If
                Next filterF

            End If
        Next levels

        ' Shows or enables the level buttons for the levels that were actually built.
        LevelButtonsVisiblity()

    End Sub

    ''' <summary>
    ''' Returns the highest level number whose panel is marked visible, or 0 when none above 0 is
    ''' visible; the function name doubles as the running maximum.
    ''' </summary>
    Private Function GetLastLevelVisible() As Integer

        GetLastLevelVisible = 0
        For Each item As LevelItem In LevelCollection
            If item.Level > GetLastLevelVisible AndAlso item.Visible Then GetLastLevelVisible = item.Level
        Next item

        Return GetLastLevelVisible
    End Function

    ''' <summary>
    ''' Returns the highest level number that was built, or 0 when only level 0 exists or no level
    ''' was built.
    ''' </summary>
    Private Function GetMaxLevel() As Integer

        GetMaxLevel = 0
        For Each item As LevelItem In LevelCollection
            If item.Level > GetMaxLevel Then GetMaxLevel = item.Level
        Next item

        Return GetMaxLevel
    End Function


    ''' <summary>
    ''' The level buttons appear only when a level above 0 exists; for built levels 0, 1 and 2 with
    ''' level 1 the last visible, both are enabled, with + still able to reveal level 2 and - able
    ''' to hide level 1.
    ''' </summary>
    Private Sub LevelButtonsVisiblity()

        Dim maxLevel As Integer = GetMaxLevel()
        Dim lastLevel As Integer = GetLastLevelVisible()

        ButtonLevelUp.Visible = (maxLevel > 0)
        ButtonLevelDown.Visible = (maxLevel > 0)
        ButtonLevelDown.Enabled = (lastLevel < maxLevel)
        ButtonLevelUp.Enabled = (lastLevel > 0)
    End Sub


    ''' <summary>
    ''' Reveals the level numbered one above the highest visible level and brings its panel to the
    ''' front, so it docks below the levels already shown.
    ''' </summary>
    Private Sub LevelDownClick(sender As Object, e As EventArgs)

        Dim last_level As Integer = GetLastLevelVisible()
        For Each item As LevelItem In LevelCollection
            If item.Level = last_level + 1 Then
                item.Object.visible = True
                item.Visible = True
                item.Object.BringToFront()
            End If
        Next item

        LevelButtonsVisiblity()

    End Sub

    Private Sub LevelUpClick(sender As Object, e As EventArgs)

        Dim last_level As Integer = GetLastLevelVisible()
        ' Level 0 can never be hidden, so the click does nothing once only level 0 is visible.
        If (last_level = 0) Then Exit Sub

        For Each item As LevelItem In LevelCollection
            ' Hides the highest visible level and any level above it, keeping the visible levels a
            ' run starting at 0.
            If item.Level >= last_level Then
                item.Object.visible = False
                item.Visible = False
            End If
        Next item

        LevelButtonsVisiblity()

    End Sub

    ''' <summary>
    ''' Only raises OnFilter; reading the filter values is left to the event's handler.
    ''' </summary>
    Private Sub SearchButtonClick(sender As Object, e As EventArgs)
        'filtriraj
        RaiseEvent OnFilter(Me, New EventArgs())
    End Sub

    ''' <summary>
    ''' Resets every editor, both editors of a ranged field included, then raises OnClearFilter.
    ''' </summary>
    Private Sub ClearButtonClick(sender As Object, e As EventArgs)
        'ocisti polja
        Dim filterField As ElreVexFilterField = Nothing
        Dim filterFieldControl As Object = Nothing

        For Each fieldControl As FilterControlsClass In FilterControls
            filterField = fieldControl.FilterField
            filterFieldControl = fieldControl.FilterObject

            Select Case filterField.FilterType
                Case Enumerators.ElreVexFilterColumnType.Text
                    DirectCast(filterFieldControl, ElreVexTextEdit).EditValue = Nothing
                Case Enumerators.ElreVexFilterColumnType.Number
                    CType(filterFieldControl, ElreVexCalcEdit).EditValue = Nothing
                Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime
                    CType(filterFieldControl, ElreVexDateEdit).EditValue = Nothing
                Case Enumerators.ElreVexFilterColumnType.Boolean
                    Dim chkbox As ElreVexCheckEdit = CType(filterFieldControl, ElreVexCheckEdit)
                    ' A check box returns to its field's default rather than to unchecked, so an
                    ' indeterminate default again means that no condition is added.
                    If filterField.CheckState = CheckState.Indeterminate Then
                        chkbox.EditValue = Nothing
                    Else
                        chkbox.Checked = filterField.Checked
                    End If
                Case Enumerators.ElreVexFilterColumnType.Chooser
                    CType(filterFieldControl, ElreVexChooserControl).ID = Nothing
                Case Enumerators.ElreVexFilterColumnType.Custom
                    ' A custom control is reset only through its field's ClearCallback, invoked
                    ' with empty event arguments.
                    filterField.ClearCallback.Invoke(Me, New ElreVexEventArgs())
            End Select

        Next fieldControl

        RaiseEvent OnClearFilter(Me, New EventArgs())

    End Sub

    ''' <summary>
    ''' Writes the values into the SQL text instead of using parameters. Every field is compared
    ''' with =, Compare is ignored, custom fields are skipped, and text values have single quotes
    ''' doubled. The filter text is the function's return value, and wherePart (ByRef, so the
    ''' caller gets it) receives the same text with WherePartPrefix in front.
    ''' </summary>
    Public Function GetFilterSQLQuery(ByRef wherePart As String, Optional ByVal WherePartPrefix As String = "") As String

        GetFilterSQLQuery = ""
        Dim filterField As ElreVexFilterField
        Dim filterFieldControl As Object = Nothing


        ' Each active editor adds a clause starting with " AND "; the leading connector is
        ' stripped after the loop.
        For Each fieldControl As FilterControlsClass In FilterControls

            filterField = fieldControl.FilterField
            filterFieldControl = fieldControl.FilterObject

            Select Case filterField.FilterType
                Case Enumerators.ElreVexFilterColumnType.Text
                    If Trim(DirectCast(filterFieldControl, ElreVexTextEdit).Text) <> "" Then
                        GetFilterSQLQuery = GetFilterSQLQuery + " AND " + filterField.FieldName + " = '" + DirectCast(filterFieldControl, ElreVexTextEdit).Text.Replace("'", "''") + "'"
                    End If
                Case Enumerators.ElreVexFilterColumnType.Number
                    ' A number equal to 0 is treated as empty and adds no clause.
                    If DirectCast(filterFieldControl, ElreVexCalcEdit).Value <> 0 Then
                        GetFilterSQLQuery = GetFilterSQLQuery + " AND " + filterField.FieldName + " = '" + CStr(DirectCast(filterFieldControl, ElreVexCalcEdit).Value) + "'"
                    End If
                Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime
                    If DirectCast(filterFieldControl, ElreVexDateEdit).EditValue IsNot Nothing Then
                        ' CStr formats the date with the current culture, so the text in the
                        ' clause follows the machine's regional settings.
                        GetFilterSQLQuery = GetFilterSQLQuery + " AND " + filterField.FieldName + " = '" + CStr(DirectCast(filterFieldControl, ElreVexDateEdit).DateTime) + "'"
                    End If
                Case Enumerators.ElreVexFilterColumnType.Boolean
                    If DirectCast(filterFieldControl, ElreVexCheckEdit).EditValue IsNot Nothing Then
                        GetFilterSQLQuery = GetFilterSQLQuery + " AND " + filterField.FieldName + " = '" + CStr(DirectCast(filterFieldControl, ElreVexCheckEdit).Checked) + "'"
                    End If
                Case Enumerators.ElreVexFilterColumnType.Chooser
                    If DirectCast(filterFieldControl, ElreVexChooserControl).ID IsNot Nothing Then
                        ' A chooser contributes only when its ID is set, using the ID's text.
                        GetFilterSQLQuery &= " AND " + filterField.FieldName + " = '" & DirectCast(filterFieldControl, ElreVexChooserControl).ID & "'"
                    End If

            End Select
        Next fieldControl

        If GetFilterSQLQuery <> "" Then
            ' Mid from position 5 drops the leading " AND" and Trim removes the space after it.
            GetFilterSQLQuery = Trim(Mid(GetFilterSQLQuery, 5))
        End If

        If GetFilterSQLQuery <> "" Then
            wherePart = " " + WherePartPrefix + " " + GetFilterSQLQuery
        Else
            wherePart = GetFilterSQLQuery
        End If
    End Function

    ''' <summary>
    ''' Builds the parameterized WHERE text and the matching parameter array in one pass over
    ''' FilterControls. Each active editor adds a clause whose operator comes from
    ''' GetFilterComparePrefix and GetFilterCompareSufix, chosen by the field's ColumnType and the
    ''' entry's own Compare. Parameters stays Nothing when no field has a value, and the array order
    ''' matches the order of the clauses.
    ''' </summary>
    Private Sub GetFilterResult(ByRef WherePart As String, ByRef Parameters() As DatabaseLayerParameter, Optional ByVal WherePartPrefix As String = "")
        Dim filterQuery As String = ""
        Dim filterField As ElreVexFilterField = Nothing
        Dim filterFieldControl As Object = Nothing
        Dim newParameters() As DatabaseLayerParameter = Nothing

        ' Starts at -1 so the first ReDim Preserve creates a one-element array at index 0.
        Dim parCounter As Integer = -1
        Dim varName As String = ""
        For Each fieldControl As FilterControlsClass In FilterControls

            filterField = fieldControl.FilterField
            filterFieldControl = fieldControl.FilterObject
            ' The parameter name is derived from the entry's position in FilterControls, so the
            ' third editor gets "@filter_field2"; names are unique within one rebuild but can
            ' change after another rebuild.
            varName = "@filter_field" & Trim(fieldControl.Index)

            Select Case filterField.FilterType

                Case Enumerators.ElreVexFilterColumnType.Text
                    If Trim(DirectCast(filterFieldControl, ElreVexTextEdit).Text) <> "" Then
                        ' For a text field whose ColumnType is String and whose Compare is LikeX,
                        ' the clause becomes "Name LIKE @filter_field0 + '%'".
                        filterQuery = filterQuery + " AND " + filterField.FieldName + GetFilterComparePrefix(filterField.ColumnType, fieldControl.Compare) + varName + GetFilterCompareSufix(filterField.ColumnType, fieldControl.Compare)
                        parCounter += 1
                        ReDim Preserve newParameters(parCounter)
                        newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.String)
                        newParameters(parCounter).Value = DirectCast(filterFieldControl, ElreVexTextEdit).Text
                    End If

                Case Enumerators.ElreVexFilterColumnType.Number
                    ' As in GetFilterSQLQuery, 0 counts as empty, so a filter for the value 0
                    ' cannot be expressed here.
                    If DirectCast(filterFieldControl, ElreVexCalcEdit).Value <> 0 Then
                        filterQuery = filterQuery + " AND " + filterField.FieldName + GetFilterComparePrefix(filterField.ColumnType, fieldControl.Compare) + varName + GetFilterCompareSufix(filterField.ColumnType, fieldControl.Compare)

                        parCounter += 1
                        ReDim Preserve newParameters(parCounter)
                        newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Number)
                        newParameters(parCounter).Value = DirectCast(filterFieldControl, ElreVexCalcEdit).Value
                    End If

                Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime
                    ' The parameter receives the editor's DateTime value with its time part, typed
                    ' as DateTime.
                    If DirectCast(filterFieldControl, ElreVexDateEdit).EditValue IsNot Nothing Then
                        filterQuery = filterQuery + " AND " + filterField.FieldName + GetFilterComparePrefix(filterField.ColumnType, fieldControl.Compare) + varName + GetFilterCompareSufix(filterField.ColumnType, fieldControl.Compare)
                        parCounter += 1
                        ReDim Preserve newParameters(parCounter)
                        newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.DateTime)
                        newParameters(parCounter).Value = DirectCast(filterFieldControl, ElreVexDateEdit).DateTime
                    End If

                Case Enumerators.ElreVexFilterColumnType.Boolean
                    Dim checkBox As ElreVexCheckEdit = DirectCast(filterFieldControl, ElreVexCheckEdit)
                    ' An indeterminate check box has EditValue Nothing and is skipped; otherwise
                    ' the Checked state is sent as a Boolean parameter.
                    If checkBox.EditValue IsNot Nothing Then
                        filterQuery = filterQuery + " AND " + filterField.FieldName + GetFilterComparePrefix(filterField.ColumnType, fieldControl.Compare) + varName + GetFilterCompareSufix(filterField.ColumnType, fieldControl.Compare)
                        parCounter += 1
                        ReDim Preserve newParameters(parCounter)
                        newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Boolean)
                        newParameters(parCounter).Value = checkBox.Checked
                    End If

                Case Enumerators.ElreVexFilterColumnType.Chooser
                    If DirectCast(filterFieldControl, ElreVexChooserControl).ID IsNot Nothing Then
                        filterQuery += " AND " + filterField.FieldName + GetFilterComparePrefix(filterField.ColumnType, fieldControl.Compare) + varName + GetFilterCompareSufix(filterField.ColumnType, fieldControl.Compare)
                        parCounter += 1
                        ReDim Preserve newParameters(parCounter)
                        ' The chooser's ID is always sent as a Number parameter, whatever the
                        ' field's ColumnType.
                        newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Number)
                        newParameters(parCounter).Value = DirectCast(filterFieldControl, ElreVexChooserControl).ID
                    End If

                ' The field's FilterCallback receives the field name and returns in Param1 the
                ' condition text without a leading AND, in Param2 the parameter name used in it,
                ' and in Param3 the value. The value's run-time type picks the parameter type:
                ' Byte gives Binary, Boolean, Date and Guid their own types, the six numeric types
                ' Number, and String String. Any other type, or Nothing, drops the clause
                ' entirely.
                Case Enumerators.ElreVexFilterColumnType.Custom

                    Dim wherePartRes As String = " AND "
                    Dim parameterValueRes As Object = Nothing

                    Dim customArgs As New ElreVexEventArgs(filterField.FieldName)
                    filterField.FilterCallback.Invoke(Me, customArgs)

                    wherePartRes &= customArgs.Param1
                    varName = customArgs.Param2
                    parameterValueRes = customArgs.Param3
                    If parameterValueRes IsNot Nothing Then

                        Dim pValueType As Type = parameterValueRes.GetType()
                        If (pValueType.Equals(GetType(Byte))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Binary)
                            newParameters(parCounter).Value = parameterValueRes

                        ElseIf (pValueType.Equals(GetType(Boolean))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Boolean)
                            newParameters(parCounter).Value = parameterValueRes

                        ElseIf (pValueType.Equals(GetType(Date))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.DateTime)
                            newParameters(parCounter).Value = parameterValueRes

                        ElseIf (pValueType.Equals(GetType(Guid))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Guid)
                            newParameters(parCounter).Value = parameterValueRes

                        ElseIf (pValueType.Equals(GetType(Long)) Or pValueType.Equals(GetType(Integer)) Or pValueType.Equals(GetType(Short)) Or pValueType.Equals(GetType(Double)) Or pValueType.Equals(GetType(Decimal)) Or pValueType.Equals(GetType(Single))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.Number)
                            newParameters(parCounter).Value = parameterValueRes

                        ElseIf (pValueType.Equals(GetType(String))) Then

                            parCounter += 1
                            ReDim Preserve newParameters(parCounter)
                            newParameters(parCounter) = New DatabaseLayerParameter(varName, Types.DatabaseLayerDBType.String)
                            newParameters(parCounter).Value = parameterValueRes

                        Else
                            wherePartRes = ""
                        End If

                    Else
                        wherePartRes = ""
                    End If

                    filterQuery += wherePartRes

            End Select
        Next fieldControl


        If filterQuery <> "" Then
            ' For " AND A=@filter_field0 AND B=@filter_field1", Mid from position 5 and Trim give
            ' "A=@filter_field0 AND B=@filter_field1".
            filterQuery = Trim(Mid(filterQuery, 5))
        End If

        ' With the prefix "WHERE" the result is " WHERE A=@filter_field0"; the added spaces let it
        ' be appended straight after a table name, and an empty filter yields an empty string
        ' rather than a lone prefix.
        If filterQuery <> "" Then
            WherePart = " " + WherePartPrefix + " " + filterQuery
        Else
            WherePart = filterQuery
        End If

        Parameters = newParameters

    End Sub


    ''' <summary>
    ''' Passes its own return variable ByRef to receive the WHERE text and throws the parameters
    ''' away.
    ''' </summary>
    Public Function GetFilterWherePart(Optional ByVal WherePartPrefix As String = "") As String
        GetFilterWherePart = ""
        Dim newParameters() As DatabaseLayerParameter = Nothing
        GetFilterResult(GetFilterWherePart, newParameters, WherePartPrefix)
    End Function

    ''' <summary>
    ''' Runs the full evaluation again and discards the WHERE text, so it should be called while the
    ''' editors hold the same values as for GetFilterWherePart, or the parameter names may not
    ''' match.
    ''' </summary>
    Public Function GetFilterParameters() As DatabaseLayerParameter()
        GetFilterParameters = Nothing
        Dim newParameters() As DatabaseLayerParameter = Nothing

        Dim whereFake As String = Nothing
        GetFilterResult(whereFake, newParameters)

        Return newParameters
    End Function

    ''' <summary>
    ''' Returns the operator text placed between the column name and the parameter name. For
    ''' text-like column types the XLike variants open with a leading wildcard, and
    ''' GetFilterCompareSufix closes the trailing one. For Boolean and Number every Like variant
    ''' becomes a plain LIKE with no wildcards, and an unlisted column type or comparison falls back
    ''' to "=".
    ''' </summary>
    Public Function GetFilterComparePrefix(ByVal ColumnType As Types.DatabaseLayerDBType, ByVal Compare As Enumerators.ElreVexFilterCompareType) As String

        Select Case ColumnType

            Case Types.DatabaseLayerDBType.String, Types.DatabaseLayerDBType.Char, Types.DatabaseLayerDBType.Guid, Types.DatabaseLayerDBType.DateTime, Types.DatabaseLayerDBType.Binary

                Select Case Compare
                    Case Enumerators.ElreVexFilterCompareType.Equal : Return "="
                    Case Enumerators.ElreVexFilterCompareType.Greater : Return ">"
                    Case Enumerators.ElreVexFilterCompareType.GreaterOrEqual : Return ">="
                    Case Enumerators.ElreVexFilterCompareType.Less : Return "<"
                    Case Enumerators.ElreVexFilterCompareType.LessOrEqual : Return "<="
                    Case Enumerators.ElreVexFilterCompareType.Like : Return " LIKE "
                    Case Enumerators.ElreVexFilterCompareType.LikeX : Return " LIKE "
                    ' XLike yields " LIKE '%' + " with an empty suffix, so a value "abc" matches
                    ' text ending in "abc"; XLikeX adds the suffix too and matches "abc" anywhere.
                    Case Enumerators.ElreVexFilterCompareType.XLike : Return " LIKE '%' + "
                    Case Enumerators.ElreVexFilterCompareType.XLikeX : Return " LIKE '%' + "
                End Select

            Case Types.DatabaseLayerDBType.Boolean, Types.DatabaseLayerDBType.Number

                Select Case Compare
                    Case Enumerators.ElreVexFilterCompareType.Equal : Return "="
                    Case Enumerators.ElreVexFilterCompareType.Greater : Return ">"
                    Case Enumerators.ElreVexFilterCompareType.GreaterOrEqual : Return ">="
                    Case Enumerators.ElreVexFilterCompareType.Less : Return "<"
                    Case Enumerators.ElreVexFilterCompareType.LessOrEqual : Return "<="
                    Case Enumerators.ElreVexFilterCompareType.Like, Enumerators.ElreVexFilterCompareType.LikeX, Enumerators.ElreVexFilterCompareType.XLike, Enumerators.ElreVexFilterCompareType.XLikeX
                        Return " LIKE "
                End Select

        End Select

        Return "="
    End Function

    ''' <summary>
    ''' Returns the closing wildcard only for LikeX and XLikeX on text-like column types; every
    ''' other combination needs nothing after the parameter name.
    ''' </summary>
    Public Function GetFilterCompareSufix(ByVal ColumnType As Types.DatabaseLayerDBType, ByVal Compare As Enumerators.ElreVexFilterCompareType) As String

        Select Case ColumnType
            Case Types.DatabaseLayerDBType.String, Types.DatabaseLayerDBType.Char, Types.DatabaseLayerDBType.Guid, Types.DatabaseLayerDBType.DateTime, Types.DatabaseLayerDBType.Binary

                Select Case Compare
                    Case Enumerators.ElreVexFilterCompareType.LikeX : Return " + '%'"
                    Case Enumerators.ElreVexFilterCompareType.XLikeX : Return " + '%'"
                    Case Else : Return String.Empty
                End Select

            Case Else : Return String.Empty
        End Select

    End Function


    ' Events
    Public Delegate Sub OnFilterEventHandler(sender As Object, e As EventArgs)
    Public Delegate Sub OnClearFilterEventHandler(sender As Object, e As EventArgs)


    ' ClassModules
    Private Class LevelItem
        ''' <summary>
        ''' The level number the panel was built for, the flow panel itself held as Object, and
        ''' whether that panel is currently shown.
        ''' </summary>
        Public Level As Enumerators.ElreVexFilterLevelType
        Public [Object] As Object
        Public Visible As Boolean = True

        Public Sub New()
        End Sub

        Public Sub New(Level As Enumerators.ElreVexFilterLevelType, [Object] As Control)
            Me.Level = Level
            Me.Object = [Object]
        End Sub

        Public Sub New(Level As Enumerators.ElreVexFilterLevelType, [Object] As Control, Visible As Boolean)
            Me.New(Level, [Object])
            Me.Visible = Visible
        End Sub

    End Class


    ''' <summary>
    ''' Typed list of FilterControlsClass entries whose Add stamps each entry with its list
    ''' position.
    ''' </summary>
    Private Class FilterControlsCollection
        Inherits CollectionBase

        Default Public ReadOnly Property Item(Index As Integer) As FilterControlsClass
            Get
                Return CType(Me.List(Index), FilterControlsClass)
            End Get
        End Property

        Public Function Contains(FilterCtrl As FilterControlsClass) As Boolean
            Return Me.List.Contains(FilterCtrl)
        End Function

        Public Function Add(FilterCtrl As FilterControlsClass) As Integer
            Dim retValue As Integer = Me.List.Add(FilterCtrl)
            ' The position becomes the entry's Index, which GetFilterResult uses to name its
            ' parameter; Remove does not renumber the remaining entries.
            FilterCtrl.Index = retValue
            Return retValue
        End Function

        Public Sub Remove(FilterCtrl As FilterControlsClass)
            Me.List.Remove(FilterCtrl)
        End Sub

    End Class

    ''' <summary>
    ''' Links one generated editor to its field, the comparison it uses, its position in
    ''' FilterControls, and whether it is the first or second editor of a ranged field.
    ''' </summary>
    Private Class FilterControlsClass
        Private _FilterField As ElreVexFilterField
        Private _FilterObject As Object
        Private _Compare As Enumerators.ElreVexFilterCompareType
        Private _Index As Integer
        ''' <summary>
        ''' Defaults to 1; only the second editor of a ranged field is created with 2.
        ''' </summary>
        Private _RangeIndex As Integer = 1

        Public Property FilterField() As ElreVexFilterField
            Get
                Return _FilterField
            End Get
            Set(ByVal value As ElreVexFilterField)
                _FilterField = value
            End Set
        End Property

        Public Property FilterObject() As Object
            Get
                Return _FilterObject
            End Get
            Set(ByVal value As Object)
                _FilterObject = value
            End Set
        End Property

        Public Property Compare() As Enumerators.ElreVexFilterCompareType
            Get
                Return _Compare
            End Get
            Set(ByVal value As Enumerators.ElreVexFilterCompareType)
                _Compare = value
            End Set
        End Property

        Public Property Index() As Integer
            Get
                Return _Index
            End Get
            Set(ByVal value As Integer)
                _Index = value
            End Set
        End Property

        Public Property RangeIndex() As Integer
            Get
                Return _RangeIndex
            End Get
            Set(ByVal value As Integer)
                _RangeIndex = value
            End Set
        End Property

        Public Sub New()
        End Sub

        Public Sub New(FilterField As ElreVexFilterField,
                       FilterObject As Object,
                       Compare As Enumerators.ElreVexFilterCompareType)

            Me.FilterField = FilterField
            Me.FilterObject = FilterObject
            Me.Compare = Compare

        End Sub

        Public Sub New(FilterField As ElreVexFilterField,
                       FilterObject As Object,
                       Compare As Enumerators.ElreVexFilterCompareType,
                       rangeIndexValue As Integer)
            Me.New(FilterField, FilterObject, Compare)
            RangeIndex = rangeIndexValue
        End Sub

    End Class

    ''' <summary>
    ''' Sets the value of every editor whose field name matches without regard to case and whose
    ''' RangeIndex matches; RangeIndex is clamped to 1 or 2, so 0 means 1 and 5 means 2. Custom
    ''' fields are not touched, and a name that is not found is ignored.
    ''' </summary>
    Public Sub SetFieldValue(ByVal FieldName As String, ByVal Value As Object, Optional ByVal RangeIndex As Integer = 1)
        Dim filterField As ElreVexFilterField = Nothing
        Dim filterFieldControl As Object = Nothing
        Dim rangeIndexRef As Integer = RangeIndex

        If rangeIndexRef <= 0 Then rangeIndexRef = 1
        If rangeIndexRef > 2 Then rangeIndexRef = 2

        For Each fieldControl As FilterControlsClass In FilterControls

            filterField = fieldControl.FilterField

            'Check FieldName and RangeIndex
            If filterField.FieldName.ToUpper = FieldName.ToUpper AndAlso fieldControl.RangeIndex = rangeIndexRef Then

                filterFieldControl = fieldControl.FilterObject

                ' The value is assigned to EditValue, or to ID for a chooser, without conversion,
                ' so it has to be something the target editor accepts.
                Select Case filterField.FilterType
                    Case Enumerators.ElreVexFilterColumnType.Text
                        DirectCast(filterFieldControl, ElreVexTextEdit).EditValue = Value
                    Case Enumerators.ElreVexFilterColumnType.Number
                        CType(filterFieldControl, ElreVexCalcEdit).EditValue = Value
                    Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime
                        CType(filterFieldControl, ElreVexDateEdit).EditValue = Value
                    Case Enumerators.ElreVexFilterColumnType.Boolean
                        CType(filterFieldControl, ElreVexCheckEdit).EditValue = Value
                    Case Enumerators.ElreVexFilterColumnType.Chooser
                        CType(filterFieldControl, ElreVexChooserControl).ID = Value
                End Select
            End If

        Next fieldControl
    End Sub

    ''' <summary>
    ''' Returns the value of the first editor matching the name, compared without regard to case,
    ''' and the clamped RangeIndex. A chooser returns its ID, while a custom field or an unknown
    ''' name gives Nothing.
    ''' </summary>
    Public Function GetFieldValue(ByVal FieldName As String, Optional ByVal RangeIndex As Integer = 1) As Object

        Dim filterField As ElreVexFilterField = Nothing
        Dim filterFieldControl As Object = Nothing
        Dim rangeIndexRef As Integer = RangeIndex

        If rangeIndexRef <= 0 Then rangeIndexRef = 1
        If rangeIndexRef > 2 Then rangeIndexRef = 2

        For Each fieldControl As FilterControlsClass In FilterControls

            filterField = fieldControl.FilterField

            'Check FieldName and RangeIndex
            If filterField.FieldName.ToUpper = FieldName.ToUpper AndAlso fieldControl.RangeIndex = rangeIndexRef Then

                filterFieldControl = fieldControl.FilterObject
                Select Case filterField.FilterType
                    Case Enumerators.ElreVexFilterColumnType.Text
                        Return DirectCast(filterFieldControl, ElreVexTextEdit).EditValue
                    Case Enumerators.ElreVexFilterColumnType.Number
                        Return CType(filterFieldControl, ElreVexCalcEdit).EditValue
                    Case Enumerators.ElreVexFilterColumnType.Date, Enumerators.ElreVexFilterColumnType.DateTime
                        Return CType(filterFieldControl, ElreVexDateEdit).EditValue
                    Case Enumerators.ElreVexFilterColumnType.Boolean
                        Return CType(filterFieldControl, ElreVexCheckEdit).EditValue
                    Case Enumerators.ElreVexFilterColumnType.Chooser
                        Return CType(filterFieldControl, ElreVexChooserControl).ID
                End Select
            End If

        Next fieldControl

        Return Nothing

    End Function

    ''' <summary>
    ''' Returns the editor itself for the first match, custom controls included, so callers can
    ''' configure it directly; Nothing when no field matches.
    ''' </summary>
    Public Function GetFieldObject(ByVal FieldName As String, Optional ByVal RangeIndex As Integer = 1) As Object
        Dim rangeIndexRef As Integer = RangeIndex

        If rangeIndexRef <= 0 Then rangeIndexRef = 1
        If rangeIndexRef > 2 Then rangeIndexRef = 2

        For Each fieldControl As FilterControlsClass In FilterControls
            'Check FieldName and RangeIndex
            If fieldControl.FilterField.FieldName.ToUpper = FieldName.ToUpper AndAlso fieldControl.RangeIndex = rangeIndexRef Then
                Return fieldControl.FilterObject
            End If
        Next fieldControl
        Return Nothing

    End Function


    ''' <summary>
    ''' Returns the lowest bottom edge of any generated editor, measured in the scroll panel's
    ''' coordinates, so the search bar is not included; 0 when no editors exist. Editors on hidden
    ''' levels are measured as well.
    ''' </summary>
    Public Function GetTotalHeight() As Integer
        Dim filterfcObject As Object = Nothing
        Dim maxtHeight As Integer = 0

        For Each fcontrol As FilterControlsClass In FilterControls
            filterfcObject = fcontrol.FilterObject

            ' The editor's bottom edge in the scroll panel: it sits in its field's panel inside its level's panel.
            Dim editorBottom As Integer = filterfcObject.Bottom + filterfcObject.Parent.Top + filterfcObject.Parent.Parent.Top
            If maxtHeight < editorBottom Then
                maxtHeight = editorBottom
            End If
        Next
        Return maxtHeight
    End Function

    ''' <summary>
    ''' At design time only, a control without filter fields paints a white box with a gray border
    ''' and a caption, shifted below the search bar when that is visible, so the empty control can
    ''' be seen on the form.
    ''' </summary>
    Private Sub ElreVexFilterControl_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        If (Me.DesignMode) Then

            If Not (ElreVexFilterFields IsNot Nothing AndAlso ElreVexFilterFields.Count > 0) Then
                Dim rect As New Rectangle(e.ClipRectangle.X, e.ClipRectangle.Y, e.ClipRectangle.Width - 1, e.ClipRectangle.Height - 1)
                Dim startY As Integer = 0
                e.Graphics.FillRectangle(Brushes.White, rect)
                e.Graphics.DrawRectangle(Pens.Gray, rect)

                If (SearchPanel IsNot Nothing AndAlso SearchPanel.Visible) Then
                    startY += SearchPanel.Height + 5
                End If

                e.Graphics.DrawString("Filter Control", Me.Font, Brushes.Gray, 0, startY)
            End If
        End If
    End Sub

End Class
