' Builds a survey form inside a panel from a definition table, lays its controls out, shows or
' hides conditional groups, and reads the answers back. Each definition row carries an id, a
' parent_object_id, a position, an object_type and formatting columns. SetDataTableData creates
' one clsObject for each root row, and SetDataTableData2 recurses through the child rows, so
' ObjectCollection and every ChildObjects collection mirror the row tree in position order.
' RedrawSurvey and RedrawSurvey2 walk that tree to place controls and size MainPanel, and a change
' to a group's parent input runs RedrawSurvey again. GenerateSurveyXML and SaveSurvey walk the
' same tree to turn each input into an XML element or a document_person_survey row.
Imports System.ComponentModel
Imports System.IO
Imports System.Text
Imports System.Xml
Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions
Imports ObdaBex.Workspace
Imports DevExpress.XtraEditors

Partial Public Class SurveyControl

    Private iHeight As Double = 0 'visina
    Private sFontName As String = ""
    Private dFontSize As Double = 0
    Private iTextLength As Integer
    Private iSurveyId As Integer

    ''' <summary>
    ''' FillOdabir and FillRadio overwrite this field with the option list of the latest choice
    ''' field. SetDataTableData, GenerateSurveyXML, PrepareDocumentPersonSurvey and SaveSurvey
    ''' declare a local dt that hides this field inside those methods.
    ''' </summary>
    Private dt As New DataTable
    ''' <summary>
    ''' Snapshot of the last definition table given to SetDataTableData. The XML export looks up
    ''' each field's name here by ObjectID, and IsSurveyInputEmpty checks its rows, so it has to
    ''' describe the same rows that ObjectCollection was built from.
    ''' </summary>
    Private dtForXml As New DataTable

    ''' <summary>
    ''' Root clsObject entries in ascending position, with nested entries held in each entry's
    ''' ChildObjects. SetDataTableData rebuilds it from scratch, and layout, XML export and save all
    ''' walk it in this order.
    ''' </summary>
    Private ObjectCollection As New Collection
    ''' <summary>
    ''' Host for every root control and for groups whose parent is a root row. CreateMainPanel
    ''' creates it, and RedrawSurvey sets its Height to the laid-out content height. Building,
    ''' layout and CheckIfEditable all dereference it, so it must exist before any of them runs.
    ''' </summary>
    Private MainPanel As DevExpress.XtraEditors.PanelControl = Nothing

    ''' <summary>
    ''' At run time, assigning a value builds that person's survey at once through
    ''' PrepareDocumentPersonSurvey. Assigning Nothing, or any assignment in the designer, only
    ''' stores the value and leaves the current controls in place.
    ''' </summary>
    <Browsable(False)> Public Property DocumentPersonId() As Long?
        Get
            Return mDocumentPersonId
        End Get
        Set(Value As Long?)
            mDocumentPersonId = Value
            If Not DesignMode AndAlso mDocumentPersonId.HasValue Then
                PrepareDocumentPersonSurvey()
            End If
        End Set
    End Property
    Private mDocumentPersonId As Long?
    Private IsEditable As Boolean


    ''' <summary>
    ''' Hidden from the property grid and recomputed on every read, so it reflects whatever controls
    ''' MainPanel holds at that moment.
    ''' </summary>
    <Browsable(False)>
    Public ReadOnly Property ElreVexIsEditable() As Boolean
        Get
            Return CheckIfEditable()
        End Get
    End Property


    ''' <summary>
    ''' Returns True as soon as MainPanel has one direct child that is not a RichEditControl. Root
    ''' Label rows become RichEditControls, while every root input row adds a label control, check
    ''' edit or editor, so an empty panel or a survey of root labels alone gives False. Controls
    ''' nested inside other controls are not inspected.
    ''' </summary>
    Public Function CheckIfEditable() As Boolean
        If MainPanel.Controls.Count > 0 Then
            For Each c As Control In MainPanel.Controls
                If TypeOf c IsNot DevExpress.XtraRichEdit.RichEditControl Then
                    Return True
                End If
            Next
            Return False
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Runs the query through Common.GetDataTable and hands the result to SetDataTableData, which
    ''' rebuilds the whole form. The query therefore has to return every definition column
    ''' SetDataTableData and SetDataTableData2 read, such as id, parent_object_id, position,
    ''' object_type and the font and default columns.
    ''' </summary>
    Public Function GetDatatableFromQuery(query As String) As Boolean
        Dim dt As New DataTable
        dt = Common.GetDataTable(query)
        Call SetDataTableData(dt)
    End Function

    ''' <summary>
    ''' Project-wide default font name, filled by GetSurveyFont. The row builders fall back to it
    ''' whenever a row's font_name is DBNull.
    ''' </summary>
    <Browsable(False)> Public Property SurveyFont() As String = ""


    ''' <summary>
    ''' Project-wide default font size, filled by GetSurveyFont. It is used where a row's font_size
    ''' is DBNull; a value of 0 or less later becomes 10 in the Format methods.
    ''' </summary>
    <Browsable(False)> Public SurveyFontSize As Decimal = 0

    ''' <summary>
    ''' Reads survey_font and survey_font_size from the project that owns the document of the
    ''' current document person, joining document_person to document to project. It does nothing
    ''' without a DocumentPersonId, and it keeps the previous values when no row comes back.
    ''' </summary>
    Private Sub GetSurveyFont()
        If Me.DocumentPersonId.HasValue Then
            Dim sqlString As String = "SELECT p.survey_font, p.survey_font_size " &
            " FROM project p" &
            " INNER JOIN document d ON p.id=d.project_id" &
            " INNER JOIN document_person dp ON d.id=dp.document_id " &
            " WHERE dp.id = @document_person_id"
            Dim oDLP As DatabaseLayerParameter() = Nothing
            ' The id goes in as the named parameter that matches @document_person_id in the query
            ' text, not by concatenation.
            AddDabaseLayerParameter(oDLP, "document_person_id", Types.DatabaseLayerDBType.Number, Me.DocumentPersonId)

            Dim odt As DataRow = Common.GetDataRow(sqlString, oDLP)

            If Not odt Is Nothing Then
                Me.SurveyFont = DBNullStr(odt.Item("survey_font"))
                Me.SurveyFontSize = DBNullDec(odt.Item("survey_font_size"))
            End If

        End If
    End Sub

    ''' <summary>
    ''' Rebuilds the whole form from a definition table and returns False at once when it is
    ''' Nothing. Root rows, those with a NULL parent_object_id, are taken in ascending position.
    ''' Each becomes controls on MainPanel plus one clsObject in ObjectCollection, and
    ''' SetDataTableData2 then builds that row's descendants. A root row of type Group or of an
    ''' unknown type reaches Case Else, so neither it nor its children appear. Layout happens once
    ''' at the end through RedrawSurvey.
    ''' </summary>
    Public Function SetDataTableData(ByVal dt As DataTable) As Boolean

        If dt Is Nothing Then
            Return False
        Else
            ' Disposing a control removes it from its parent's Controls, so the loop runs from the
            ' last index down. Counting upward would skip every other control as the indices
            ' shift.
            For i As Integer = MainPanel.Controls.Count - 1 To 0 Step -1
                MainPanel.Controls(i).Dispose()
            Next
            MainPanel.Controls.Clear()
            ' A fresh collection drops the old clsObject tree, whose controls were just disposed,
            ' so layout, export and save only see the new rows.
            ObjectCollection = New Collection
            iHeight = 0

            Dim iCurId As Integer = 0
            Dim clsCurObject As clsObject = Nothing
            Dim sCurObjectType As String = ""
            Dim objCurNumericMin As Object = 0, objCurNumericMax As Object = 0
            Dim iCurFieldLen As Integer = 0
            Dim sCurName As String = ""
            Dim sCurFont As String = ""
            Dim deCurFontSize As Decimal = 0
            Dim bAddEmptyRow As Boolean = 0
            Dim bRadioGroup As Boolean = 0

            ' Copy keeps a snapshot of the definition rows for the XML export. Later edits to the
            ' caller's table do not reach it.
            dtForXml = dt.Copy
            'GET FONT
            If Me.DocumentPersonId.HasValue AndAlso Not Me.DesignMode Then
                GetSurveyFont()
            End If

            ' A filter with a sort string returns the matching rows ordered by position. That
            ' order fixes the sequence in ObjectCollection and so the top-to-bottom order on
            ' screen.
            For Each oCurRow As DataRow In dt.Select("parent_object_id IS NULL", "position ASC")

                If oCurRow.RowState = DataRowState.Deleted Then Continue For

                sCurName = DBNullStr(oCurRow("name"))
                iCurId = oCurRow("id")
                sCurObjectType = oCurRow("object_type")

                ' Fallback start value for Numeric rows: numeric_min when present, otherwise 0.
                objCurNumericMin = IIf(Not IsDBNull(oCurRow("numeric_min")), oCurRow("numeric_min"), 0)

                ' field_length becomes the input width in pixels, and NULL, 0 or a negative value
                ' gives 200. A row with field_length 350 gets a 350-pixel editor, and one with 0
                ' gets a 200-pixel editor.
                iCurFieldLen = IIf(DBNullLong(oCurRow("field_length")) > 0, oCurRow("field_length"), 200)

                ' A per-row font overrides the project default. When both are empty, FormatLabel,
                ' FormatTextBox, FormatComboBox, FormatRadioGroup and FormatCheckBox set no font,
                ' while CheckFont gives Date and Numeric editors Arial 10.
                sCurFont = IIf(Not IsDBNull(oCurRow("font_name")), oCurRow("font_name"), SurveyFont)
                deCurFontSize = IIf(Not IsDBNull(oCurRow("font_size")), oCurRow("font_size"), SurveyFontSize)

                ' add_empty_row puts a blank first option into Odabir lists. radio_group chooses a
                ' radio group instead of a combo box for Odabir rows.
                bAddEmptyRow = DBNullBool(oCurRow("add_empty_row"))

                bRadioGroup = DBNullBool(oCurRow("radio_group"))

                Select Case sCurObjectType
                    Case "Label"
                        ' A Label row renders its text column as RTF in a read-only
                        ' RichEditControl. FormatRichText copies MainPanel's back colour, so
                        ' MainPanel must already exist. The fixed width of 200 given to the
                        ' clsObject is not used when labels are laid out.
                        Dim obj As New DevExpress.XtraRichEdit.RichEditControl
                        FormatRichText(obj)
                        MainPanel.Controls.Add(obj)
                        obj.RtfText = oCurRow("text")

                        clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, obj, , 200)
                        ObjectCollection.Add(clsCurObject)

                        ' Children of any row type are built inside this row's first control, so
                        ' the recursion needs the clsObject just created.
                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)

                    Case "TextBox"
                        ' A TextBox row shows unformated_text in a label beside the editor.
                        ' text_length caps the input and defaults to 200 characters when NULL,
                        ' default_value prefills the editor, and Tag holds the row id.
                        Dim lbl As New ElreVexLabelControl
                        Dim txtbox As New ElreVexTextEdit

                        FormatLabel(lbl, sCurFont, IIf(Not IsDBNull(oCurRow("font_size")), oCurRow("font_size"), SurveyFontSize))
                        lbl.Text = oCurRow("unformated_text")

                        MainPanel.Controls.Add(lbl)
                        MainPanel.Controls.Add(txtbox)

                        FormatTextBox(txtbox, iCurFieldLen, sCurFont, deCurFontSize)

                        txtbox.Properties.MaxLength = IIf(Not IsDBNull(oCurRow("text_length")), oCurRow("text_length"), 200)
                        txtbox.Text = IIf(Not IsDBNull(oCurRow("default_value")), oCurRow("default_value"), "")

                        clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, lbl, txtbox, iCurFieldLen)
                        txtbox.Tag = iCurId
                        ObjectCollection.Add(clsCurObject)

                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)

                    ' An Odabir row becomes a combo box filled by FillOdabir, or a radio group
                    ' filled by FillRadio. Both take their options from Project_survey_list for
                    ' this row id. Only the combo box gets the row id in its Tag.
                    Case "Odabir"
                        If Not bRadioGroup Then
                            Dim ddl As New ElreVexComboBoxEdit
                            Dim lbl As New ElreVexLabelControl

                            FormatLabel(lbl, sCurFont, deCurFontSize)
                            lbl.Text = oCurRow("unformated_text")
                            MainPanel.Controls.Add(lbl)
                            MainPanel.Controls.Add(ddl)
                            ddl.Text = IIf(Not IsDBNull(oCurRow("default_value")), oCurRow("default_value"), "")
                            FormatComboBox(ddl, iCurFieldLen, sCurFont, deCurFontSize)
                            ddl.Tag = iCurId
                            FillOdabir(oCurRow("id"), ddl, bAddEmptyRow)

                            clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, lbl, ddl, iCurFieldLen)
                            ObjectCollection.Add(clsCurObject)

                        Else
                            Dim ddl As New ElreVexRadioGroup
                            Dim lbl As New ElreVexLabelControl

                            FormatLabel(lbl, sCurFont, IIf(Not IsDBNull(oCurRow("font_size")), oCurRow("font_size"), SurveyFontSize))
                            lbl.Text = oCurRow("unformated_text")
                            MainPanel.Controls.Add(lbl)
                            MainPanel.Controls.Add(ddl)

                            FormatRadioGroup(ddl, iCurFieldLen, sCurFont, deCurFontSize)

                            ddl.Text = IIf(Not IsDBNull(oCurRow("default_value")), oCurRow("default_value"), "")
                            FillRadio(oCurRow("id"), ddl, bAddEmptyRow)

                            clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, lbl, ddl, iCurFieldLen)
                            ObjectCollection.Add(clsCurObject)

                        End If

                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)
                    ' Only a default_value equal to the text True checks the box, and NULL or any
                    ' other value leaves it unchecked. The check edit carries its own caption, so
                    ' it is the clsObject's only control and Object2 stays Nothing.
                    Case "CheckBox"
                        Dim chk As New ElreVexCheckEdit
                        chk.Text = oCurRow("unformated_text")
                        MainPanel.Controls.Add(chk)
                        FormatCheckBox(chk, iCurFieldLen, sCurFont, deCurFontSize)

                        chk.Tag = iCurId

                        If Not IsDBNull(oCurRow("default_value")) Then
                            If oCurRow("default_value") = "True" Then
                                chk.Checked = True
                            Else
                                chk.Checked = False
                            End If
                        Else
                            chk.Checked = False
                        End If

                        clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, chk, , iCurFieldLen)
                        ObjectCollection.Add(clsCurObject)

                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)
                    ' A root Date label falls back to font size 8.25, not SurveyFontSize, when
                    ' font_size is NULL. date_min and date_max bound the editor, and date_format
                    ' defaults to the standard short-date pattern d. The start value is
                    ' default_value, then date_min, then Nothing.
                    Case "Date"
                        Dim dteObj As New ElreVexDateEdit
                        Dim lblObj As New ElreVexLabelControl

                        FormatLabel(lblObj, sCurFont,
                                    IIf(Not IsDBNull(oCurRow("font_size")),
                                    oCurRow("font_size"),
                                    8.25))
                        lblObj.Text = oCurRow("unformated_text")
                        MainPanel.Controls.Add(dteObj)
                        MainPanel.Controls.Add(lblObj)

                        FormatDateEdit(dteObj,
                                       IIf(Not IsDBNull(oCurRow("date_min")), oCurRow("date_min"), Nothing),
                                       IIf(Not IsDBNull(oCurRow("date_max")), oCurRow("date_max"), Nothing),
                                       IIf(Not IsDBNull(oCurRow("date_format")), oCurRow("date_format"), "d"),
                                       iCurFieldLen, sCurFont, deCurFontSize)
                        dteObj.Tag = iCurId

                        Dim vCurVal As Object = IIf(Not IsDBNull(oCurRow("date_min")), oCurRow("date_min"), Nothing)
                        dteObj.EditValue = IIf(Not IsDBNull(oCurRow("default_value")), oCurRow("default_value"), vCurVal)

                        clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, lblObj, dteObj, iCurFieldLen)
                        ObjectCollection.Add(clsCurObject)

                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)

                    ' numeric_decimals sets how many decimals the n format shows, 2 when NULL. The
                    ' start value is default_value, otherwise objCurNumericMin.
                    Case "Numeric"

                        Dim calcObj As New ElreVexCalcEdit
                        Dim lblObj As New ElreVexLabelControl

                        FormatLabel(lblObj, sCurFont, deCurFontSize)
                        lblObj.Text = oCurRow("unformated_text")
                        MainPanel.Controls.Add(calcObj)
                        MainPanel.Controls.Add(lblObj)

                        FormatCalcEdit(calcObj,
                                       IIf(Not IsDBNull(oCurRow("numeric_decimals")),
                                       oCurRow("numeric_decimals"), 2),
                                       iCurFieldLen, sCurFont, deCurFontSize)
                        calcObj.Tag = iCurId

                        calcObj.EditValue = IIf(Not IsDBNull(oCurRow("default_value")),
                                                oCurRow("default_value"), objCurNumericMin)

                        clsCurObject = New clsObject(sCurName, iCurId, sCurObjectType, lblObj, calcObj, iCurFieldLen)
                        ObjectCollection.Add(clsCurObject)

                        SetDataTableData2(dt, oCurRow("id"), clsCurObject)

                    Case Else

                End Select

            Next
            ' Layout runs once, after every control exists, because each row's position depends on
            ' the measured heights of the rows above it.
            RedrawSurvey()

        End If
    End Function
    ''' <summary>
    ''' Builds every row whose parent_object_id equals ParentID, in position order, and recurses on
    ''' each new clsObject, so the subtree is created depth first. New controls go into the Controls
    ''' of ParentClass.Object1. Group rows are the exception: they go into the container holding
    ''' that control, so they sit beside the parent rather than inside it. Each new node is appended
    ''' to ParentClass.ChildObjects, the collection that layout, export and save walk later.
    ''' </summary>
    Private Sub SetDataTableData2(ByVal dt As DataTable, ByVal ParentID As Integer, ByRef ParentClass As clsObject, Optional ParentValue As String = "")
        Dim CurId As Integer = 0
        Dim NewObject As clsObject = Nothing
        Dim CurObjectType As String = ""
        Dim CurNumericMin As Object = 0, CurNumericMax As Object = 0
        Dim CurParentObjectValue As Object = 0
        Dim CurFieldLen As Integer = 0
        Dim CurParentObject As Control
        Dim CurName As String = ""
        Dim CurFont As String = ""
        Dim CurFontSize As Decimal = 0
        Dim bAddEmptyRow As Boolean = 0
        Dim bRadioGroup As Boolean = 0

        ' Object1 is the parent's only control for CheckBox, Label and Group rows. For other input
        ' rows it is the label control, so their children are parented to that label.
        CurParentObject = ParentClass.Object1
        For Each Row As DataRow In dt.Select("parent_object_id=" & ParentID.ToString, "position ASC")

            CurName = DBNullStr(Row("name"))
            CurId = Row("id")
            CurObjectType = Row("object_type")

            ' parent_object_value is the parent answer that reveals a Group child. NULL becomes an
            ' empty string, which ends up in the group's Tag and is compared by GetParentValue.
            CurParentObjectValue = IIf(Not IsDBNull(Row("parent_object_value")), Row("parent_object_value"), "")

            CurFieldLen = IIf(DBNullLong(Row("field_length")) > 0, Row("field_length"), 200)
            CurFont = IIf(Not IsDBNull(Row("font_name")), Row("font_name"), SurveyFont)
            CurFontSize = IIf(Not IsDBNull(Row("font_size")), Row("font_size"), SurveyFontSize)
            bAddEmptyRow = DBNullBool(Row("add_empty_row"))
            bRadioGroup = DBNullBool(Row("radio_group"))

            Select Case CurObjectType
                Case "Label"
                    Dim obj As New DevExpress.XtraRichEdit.RichEditControl
                    FormatRichText(obj)
                    CurParentObject.Controls.Add(obj)
                    obj.RtfText = Row("text")

                    NewObject = New clsObject(CurName, CurId, CurObjectType, obj, , 200)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject, )
                Case "TextBox"
                    Dim lbl As New ElreVexLabelControl
                    Dim txtbox As New ElreVexTextEdit

                    FormatLabel(lbl, CurFont, CurFontSize)
                    lbl.Text = Row("unformated_text")
                    CurParentObject.Controls.Add(lbl)
                    CurParentObject.Controls.Add(txtbox)

                    FormatTextBox(txtbox, CurFieldLen, CurFont, CurFontSize)

                    txtbox.Properties.MaxLength = IIf(Not IsDBNull(Row("text_length")), Row("text_length"), 200)
                    txtbox.Text = IIf(Not IsDBNull(Row("default_value")), Row("default_value"), "")

                    NewObject = New clsObject(CurName, CurId, CurObjectType, lbl, txtbox, CurFieldLen)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject, )

                Case "Odabir"
                    If Not bRadioGroup Then
                        Dim ddl As New ElreVexComboBoxEdit
                        Dim lbl As New ElreVexLabelControl

                        FormatLabel(lbl, CurFont, IIf(Not IsDBNull(Row("font_size")), Row("font_size"), SurveyFontSize))
                        lbl.Text = Row("unformated_text")
                        CurParentObject.Controls.Add(lbl)
                        CurParentObject.Controls.Add(ddl)
                        FormatComboBox(ddl, CurFieldLen, CurFont, CurFontSize)

                        ddl.Text = IIf(Not IsDBNull(Row("default_value")), Row("default_value"), "")
                        FillOdabir(Row("id"), ddl, bAddEmptyRow)

                        NewObject = New clsObject(CurName, CurId, CurObjectType, lbl, ddl, CurFieldLen)
                        ParentClass.ChildObjects.Add(NewObject)

                    Else
                        Dim grpBtn As New ElreVexRadioGroup
                        Dim lbl As New ElreVexLabelControl

                        FormatLabel(lbl, CurFont, IIf(Not IsDBNull(Row("font_size")), Row("font_size"), SurveyFontSize))
                        lbl.Text = Row("unformated_text")
                        CurParentObject.Controls.Add(lbl)
                        CurParentObject.Controls.Add(grpBtn)

                        FormatRadioGroup(grpBtn, CurFieldLen, CurFont, CurFontSize)

                        grpBtn.Text = IIf(Not IsDBNull(Row("default_value")), Row("default_value"), "")
                        FillRadio(Row("id"), grpBtn, bAddEmptyRow)

                        NewObject = New clsObject(CurName, CurId, CurObjectType, lbl, grpBtn, CurFieldLen)
                        ParentClass.ChildObjects.Add(NewObject)


                    End If

                    SetDataTableData2(dt, Row("id"), NewObject)

                Case "CheckBox"
                    Dim chk As New ElreVexCheckEdit

                    chk.Text = Row("unformated_text")
                    CurParentObject.Controls.Add(chk)
                    FormatCheckBox(chk, CurFieldLen, CurFont, CurFontSize)
                    If Not IsDBNull(Row("default_value")) Then
                        If Row("default_value") = "True" Then
                            chk.Checked = True
                        Else
                            chk.Checked = False
                        End If
                    Else
                        chk.Checked = False
                    End If

                    NewObject = New clsObject(CurName, CurId, CurObjectType, chk, Nothing, CurFieldLen)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject, )
                Case "Date"
                    Dim dteObj As New ElreVexDateEdit
                    Dim lblObj As New ElreVexLabelControl

                    FormatLabel(lblObj, CurFont, CurFontSize)
                    lblObj.Text = Row("unformated_text")
                    CurParentObject.Controls.Add(dteObj)
                    CurParentObject.Controls.Add(lblObj)

                    FormatDateEdit(dteObj, IIf(Not IsDBNull(Row("date_min")), Row("date_min"), Nothing), IIf(Not IsDBNull(Row("date_max")), Row("date_max"), Nothing), IIf(Not IsDBNull(Row("date_format")), Row("date_format"), "d"), CurFieldLen, CurFont, CurFontSize)

                    Dim vCurVal As Object = IIf(Not IsDBNull(Row("date_min")), Row("date_min"), Nothing)
                    dteObj.EditValue = IIf(Not IsDBNull(Row("default_value")), Row("default_value"), vCurVal)

                    NewObject = New clsObject(CurName, CurId, CurObjectType, lblObj, dteObj, CurFieldLen)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject, )

                Case "Numeric"

                    Dim calcObj As New ElreVexCalcEdit
                    Dim lblObj As New ElreVexLabelControl

                    ' For child Numeric rows, numeric_min, or 0 when NULL, becomes the start value
                    ' used when default_value is NULL.
                    CurNumericMin = IIf(Not IsDBNull(Row("numeric_min")), Row("numeric_min"), 0)
                    CurNumericMax = IIf(Not IsDBNull(Row("numeric_max")), Row("numeric_max"), 100)

                    FormatLabel(lblObj, CurFont, CurFontSize)
                    lblObj.Text = Row("unformated_text")
                    CurParentObject.Controls.Add(calcObj)
                    CurParentObject.Controls.Add(lblObj)

                    FormatCalcEdit(calcObj, IIf(Not IsDBNull(Row("numeric_decimals")), Row("numeric_decimals"), 2), CurFieldLen, CurFont, CurFontSize)
                    calcObj.EditValue = IIf(Not IsDBNull(Row("default_value")), Row("default_value"), CurNumericMin)

                    NewObject = New clsObject(CurName, CurId, CurObjectType, lblObj, calcObj, CurFieldLen)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject, )

                ' A Group row creates a group control in the container of the parent's control, 10
                ' pixels narrower than that container. Its Tag holds the revealing answer, and its
                ' own children are built inside it before any event wiring.
                Case "Group"
                    Dim pnl As New ElreVexGroupControl
                    CurParentObject.Parent.Controls.Add(pnl)

                    FormatPanel(pnl, Row("unformated_text"), CurParentObject.Parent.Width - 10)
                    pnl.Tag = CurParentObjectValue

                    NewObject = New clsObject(CurName, CurId, CurObjectType, pnl, , 200)
                    ParentClass.ChildObjects.Add(NewObject)

                    SetDataTableData2(dt, Row("id"), NewObject)

                    ' Once the group's children exist, the parent's input control gets a change
                    ' handler that reruns RedrawSurvey, which evaluates GetParentValue for this
                    ' group again. A parameterless Sub is accepted as the handler through VB's
                    ' relaxed delegate conversion. Every Group child of the same parent adds
                    ' another handler, so one edit runs RedrawSurvey once for each such group.
                    If ParentClass.Object2 IsNot Nothing AndAlso TypeOf ParentClass.Object2 Is ElreVexTextEdit Then
                        Dim objTxtBox As ElreVexTextEdit = CType(ParentClass.Object2, ElreVexTextEdit)
                        ' In the designer, Exit For leaves the loop, so no handler is attached and
                        ' the later siblings of this group are not built.
                        If Me.DesignMode Then Exit For
                        AddHandler objTxtBox.EditValueChanged, AddressOf RedrawSurvey
                    End If

                    If ParentClass.Object2 IsNot Nothing AndAlso TypeOf ParentClass.Object2 Is ElreVexComboBoxEdit Then
                        Dim objCombo As ElreVexComboBoxEdit = CType(ParentClass.Object2, ElreVexComboBoxEdit)
                        If Me.DesignMode Then Exit For
                        AddHandler objCombo.SelectedIndexChanged, AddressOf RedrawSurvey
                    End If


                    If ParentClass.Object2 IsNot Nothing AndAlso TypeOf ParentClass.Object2 Is ElreVexRadioGroup Then
                        Dim objGrpBtn As ElreVexRadioGroup = CType(ParentClass.Object2, ElreVexRadioGroup)
                        If Me.DesignMode Then Exit For
                        AddHandler objGrpBtn.SelectedIndexChanged, AddressOf RedrawSurvey
                    End If

                    ' A check edit sits in Object1 rather than Object2, so this test reads Object1
                    ' and listens to CheckedChanged.
                    If ParentClass.Object1 IsNot Nothing AndAlso TypeOf ParentClass.Object1 Is ElreVexCheckEdit Then
                        Dim objchk As ElreVexCheckEdit = CType(ParentClass.Object1, ElreVexCheckEdit)
                        If Me.DesignMode Then Exit For
                        AddHandler objchk.CheckedChanged, AddressOf RedrawSurvey
                    End If


                    If ParentClass.Object2 IsNot Nothing AndAlso TypeOf ParentClass.Object2 Is ElreVexDateEdit Then
                        Dim objDate As ElreVexDateEdit = CType(ParentClass.Object2, ElreVexDateEdit)
                        If Me.DesignMode Then Exit For
                        AddHandler objDate.EditValueChanged, AddressOf RedrawSurvey
                    End If

                    If ParentClass.Object2 IsNot Nothing AndAlso TypeOf ParentClass.Object2 Is ElreVexCalcEdit Then
                        Dim objCalc As ElreVexCalcEdit = CType(ParentClass.Object2, ElreVexCalcEdit)
                        If Me.DesignMode Then Exit For
                        AddHandler objCalc.EditValueChanged, AddressOf RedrawSurvey
                    End If

            End Select
        Next


    End Sub
    ''' <summary>
    ''' Fills a combo box with the name column of the Project_survey_list rows for the given row id,
    ''' in the order the query returns them. When AddEmptyRow is set, a blank row is inserted at
    ''' index 0, so the first choice is empty. The rows are stored in the class field dt and replace
    ''' what it held.
    ''' </summary>
    Private Sub FillOdabir(ByVal id As Integer, ByRef ddl As ElreVexComboBoxEdit, Optional ByVal AddEmptyRow As Boolean = True)
        Dim CurText As String = ""

        If id > 0 Then
            dt = Common.GetDataTable("SELECT name FROM Project_survey_list WHERE project_survey_id = " & id)
            If AddEmptyRow Then
                Dim row As DataRow = dt.NewRow
                row("name") = ""
                dt.Rows.InsertAt(row, 0)
            End If


        End If

        For Each row As DataRow In dt.Rows
            CurText = row("name")
            ddl.Properties.Items.Add(CurText)
        Next
    End Sub
    ''' <summary>
    ''' Uses the same source and empty-row rule as FillOdabir. Each name becomes a RadioGroupItem
    ''' whose value and caption are both the name, so the group's EditValue is the chosen text.
    ''' </summary>
    Private Sub FillRadio(ByVal id As Integer, ByRef ddl As ElreVexRadioGroup, Optional ByVal AddEmptyRow As Boolean = True)
        Dim CurText As String = ""

        If id > 0 Then
            dt = Common.GetDataTable("SELECT name FROM Project_survey_list WHERE project_survey_id = " & id)
            If AddEmptyRow Then
                Dim row As DataRow = dt.NewRow
                row("name") = ""
                dt.Rows.InsertAt(row, 0)
            End If
        End If

        For Each row As DataRow In dt.Rows
            CurText = row("name")
            ddl.Properties.Items.Add(New DevExpress.XtraEditors.Controls.RadioGroupItem(CurText, CurText))
        Next
    End Sub
    ''' <summary>
    ''' Writes back through ByRef: an empty name becomes Arial, and a size of 0 or less becomes 10.
    ''' Only FormatCalcEdit and FormatDateEdit call it, so those two editors always get an explicit
    ''' font.
    ''' </summary>
    Private Sub CheckFont(ByRef FontName As String, ByRef FontSize As Decimal)
        If FontName = "" Then FontName = "Arial"
        If FontSize <= 0 Then FontSize = 10
    End Sub
    ''' <summary>
    ''' mask is the number of decimals. It sets Precision and builds the n format for the input
    ''' mask, display and edit formats alike. For example, 2 gives n2, which shows 1234.5 as
    ''' 1,234.50 in a culture with comma grouping and a decimal point.
    ''' </summary>
    Private Sub FormatCalcEdit(ByRef obj As ElreVexCalcEdit, ByVal mask As Integer, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)
        CheckFont(fontName, fontSize)

        With obj
            .Font = New Drawing.Font(fontName, fontSize)
            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .EnterMoveNextControl = True

            .Properties.Precision = mask
            .Properties.Mask.EditMask = "n" & mask
            .Properties.DisplayFormat.FormatString = "n" & mask
            .Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
            .Properties.EditFormat.FormatString = "n" & mask
            .Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric

            .Width = width
        End With
    End Sub
    ''' <summary>
    ''' minDate and maxDate go straight to MinValue and MaxValue, and are Nothing when the row has
    ''' no bound. mask is one .NET date format string used for typing, display and editing; the row
    ''' builders pass d when date_format is NULL.
    ''' </summary>
    Private Sub FormatDateEdit(ByRef obj As ElreVexDateEdit, ByVal minDate As Object, ByVal maxDate As Object, ByVal mask As String, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)
        CheckFont(fontName, fontSize)

        With obj
            .Font = New Drawing.Font(fontName, fontSize)
            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .EnterMoveNextControl = True

            .Properties.MinValue = minDate
            .Properties.MaxValue = maxDate
            .Properties.Mask.EditMask = mask
            .Properties.DisplayFormat.FormatString = mask
            .Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            .Properties.EditFormat.FormatString = mask
            .Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
            .Width = width
        End With

    End Sub
    ''' <summary>
    ''' Returns True when the group must be hidden and False when it must be shown. The group's Tag
    ''' holds the parent answer that reveals it, so a matching answer gives False. A Tag of Nothing
    ''' or DBNull also gives False, so such a group is always shown. obj must wrap a
    ''' ElreVexGroupControl, because every branch reads objGrpCtrl.Tag.
    ''' </summary>
    Private Function GetParentValue(ByVal obj As clsObject, ByVal parentObject As Object) As Boolean
        ' parentObject arrives as Object and is cast back to clsObject. The type of its input
        ' control picks the branch, and the first branch that matches returns.
        Dim parentClsObj As clsObject = CType(parentObject, clsObject)
        Dim objGrpCtrl As ElreVexGroupControl = Nothing

        If obj IsNot Nothing AndAlso TypeOf obj.Object1 Is ElreVexGroupControl Then
            objGrpCtrl = CType(obj.Object1, ElreVexGroupControl)
        End If

        Dim CurText As String = ""
        Dim CurTag As Object
        If parentClsObj IsNot Nothing Then
            ' Text edits, combo boxes and radio groups compare the Tag with the displayed text. A
            ' Tag of "" from a NULL parent_object_value hides the group while the parent shows abc
            ' and shows it while the parent is empty.
            If TypeOf parentClsObj.Object2 Is ElreVexTextEdit Then

                CurText = CType(parentClsObj.Object2, ElreVexTextEdit).Text
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) Then
                    If CurTag = CurText Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            End If

            If TypeOf parentClsObj.Object2 Is ElreVexComboBoxEdit Then

                CurText = CType(parentClsObj.Object2, ElreVexComboBoxEdit).Text
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) Then
                    If CurTag = CurText Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If

            End If

            If TypeOf parentClsObj.Object2 Is ElreVexRadioGroup Then

                CurText = CType(parentClsObj.Object2, ElreVexRadioGroup).Text
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) Then
                    If CurTag = CurText Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If


            End If

            ' Check edits keep the control in Object1, so this branch reads Object1 and compares
            ' the Tag with the Boolean Checked state.
            If TypeOf parentClsObj.Object1 Is ElreVexCheckEdit Then

                Dim CurVal As Boolean = CType(parentClsObj.Object1, ElreVexCheckEdit).Checked
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) Then
                    If CurTag = CurVal Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            End If


            ' Dates compare only the calendar day: the editor's time part is dropped, and the Tag
            ' goes through Convert.ToDateTime. An empty or missing Tag reaches Exit Function, and
            ' the default False keeps the group shown.
            If TypeOf parentClsObj.Object2 Is ElreVexDateEdit Then

                Dim CurVal As Date = CType(parentClsObj.Object2, ElreVexDateEdit).DateTime.Date
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) AndAlso CurTag <> "" Then
                    If Convert.ToDateTime(CurTag) = CurVal Then
                        Return False
                    Else
                        Return True
                    End If
                End If
                Exit Function
            End If

            ' The Tag is converted to Decimal and compared with EditValue, so a Tag of 5 matches a
            ' value of 5 or 5.00. An empty Tag keeps the group shown.
            If TypeOf parentClsObj.Object2 Is ElreVexCalcEdit Then

                Dim CurVal As Object = CType(parentClsObj.Object2, ElreVexCalcEdit).EditValue
                CurTag = objGrpCtrl.Tag

                If CurTag IsNot Nothing AndAlso Not IsDBNull(CurTag) AndAlso CurTag <> "" Then
                    If Convert.ToDecimal(CurTag) = CurVal Then
                        Return False
                    Else
                        Return True
                    End If
                Else
                    Return False
                End If
            End If
        End If

        CurText = ""

        Return False
    End Function
    ''' <summary>
    ''' Sets up a read-only, borderless rich text view with no rulers or scrollbars and a vertically
    ''' auto-sized height, whose Height RedrawLabel then reads as the row height. Its background
    ''' copies MainPanel's colour. Comments capability is assigned twice, and the later value,
    ''' Hidden, is the one kept.
    ''' </summary>
    Private Sub FormatRichText(ByRef obj As DevExpress.XtraRichEdit.RichEditControl)

        With obj
            .Visible = True
            .ReadOnly = True
            .TabStop = False
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .Views.SimpleView.BackColor = MainPanel.BackColor
            .Cursor = Cursors.Arrow

            .ActiveViewType = DevExpress.XtraRichEdit.RichEditViewType.Simple
            .AutoSizeMode = DevExpress.XtraRichEdit.AutoSizeMode.Vertical
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            .EnableToolTips = True
            .Options.HorizontalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
            .Options.HorizontalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
            .Options.VerticalRuler.Visibility = DevExpress.XtraRichEdit.RichEditRulerVisibility.Hidden
            .Options.VerticalScrollbar.Visibility = DevExpress.XtraRichEdit.RichEditScrollbarVisibility.Hidden
            .Options.DocumentCapabilities.Comments = DevExpress.XtraRichEdit.DocumentCapability.Disabled
            .Options.DocumentCapabilities.Comments = DevExpress.XtraRichEdit.DocumentCapability.Hidden
        End With
    End Sub
    ''' <summary>
    ''' An empty fontName leaves the inherited font. Otherwise a size of 0 or less becomes 10. Width
    ''' is set here and set again from ObjectWidth by RedrawTextBox on every layout.
    ''' </summary>
    Private Sub FormatTextBox(ByRef obj As ElreVexTextEdit, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)

        With obj
            If fontName <> "" Then
                If fontSize <= 0 Then fontSize = 10
                .Font = New Drawing.Font(fontName, fontSize)
            End If

            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .EnterMoveNextControl = True

            .Width = width
        End With
    End Sub
    ''' <summary>
    ''' Gives the label the full MainPanel width with vertical auto-size, so a long caption wraps
    ''' and grows downward. The side-by-side Redraw methods later shrink it to its measured text
    ''' width, and RedrawOdabir resets it to the panel width minus CurX.
    ''' </summary>
    Private Sub FormatLabel(ByRef obj As ElreVexLabelControl, ByVal fontName As String, ByVal fontSize As Decimal)

        With obj
            If fontName <> "" Then
                If fontSize <= 0 Then fontSize = 10
                .Font = New Drawing.Font(fontName, fontSize)
            End If

            .Visible = True
            .Anchor = AnchorStyles.Left Or AnchorStyles.Top
            .AutoSizeMode = LabelAutoSizeMode.Vertical
            .Width = Me.MainPanel.Width
        End With
    End Sub
    ''' <summary>
    ''' Same font rule as FormatTextBox. Disabling the text editor limits input to the listed items,
    ''' so the text that export and save read back is always one of them or the preset default.
    ''' </summary>
    Private Sub FormatComboBox(ByRef obj As ElreVexComboBoxEdit, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)
        With obj
            If fontName <> "" Then
                If fontSize <= 0 Then fontSize = 10
                .Font = New Drawing.Font(fontName, fontSize)
            End If

            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
            .Cursor = Cursors.Hand
            .EnterMoveNextControl = True
            .Width = width

        End With
    End Sub
    ''' <summary>
    ''' Same font rule as FormatTextBox. The group is borderless with a transparent background, and
    ''' RedrawOdabir sets its height from the item count on every layout.
    ''' </summary>
    Private Sub FormatRadioGroup(ByRef obj As ElreVexRadioGroup, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)
        With obj
            If fontName <> "" Then
                If fontSize <= 0 Then fontSize = 10
                .Font = New Drawing.Font(fontName, fontSize)
            End If
            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
            .Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
            .BackColor = Drawing.Color.Transparent
            .Cursor = Cursors.Hand
            .EnterMoveNextControl = True
            .Width = width
        End With
    End Sub
    ''' <summary>
    ''' Same font rule as FormatTextBox. The check edit draws its own caption, so no separate label
    ''' is formatted for it.
    ''' </summary>
    Private Sub FormatCheckBox(ByRef chk As ElreVexCheckEdit, ByVal width As Integer, ByVal fontName As String, ByVal fontSize As Decimal)
        With chk
            If fontName <> "" Then
                If fontSize <= 0 Then fontSize = 10
                .Font = New Drawing.Font(fontName, fontSize)
            End If
            .Visible = True
            .TabStop = True
            .Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
            .Cursor = Cursors.Hand
            .EnterMoveNextControl = True
            .Width = width
        End With
    End Sub
    ''' <summary>
    ''' The caption is shown only for non-blank text, so a group titled with spaces shows none.
    ''' RedrawSurvey2 reads ShowCaption to reserve 25 pixels at the top, and it also sets Height and
    ''' removes the border on every layout.
    ''' </summary>
    Private Sub FormatPanel(ByRef obj As ElreVexGroupControl, ByVal Tekst As String, ByVal width As Integer)
        With obj
            .ShowCaption = Trim(Tekst) <> ""
            .Text = Tekst
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Default
            .AutoSize = True
            .AutoSizeMode = AutoSizeMode.GrowAndShrink
            .Width = width
            .Anchor = AnchorStyles.Right Or AnchorStyles.Left Or AnchorStyles.Top
        End With
    End Sub
    ''' <summary>
    ''' Running vertical offset within MainPanel during RedrawSurvey. RedrawSurvey2 advances it by
    ''' reference for each visible group that sits directly on MainPanel.
    ''' </summary>
    Private iCurrentY As Integer
    ''' <summary>
    ''' Places root entries from top to bottom, starting at y 0. Each Redraw helper returns the row
    ''' height through its last argument, named CurWidth here. The offset moves by that height plus
    ''' 5, and RedrawSurvey2 then places the entry's children from there. Example: a 20-pixel text
    ''' row moves the offset to 25. A visible captioned group under it holding one 20-pixel text row
    ''' gets a Height of 25+25+5 = 55, and the offset becomes 25+55+5 = 85, MainPanel's Height if
    ''' nothing follows.
    ''' </summary>
    Private Sub RedrawSurvey()
        iCurrentY = 0
        Dim CurWidth As Integer = 0
        Dim CurCurrentX As Integer = 0

        For Each obj As clsObject In ObjectCollection
            CurCurrentX = 0
            Select Case obj.ObjectType.ToLower
                Case "label"
                    RedrawLabel(obj, CurCurrentX, iCurrentY, CurWidth)
                Case "textbox"
                    RedrawTextBox(obj, CurCurrentX, iCurrentY, CurWidth)
                Case "odabir"
                    RedrawOdabir(obj, CurCurrentX, iCurrentY, CurWidth)
                Case "checkbox"
                    RedrawCheckBox(obj, CurCurrentX, iCurrentY, CurWidth)
                Case "date"
                    RedrawDateEdit(obj, CurCurrentX, iCurrentY, CurWidth)
                Case "numeric"
                    RedrawCalcEdit(obj, CurCurrentX, iCurrentY, CurWidth)
            End Select
            ' CurWidth is not cleared between entries, so each case must set it through its
            ' helper. Each of the six handled types does.
            iCurrentY += CurWidth + 5
            RedrawSurvey2(obj, 0, iCurrentY)
        Next
        Me.MainPanel.Height = iCurrentY
    End Sub
    ''' <summary>
    ''' Lays out ParentObject's children from StartFromTop downward, each 5 pixels below the
    ''' previous child and its whole nested block. PanelHeight accumulates the space used and is
    ''' handed back by reference, which is how a parent learns its subtree's height. StartFromTop,
    ''' also by reference, grows only when a group is visible. Non-group children are positioned
    ''' inside the control they were added to, and groups inside the parent's container.
    ''' </summary>
    Private Sub RedrawSurvey2(ParentObject As clsObject, Optional StartFromLeft As Integer = 0, Optional ByRef StartFromTop As Integer = 0, Optional ByRef PanelHeight As Integer = 0)
        If ParentObject.ChildObjects Is Nothing OrElse ParentObject.ChildObjects.Count <= 0 Then
            Exit Sub
        End If

        Dim CurWidth As Integer = 0
        Dim CurCurrentX As Integer = 0
        Dim CurCurrentY As Integer = StartFromTop
        Dim CurMargin As Integer = 5
        Dim VerticalSpacing As Integer = 5

        For Each obj As clsObject In ParentObject.ChildObjects
            CurCurrentX = StartFromLeft
            Select Case obj.ObjectType.ToLower
                Case "label"
                    RedrawLabel(obj, CurCurrentX, CurCurrentY, CurWidth)

                    ' Grandchildren start 5 pixels in and just below this control. Passing
                    ' CurWidth as PanelHeight adds their height to it, so the next sibling's
                    ' offset skips the whole nested block.
                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing
                Case "textbox"
                    RedrawTextBox(obj, CurCurrentX, CurCurrentY, CurWidth)

                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing
                Case "odabir"
                    RedrawOdabir(obj, CurCurrentX, CurCurrentY, CurWidth)

                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing
                Case "checkbox"
                    RedrawCheckBox(obj, CurCurrentX, CurCurrentY, CurWidth)

                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing
                Case "date"
                    RedrawDateEdit(obj, CurCurrentX, CurCurrentY, CurWidth)

                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing
                Case "numeric"
                    RedrawCalcEdit(obj, CurCurrentX, CurCurrentY, CurWidth)

                    RedrawSurvey2(obj, CurMargin, CurCurrentY + CurWidth + VerticalSpacing, CurWidth)
                    PanelHeight += CurWidth + VerticalSpacing

                    CurCurrentY += CurWidth + VerticalSpacing

                Case "group"
                    Dim CurControl As ElreVexGroupControl = Nothing
                    If obj.Object1 IsNot Nothing Then
                        CurControl = CType(obj.Object1, ElreVexGroupControl)
                        Dim CurRealHeight As Integer = 0
                        ' A visible caption takes 25 pixels, so contents start below it. Without a
                        ' caption they start at 0.
                        If CurControl.ShowCaption Then CurRealHeight = 25
                        CurControl.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
                        CurControl.Left = CurCurrentX
                        CurControl.Top = CurCurrentY

                        CurWidth = 0
                        ' Children are laid out before visibility is decided, so a hidden group's
                        ' contents are still positioned.
                        RedrawSurvey2(obj, CurMargin, CurRealHeight, CurWidth)
                        ' GetParentValue returns True to hide. The group then collapses to Height
                        ' 0 and takes no vertical space, so later siblings move up. Otherwise
                        ' Height is contents plus caption plus 5, and both the local offset and
                        ' the caller's StartFromTop advance by that Height plus 5.
                        If GetParentValue(obj, ParentObject) Then
                            CurControl.Height = 0
                            CurControl.Visible = False
                        Else
                            CurControl.Height = CurWidth + CurRealHeight + VerticalSpacing
                            CurControl.Visible = True
                            StartFromTop += CurControl.Height + VerticalSpacing
                            CurCurrentY += CurControl.Height + VerticalSpacing
                        End If
                        PanelHeight += CurControl.Height
                    End If

            End Select
        Next

    End Sub
    ''' <summary>
    ''' Puts the editor at CurY with its ObjectWidth and returns the editor's height in H. It then
    ''' centres the label vertically against the editor and sizes the label to its measured text.
    ''' Example: a 20-pixel editor and 14-pixel text put the label at CurY+3. The editor's Left is
    ''' the measured text width plus 5, and CurX moves only the label. The label step reads CurObj,
    ''' so Object2 must be set whenever Object1 is.
    ''' </summary>
    Private Sub RedrawCalcEdit(obj As clsObject, CurX As Integer, CurY As Integer, ByRef H As Integer)
        Dim ctrlElreVexLabel As ElreVexLabelControl = Nothing
        Dim CurObj As ElreVexCalcEdit = Nothing

        Dim currentX As Integer = CurX
        If obj.Object2 IsNot Nothing Then
            CurObj = obj.Object2
            CurObj.Top = CurY
            ' ObjectWidth is kept as a String and converted back to an Integer on this assignment.
            CurObj.Width = obj.ObjectWidth
            H = CurObj.Height
        End If

        If obj.Object1 IsNot Nothing Then
            ctrlElreVexLabel = obj.Object1
            ctrlElreVexLabel.Left = currentX
            Dim g As Graphics = ctrlElreVexLabel.CreateGraphics
            ctrlElreVexLabel.Top = CurY + (CurObj.Height - g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Height) / 2
            currentX = g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Width
            g.Dispose()
            ctrlElreVexLabel.Width = currentX
            currentX += 5
            CurObj.Left = currentX
        End If
    End Sub
    ''' <summary>
    ''' Same layout as RedrawCalcEdit for a date editor: the editor sits at CurY, the label is
    ''' centred against it, and the editor starts 5 pixels after the measured label text.
    ''' </summary>
    Private Sub RedrawDateEdit(obj As clsObject, CurX As Integer, CurY As Integer, ByRef H As Integer)
        Dim ctrlElreVexLabel As ElreVexLabelControl = Nothing
        Dim CurObj As ElreVexDateEdit = Nothing

        Dim currentX As Integer = CurX
        If obj.Object2 IsNot Nothing Then
            CurObj = obj.Object2
            CurObj.Top = CurY
            CurObj.Width = obj.ObjectWidth
            H = CurObj.Height
        End If

        If obj.Object1 IsNot Nothing Then
            ctrlElreVexLabel = obj.Object1
            ctrlElreVexLabel.Left = currentX
            Dim g As Graphics = ctrlElreVexLabel.CreateGraphics
            ctrlElreVexLabel.Top = CurY + (CurObj.Height - g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Height) / 2
            currentX = g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Width
            g.Dispose()
            ctrlElreVexLabel.Width = currentX
            currentX += 5
            CurObj.Left = currentX
        End If
    End Sub
    ''' <summary>
    ''' Same layout as RedrawCalcEdit for a text editor. H receives the editor's height, which also
    ''' sets the vertical step to the next row.
    ''' </summary>
    Private Sub RedrawTextBox(obj As clsObject, CurX As Integer, CurY As Integer, ByRef H As Integer)
        Dim ctrlElreVexLabel As ElreVexLabelControl = Nothing
        Dim CurObj As ElreVexTextEdit = Nothing

        Dim currentX As Integer = CurX
        If obj.Object2 IsNot Nothing Then
            CurObj = obj.Object2
            CurObj.Top = CurY
            CurObj.Width = obj.ObjectWidth
            H = CurObj.Height
        End If

        If obj.Object1 IsNot Nothing Then
            ctrlElreVexLabel = obj.Object1
            ctrlElreVexLabel.Left = currentX
            Dim g As Graphics = ctrlElreVexLabel.CreateGraphics
            ctrlElreVexLabel.Top = CurY + (CurObj.Height - g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Height) / 2
            currentX = g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Width
            g.Dispose()
            ctrlElreVexLabel.Width = currentX
            currentX += 5
            CurObj.Left = currentX
        End If
    End Sub
    ''' <summary>
    ''' The rich text view spans from CurX to the right edge of MainPanel. Its auto-sized Height is
    ''' reported as the row height.
    ''' </summary>
    Private Sub RedrawLabel(obj As clsObject, CurX As Integer, CurY As Integer, ByRef H As Integer)
        Dim CurObj As DevExpress.XtraRichEdit.RichEditControl = obj.Object1

        CurObj.Left = CurX
        CurObj.Top = CurY
        CurObj.Width = Me.MainPanel.Width - CurX
        H = CurObj.Height
    End Sub
    ''' <summary>
    ''' Stacks the label above the choice control instead of beside it. For a combo box, the label
    ''' ends at CurY, the combo sits 5 pixels below it, and H is combo height plus label height plus
    ''' 5, for example 20 + 13 + 5 = 38. For a radio group, the height comes from the item count and
    ''' the group sits directly under the label. The centring and currentX computed first are
    ''' replaced by these final positions.
    ''' </summary>
    Private Sub RedrawOdabir(obj As clsObject, CurX As Integer, ByRef CurY As Integer, ByRef H As Integer)
        Dim ctrlElreVexLabel As ElreVexLabelControl = Nothing
        Dim CurObjCbo As ElreVexComboBoxEdit = Nothing
        Dim CurObjRadio As ElreVexRadioGroup = Nothing

        Dim currentX As Integer = CurX

        Dim maxHeight As Integer = 0
        Dim isRadio = False
        If obj.Object2 IsNot Nothing Then
            '-----------------------------------ODABIR------------------------------------------------------------
            If TypeOf obj.Object2 Is ElreVexComboBoxEdit Then
                CurObjCbo = obj.Object2
                CurObjCbo.Top = CurY
                CurObjCbo.Width = obj.ObjectWidth
                H = CurObjCbo.Height
            Else
                '-----------------------------------RADIO------------------------------------------------------------
                CurObjRadio = obj.Object2
                CurObjRadio.Top = CurY
                CurObjRadio.Width = obj.ObjectWidth
                ' 50 stays as the height only when the group has no items; otherwise the item
                ' count replaces it below.
                CurObjRadio.Height = 50

                ' Item height comes from the first item's rectangle, or 15 when that reports 0.
                ' The group gets 1.3 item heights per item, so 5 items of 20 give 130, and 2 items
                ' at the fallback 15 give 39.
                Dim itemHeight As Integer = CurObjRadio.GetItemRectangle(0).Height
                If itemHeight = 0 Then
                    itemHeight = 15
                End If

                If CurObjRadio.Properties.Items.Count > 0 Then
                    CurObjRadio.Height = itemHeight * 1.3 * CurObjRadio.Properties.Items.Count
                End If

                H = CurObjRadio.Height
                isRadio = True
            End If
            maxHeight = H
        End If

        If obj.Object1 IsNot Nothing Then
            ctrlElreVexLabel = obj.Object1
            ctrlElreVexLabel.Left = currentX
            Dim g As Graphics = ctrlElreVexLabel.CreateGraphics
            If isRadio = False Then
                ctrlElreVexLabel.Top = CurY + (maxHeight - g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Height) / 2
            Else
                ctrlElreVexLabel.Top = CurY
            End If

            currentX = g.MeasureString(ctrlElreVexLabel.Text, ctrlElreVexLabel.Font).Width
            g.Dispose()
            ' The label spans the panel width from CurX, because the control goes below it rather
            ' than beside it.
            ctrlElreVexLabel.Width = Me.MainPanel.Width - CurX
            currentX += 5

            ' The combo's Left is assigned twice, and the second value, the label's Left, is kept,
            ' so the label and combo share their left edge.
            If Not isRadio Then
                CurObjCbo.Left = currentX
                CurObjCbo.Left = ctrlElreVexLabel.Left
                ctrlElreVexLabel.Top = CurY
                CurObjCbo.Top = CurY + ctrlElreVexLabel.Height + 5

                H += ctrlElreVexLabel.Height + 5
            Else
                CurObjRadio.Left = ctrlElreVexLabel.Left
                CurObjRadio.Top = ctrlElreVexLabel.Top + ctrlElreVexLabel.Height
                H += ctrlElreVexLabel.Height
            End If

        End If
    End Sub
    ''' <summary>
    ''' The check edit holds its own caption, so it is placed alone at CurX, CurY with its
    ''' ObjectWidth, and its height is returned in H.
    ''' </summary>
    Private Sub RedrawCheckBox(obj As clsObject, CurX As Integer, ByRef CurY As Integer, ByRef H As Integer)
        Dim CurObj As ElreVexCheckEdit = Nothing

        Dim currentX As Integer = CurX

        If obj.Object1 IsNot Nothing Then
            CurObj = obj.Object1

            CurObj.Left = currentX
            CurObj.Top = CurY
            CurObj.Width = obj.ObjectWidth
            H = CurObj.Height
        End If
    End Sub
    ''' <summary>
    ''' At run time, stretches each rich text view that sits directly on MainPanel to the panel
    ''' width. Labels nested inside other controls are left alone.
    ''' </summary>
    Private Sub SizeControls()
        If Not (DesignMode()) Then
            For Each childCtl As Control In MainPanel.Controls
                If TypeOf childCtl Is DevExpress.XtraRichEdit.RichEditControl Then
                    childCtl.Width = MainPanel.Width
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Only MainPanel's controls are removed. ObjectCollection and dtForXml keep the previous tree,
    ''' which export and save still walk.
    ''' </summary>
    Public Sub ClearContent()
        Me.MainPanel.Controls.Clear()
    End Sub
    ''' <summary>
    ''' In the designer only, draws a silver outline and the caption Survey Control, so the
    ''' otherwise empty control can be seen on a form. At run time it adds nothing to the painting.
    ''' </summary>
    Private Sub SurveyControl_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        If Me.DesignMode Then
            Dim borderRect As New Rectangle(e.ClipRectangle.Location, New Size(e.ClipRectangle.Width - 1, e.ClipRectangle.Height - 1))
            e.Graphics.DrawRectangle(New Pen(Brushes.Silver), borderRect)
            e.Graphics.DrawString("Survey Control", Me.Font, Brushes.Silver, New Point(5, 5))
        End If
    End Sub
    Private Sub SurveyControl_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub
    ''' <summary>
    ''' At run time, reflows the whole survey on every size change, since label widths and wrapped
    ''' heights depend on MainPanel's width.
    ''' </summary>
    Private Sub SurveyControl_SizeChanged(sender As Object, e As EventArgs) Handles Me.SizeChanged
        If (DesignMode()) Then
            Exit Sub
        End If
        RedrawSurvey()
    End Sub

    ''' <summary>
    ''' One node of the survey tree. Object1 is the label control for TextBox, Odabir, Date and
    ''' Numeric rows, or the only control for Label, CheckBox and Group rows. Object2 is the input
    ''' control, or Nothing. ObjectWidth holds the pixel width as a String, and ChildObjects holds
    ''' nested nodes in position order.
    ''' </summary>
    Private Class clsObject
        Public Property Name As String = ""
        Public ObjectID As Integer
        Public Object1 As Object
        Public Object2 As Object
        Public ObjectType As String
        Public ObjectWidth As String
        Public ChildObjects As New Collection

        Public Sub New()

        End Sub

        Public Sub New(Name As String, ObjectID As Integer, ObjectType As String,
                      Object1 As Object, Optional Object2 As Object = Nothing, Optional Width As Integer = 200)

            Me.Name = Name
            Me.ObjectID = ObjectID
            Me.Object1 = Object1
            Me.Object2 = Object2
            Me.ObjectType = ObjectType
            Me.ObjectWidth = Width
        End Sub
    End Class

#Region "X M L"

    ''' <summary>
    ''' Returns True when no row has an object_type other than the exact text Label, which includes
    ''' a table with no rows.
    ''' </summary>
    Public Function IsSurveyInputEmpty(dt As DataTable) As Boolean
        For Each dr As DataRow In dt.Rows
            If dr("object_type") <> "Label" Then
                'takav ima
                Return False
            End If
        Next
        'ako nema inputa nema ni upisa u xml
        Return True
    End Function

    ''' <summary>
    ''' Shows a message and returns Nothing when there are no input fields. Otherwise
    ''' GenerateParentXML fills one DataRow with a column per input field. The row goes into a table
    ''' named row inside a DataSet named data, and DataSet.WriteXml writes a data element holding
    ''' one row element with one child element per field name. The XML declaration is omitted, and
    ''' the text is parsed into a new XmlDocument.
    ''' </summary>
    Public Function GenerateSurveyXML() As XmlDocument
        If IsSurveyInputEmpty(Me.dtForXml) Then
            MessageBox.Show("Nema polja za upis.")
            Return Nothing
        End If
        Dim builder As StringBuilder = New StringBuilder()
        Dim writer As StringWriter = New StringWriter(builder)
        Dim setting = New XmlWriterSettings() With {.OmitXmlDeclaration = True, .Encoding = New UTF8Encoding(False)}
        Dim xmlOut As XmlWriter = XmlWriter.Create(builder, setting)

        Dim Doc As XmlDocument = New XmlDocument
        Dim dsRoot As System.Data.DataSet
        Dim dt As New System.Data.DataTable
        Dim dr As DataRow

        dt.TableName = "row"

        dr = dt.NewRow

        GenerateParentXML(dr)

        dt.Rows.Add(dr)

        dsRoot = New System.Data.DataSet("data")
        dsRoot.Tables.Add(dt)

        xmlOut.WriteStartDocument()
        dsRoot.WriteXml(xmlOut)
        xmlOut.WriteEndDocument()

        xmlOut.Flush()
        ' Closing flushes the writer, so builder holds the complete document before LoadXml parses
        ' it.
        xmlOut.Close()
        Doc.LoadXml(builder.ToString())
        Return Doc
    End Function
    ''' <summary>
    ''' Adds one column per root input field, typed String, Boolean, Date or Decimal by object type,
    ''' sets its value on dr, then recurses into that field's children. Column names come from
    ''' dtForXml's name column, found by ObjectID, so two fields sharing a name make Columns.Add
    ''' throw a DuplicateNameException. Root Label entries add no column, but their children are
    ''' still visited.
    ''' </summary>
    Private Sub GenerateParentXML(ByRef dr As System.Data.DataRow)

        Dim objTextBox As ElreVexTextEdit = Nothing
        Dim objComboBox As ElreVexComboBoxEdit = Nothing
        Dim objCheckBox As ElreVexCheckEdit = Nothing
        Dim objDateEdit As ElreVexDateEdit = Nothing
        Dim objCalcEdit As ElreVexCalcEdit = Nothing

        Dim CurName As String = ""
        For Each obj As clsObject In ObjectCollection

            ' Select returns an array and (0) takes its first element, so every ObjectID must have
            ' a row in dtForXml.
            CurName = dtForXml.Select("id = '" & obj.ObjectID & "'")(0).Item("name").ToString

            Select Case obj.ObjectType.ToLower
                Case "textbox"
                    objTextBox = obj.Object2
                    dr.Table.Columns.Add(CurName, GetType(String))
                    dr(CurName) = objTextBox.Text
                Case "odabir"
                    objComboBox = obj.Object2
                    dr.Table.Columns.Add(CurName, GetType(String))
                    dr(CurName) = objComboBox.Text
                Case "checkbox"
                    objCheckBox = obj.Object1
                    dr.Table.Columns.Add(CurName, GetType(Boolean))
                    dr(CurName) = objCheckBox.Checked
                Case "date"
                    objDateEdit = obj.Object2
                    dr.Table.Columns.Add(CurName, GetType(Date))
                    dr(CurName) = objDateEdit.EditValue
                Case "numeric"
                    objCalcEdit = obj.Object2
                    dr.Table.Columns.Add(CurName, GetType(Decimal))
                    dr(CurName) = objCalcEdit.EditValue
            End Select

            Me.GenerateChildXML(dr, obj)
        Next
    End Sub
    ''' <summary>
    ''' Child fields are added as untyped columns, which default to String, so check states become
    ''' True or False text and numbers and dates their string form. Label and Group nodes add no
    ''' column, but their children are visited. Group visibility is not checked here, so answers
    ''' inside hidden groups are exported too.
    ''' </summary>
    Private Sub GenerateChildXML(ByRef dr As System.Data.DataRow, parentObject As clsObject, Optional groupVisibile As Boolean = True)

        If parentObject.ChildObjects Is Nothing OrElse parentObject.ChildObjects.Count <= 0 Then
            Exit Sub
        End If

        Dim objTextBox As ElreVexTextEdit = Nothing
        Dim objComboBox As ElreVexComboBoxEdit = Nothing
        Dim objCheckBox As ElreVexCheckEdit = Nothing
        Dim objDateEdit As ElreVexDateEdit = Nothing
        Dim objCalcEdit As ElreVexCalcEdit = Nothing

        Dim CurName As String = ""
        For Each obj As clsObject In parentObject.ChildObjects

            CurName = dtForXml.Select("id = '" & obj.ObjectID & "'")(0).Item("name").ToString

            Select Case obj.ObjectType.ToLower
                Case "label"
                    GenerateChildXML(dr, obj)
                Case "textbox"
                    objTextBox = obj.Object2
                    dr.Table.Columns.Add(CurName)
                    dr(CurName) = objTextBox.Text
                    GenerateChildXML(dr, obj)
                Case "odabir"
                    objComboBox = obj.Object2
                    dr.Table.Columns.Add(CurName)
                    dr(CurName) = objComboBox.Text
                    GenerateChildXML(dr, obj)
                Case "checkbox"
                    objCheckBox = obj.Object1
                    dr.Table.Columns.Add(CurName)
                    dr(CurName) = objCheckBox.Checked
                    GenerateChildXML(dr, obj)
                Case "date"
                    objDateEdit = obj.Object2
                    dr.Table.Columns.Add(CurName)
                    dr(CurName) = objDateEdit.EditValue
                    GenerateChildXML(dr, obj)
                Case "numeric"
                    objCalcEdit = obj.Object2
                    dr.Table.Columns.Add(CurName)
                    dr(CurName) = objCalcEdit.EditValue
                    GenerateChildXML(dr, obj)
                Case "group"
                    Dim objGropuBox As ElreVexGroupControl = Nothing
                    objGropuBox = obj.Object1

                    GenerateChildXML(dr, obj)
            End Select
        Next
    End Sub
#End Region
    ''' <summary>
    ''' Calls the stored procedure GetDocumentPersonSurveyDefinition with document_id set to DBNull
    ''' and the current document_person_id. It builds the form from the returned rows, or clears
    ''' MainPanel when none come back. DocumentPersonId must have a value, since .Value is read
    ''' directly.
    ''' </summary>
    Public Sub PrepareDocumentPersonSurvey()
        Dim mDLP As DatabaseLayerParameter() = Nothing

        AddDabaseLayerParameter(mDLP, "document_id", Types.DatabaseLayerDBType.Number, DBNull.Value)
        AddDabaseLayerParameter(mDLP, "document_person_id", Types.DatabaseLayerDBType.Number, Me.DocumentPersonId.Value)

        Dim dt As New DataTable
        dt = Common.ExecuteProc("GetDocumentPersonSurveyDefinition", mDLP)

        If dt.Rows.Count > 0 Then
            SetDataTableData(dt)
        Else
            Me.ClearContent()

        End If
    End Sub
    ''' <summary>
    ''' WHERE 1=2 matches no row, so the query yields an empty table with document_person_survey's
    ''' columns. ExtractFields adds one row per input field, and document_person_id and LoggedUserID
    ''' go to FillDataColumnWithValue. Common.UpdateDataTable receives the table with guid,
    ''' time_stamp and active passed as a separate list. Any exception goes to Errors.Message
    ''' instead of reaching the caller.
    ''' </summary>
    Public Sub SaveSurvey()
        Try
            Dim dt As DataTable
            dt = Common.GetDataTable("SELECT * FROM document_person_survey WHERE 1=2")

            ExtractFields(dt)

            FillDataColumnWithValue(dt, "document_person_id", Me.DocumentPersonId)
            FillDataColumnWithValue(dt, "user_id", LoggedUserID)

            Common.UpdateDataTable("document_person_survey", dt, , {"guid", "time_stamp", "active"})

        Catch ex As Exception
            Errors.Message(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Walks the tree depth first, each node before its children, in the same order as the XML
    ''' export.
    ''' </summary>
    Private Sub ExtractFields(ByRef tb As DataTable)
        For Each obj As clsObject In ObjectCollection
            PutFieldValue(tb, obj)
            ExtractFields2(tb, obj)
        Next

    End Sub
    ''' <summary>
    ''' Recursive step of ExtractFields. Label and Group nodes produce no row but their children are
    ''' still visited, whatever the group's visibility.
    ''' </summary>
    Private Sub ExtractFields2(ByRef tb As DataTable, parentObject As clsObject, Optional groupVisibile As Boolean = True)

        If parentObject.ChildObjects Is Nothing OrElse parentObject.ChildObjects.Count <= 0 Then
            Exit Sub
        End If

        For Each obj As clsObject In parentObject.ChildObjects
            PutFieldValue(tb, obj)
            ExtractFields2(tb, obj)
        Next
    End Sub

    ''' <summary>
    ''' Turns one node into one row with a one-letter type code: C for TextBox and Odabir text, B
    ''' for CheckBox, D for Date and N for Numeric. Label and Group leave the type empty and add
    ''' nothing. Only the column for that type carries a value; a checked box, for example, gives
    ''' type B and bit True, with txt DBNull. The name comes from clsObject.Name rather than from
    ''' dtForXml.
    ''' </summary>
    Private Sub PutFieldValue(ByRef tb As DataTable, cObject As clsObject)
        Dim objChk As ElreVexCheckEdit = Nothing

        Dim name As String = cObject.Name
        Dim type As String = ""
        Dim txt As String = ""
        Dim num As Decimal? = Nothing
        Dim bit As Boolean? = Nothing
        Dim [cDate] As Date? = Nothing

        Select Case cObject.ObjectType.ToLower
            Case "textbox"
                Dim objTextBox As ElreVexTextEdit
                objTextBox = cObject.Object2

                type = "C"
                txt = objTextBox.Text
            Case "odabir"
                type = "C"
                If TypeOf (cObject.Object2) Is ElreVexComboBoxEdit Then
                    txt = CType(cObject.Object2, ElreVexComboBoxEdit).Text
                Else
                    ' A radio group's EditValue is the chosen item's value, which FillRadio set
                    ' equal to the item's caption.
                    txt = DBNullStr(CType(cObject.Object2, ElreVexRadioGroup).EditValue)
                End If

            Case "checkbox"
                objChk = cObject.Object1

                type = "B"
                bit = objChk.Checked
            Case "date"
                Dim objDateEdit As ElreVexDateEdit
                objDateEdit = cObject.Object2

                type = "D"
                [cDate] = objDateEdit.EditValue

            Case "numeric"
                Dim objNumericEdit As ElreVexCalcEdit
                objNumericEdit = cObject.Object2

                type = "N"
                num = objNumericEdit.EditValue

        End Select

        If type <> "" Then
            Dim dr As DataRow

            dr = tb.NewRow

            dr("name") = name
            dr("type") = type
            ' An empty answer is stored as DBNull rather than as an empty string.
            If txt = "" Then
                dr("txt") = DBNull.Value
            Else
                dr("txt") = txt
            End If

            dr("num") = DBFormatNull(num)
            dr("bit") = DBFormatNull(bit)
            dr("date") = DBFormatNull([cDate])

            tb.Rows.Add(dr)
        End If

    End Sub

    ''' <summary>
    ''' Creates the host panel docked to the top, without a border, copying this control's back
    ''' colour and font, and adds it to this control. RedrawSurvey later sets its Height to the
    ''' content height.
    ''' </summary>
    Private Sub CreateMainPanel()
        MainPanel = New DevExpress.XtraEditors.PanelControl()
        With MainPanel
            .Dock = DockStyle.Top
            .Name = "MainPanel1"
            .BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder

            .BackColor = Me.BackColor
            .Appearance.Font = Me.Font

        End With
        Me.Controls.Add(MainPanel)
    End Sub

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
