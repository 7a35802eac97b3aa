Imports System.ComponentModel
Imports System.Globalization
Imports System.Reflection
Imports ObdaBex.Database.Types

''' <summary>
''' The designer component of the edit forms. It extends each control with the column it shows
''' (tmColumnName), the control property that holds the value (tmBindableProperty; EditValue, or
''' Text when the control has no EditValue), how the value is converted (tmDataFormatting,
''' tmDataFormatString), the value of a new record (tmDefaultValue), the text that stands for NULL
''' (tmNullValue; "" by default) and whether the column is read and written (tmUseInSelect,
''' tmUseInInsert, tmUseInUpdate). Command opens the record PrimaryKeyValue of TableViewName (or of
''' Query) into the controls, clears them with the default values for a new record, and saves them
''' back with INSERT or UPDATE in the open transaction of Common.
''' </summary>
<ProvideProperty("tmColumnName", GetType(Component))>
<ProvideProperty("tmBindableProperty", GetType(Component))>
<ProvideProperty("tmDataFormatting", GetType(Component))>
<ProvideProperty("tmDataFormatString", GetType(Component))>
<ProvideProperty("tmDefaultValue", GetType(Component))>
<ProvideProperty("tmNullValue", GetType(Component))>
<ProvideProperty("tmSelectExpression", GetType(Component))>
<ProvideProperty("tmGroupBy", GetType(Component))>
<ProvideProperty("tmHaving", GetType(Component))>
<ProvideProperty("tmUseInSelect", GetType(Component))>
<ProvideProperty("tmUseInInsert", GetType(Component))>
<ProvideProperty("tmUseInUpdate", GetType(Component))>
Public Class TransactionManager
    Inherits Component
    Implements IExtenderProvider

    ''' <summary>
    ''' How a value is converted between the database and the control.
    ''' </summary>
    Public Enum DataFormatting
        None = 0
        [Boolean] = 1
        Number = 2
        DateTime = 3
    End Enum

    Public Enum CommandType
        ''' <summary>Clears the controls for a new record and fills in the default values.</summary>
        [New] = 0
        ''' <summary>Reads the record PrimaryKeyValue into the controls.</summary>
        Open = 2
        ''' <summary>Inserts (no PrimaryKeyValue) or updates the record from the controls.</summary>
        Save = 4
    End Enum

    Public Class DataSetEventArgs
        Inherits EventArgs

        Public Sub New(DataSet As DataSet)
            Me.DataSet = DataSet
        End Sub

        ''' <summary>
        ''' The record read by Open; Nothing for a new record and after a save.
        ''' </summary>
        Public ReadOnly Property DataSet As DataSet
    End Class

    ''' <summary>Raised before the controls are filled (Open, New).</summary>
    Public Event TM_Pre_Bind(source As Object, e As DataSetEventArgs)
    ''' <summary>Raised after the controls are filled (Open, New).</summary>
    Public Event TM_Post_Bind(source As Object, e As DataSetEventArgs)
    ''' <summary>Raised after a save; PrimaryKeyValue holds the saved record's key.</summary>
    Public Event TM_Post_Save(source As Object, e As DataSetEventArgs)

    Private Class Settings
        Public ColumnName As String = ""
        Public BindableProperty As String = ""
        Public DataFormatting As DataFormatting = DataFormatting.None
        Public DataFormatString As String = ""
        Public DefaultValue As String = ""
        Public NullValue As String = ""
        Public SelectExpression As String = ""
        Public GroupBy As String = ""
        Public Having As String = ""
        Public UseInSelect As Boolean
        Public UseInInsert As Boolean
        Public UseInUpdate As Boolean
    End Class

    Private ReadOnly _Controls As New List(Of Object)
    Private ReadOnly _Settings As New Dictionary(Of Object, Settings)
    Private ReadOnly _Bound As New Dictionary(Of Object, Object)

    Public Sub New()
    End Sub

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

#Region " Properties "

    Public Property Common As DatabaseLayer
    Public Property TableViewName As String = ""
    ''' <summary>
    ''' When given, the SELECT reads from this query instead of TableViewName.
    ''' </summary>
    Public Property Query As String = ""
    Public Property PrimaryKey As String = "id"
    Public Property PrimaryKeyType As DatabaseLayerDBType = DatabaseLayerDBType.Number
    ''' <summary>
    ''' SQL expression giving the key of a new record after the INSERT; SCOPE_IDENTITY() when empty.
    ''' </summary>
    Public Property PrimaryKeyFunction As String = ""
    ''' <summary>
    ''' Key of the record; "" for a new one.
    ''' </summary>
    Public Property PrimaryKeyValue As String = ""
    ''' <summary>
    ''' Column name to value: the values of a new record. A column no control saves is inserted with
    ''' its value too.
    ''' </summary>
    Public Property DefaultValues As SortedList

    ''' <summary>
    ''' DefaultValues' value of the column, or Nothing.
    ''' </summary>
    Public Function GetDefaultValue(ColumnName As String) As Object
        If DefaultValues Is Nothing OrElse Not DefaultValues.ContainsKey(ColumnName) Then Return Nothing
        Return DefaultValues(ColumnName)
    End Function

#End Region

#Region " Extender properties "

    Public Function CanExtend(extendee As Object) As Boolean Implements IExtenderProvider.CanExtend
        Return TypeOf extendee Is Control
    End Function

    Private Function Item(Control As Object) As Settings
        Dim s As Settings = Nothing
        If Not _Settings.TryGetValue(Control, s) Then
            s = New Settings()
            _Settings.Add(Control, s)
            _Controls.Add(Control)
        End If
        Return s
    End Function

    Public Function GettmColumnName(Control As Object) As String
        Return Item(Control).ColumnName
    End Function
    Public Sub SettmColumnName(Control As Object, Value As String)
        Item(Control).ColumnName = If(Value, "")
    End Sub

    Public Function GettmBindableProperty(Control As Object) As String
        Return Item(Control).BindableProperty
    End Function
    Public Sub SettmBindableProperty(Control As Object, Value As String)
        Item(Control).BindableProperty = If(Value, "")
    End Sub

    Public Function GettmDataFormatting(Control As Object) As DataFormatting
        Return Item(Control).DataFormatting
    End Function
    Public Sub SettmDataFormatting(Control As Object, Value As DataFormatting)
        Item(Control).DataFormatting = Value
    End Sub

    Public Function GettmDataFormatString(Control As Object) As String
        Return Item(Control).DataFormatString
    End Function
    Public Sub SettmDataFormatString(Control As Object, Value As String)
        Item(Control).DataFormatString = If(Value, "")
    End Sub

    Public Function GettmDefaultValue(Control As Object) As String
        Return Item(Control).DefaultValue
    End Function
    Public Sub SettmDefaultValue(Control As Object, Value As String)
        Item(Control).DefaultValue = If(Value, "")
    End Sub

    Public Function GettmNullValue(Control As Object) As String
        Return Item(Control).NullValue
    End Function
    Public Sub SettmNullValue(Control As Object, Value As String)
        Item(Control).NullValue = If(Value, "")
    End Sub

    Public Function GettmSelectExpression(Control As Object) As String
        Return Item(Control).SelectExpression
    End Function
    Public Sub SettmSelectExpression(Control As Object, Value As String)
        Item(Control).SelectExpression = If(Value, "")
    End Sub

    Public Function GettmGroupBy(Control As Object) As String
        Return Item(Control).GroupBy
    End Function
    Public Sub SettmGroupBy(Control As Object, Value As String)
        Item(Control).GroupBy = If(Value, "")
    End Sub

    Public Function GettmHaving(Control As Object) As String
        Return Item(Control).Having
    End Function
    Public Sub SettmHaving(Control As Object, Value As String)
        Item(Control).Having = If(Value, "")
    End Sub

    Public Function GettmUseInSelect(Control As Object) As Boolean
        Return Item(Control).UseInSelect
    End Function
    Public Sub SettmUseInSelect(Control As Object, Value As Boolean)
        Item(Control).UseInSelect = Value
    End Sub

    Public Function GettmUseInInsert(Control As Object) As Boolean
        Return Item(Control).UseInInsert
    End Function
    Public Sub SettmUseInInsert(Control As Object, Value As Boolean)
        Item(Control).UseInInsert = Value
    End Sub

    Public Function GettmUseInUpdate(Control As Object) As Boolean
        Return Item(Control).UseInUpdate
    End Function
    Public Sub SettmUseInUpdate(Control As Object, Value As Boolean)
        Item(Control).UseInUpdate = Value
    End Sub

#End Region

#Region " Commands "

    ''' <summary>
    ''' Runs the command: New returns 0, Open the rows read (0 or 1), Save the rows written. A
    ''' failure is shown in a message box and returns -1.
    ''' </summary>
    Public Function Command(Optional Type As CommandType = CommandType.Save) As Integer
        Try
            Select Case Type
                Case CommandType.New
                    Return NewRecord()
                Case CommandType.Open
                    Return OpenRecord()
                Case Else
                    Return SaveRecord()
            End Select
        Catch ex As Exception
            MessageBox.Show(ex.Message, Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return -1
        End Try
    End Function

    Private Function BoundControls() As IEnumerable(Of Object)
        Return _Controls.Where(Function(c) _Settings(c).ColumnName <> "")
    End Function

    Private Function NewRecord() As Integer
        PrimaryKeyValue = ""
        RaiseEvent TM_Pre_Bind(Me, New DataSetEventArgs(Nothing))
        For Each c As Object In BoundControls()
            Dim s As Settings = _Settings(c)
            Dim value As Object = GetDefaultValue(s.ColumnName)
            If value Is Nothing AndAlso s.DefaultValue <> "" Then value = s.DefaultValue
            WriteControl(c, value)
        Next
        RememberValues()
        RaiseEvent TM_Post_Bind(Me, New DataSetEventArgs(Nothing))
        Return 0
    End Function

    Private Function OpenRecord() As Integer
        RaiseEvent TM_Pre_Bind(Me, New DataSetEventArgs(Nothing))
        Dim ds As New DataSet()
        ds.Tables.Add(Common.GetDataTable(SelectSQL(), New DatabaseLayerParameter("@pk", PrimaryKeyType, PrimaryKeyValue)))
        Dim table As DataTable = ds.Tables(0)
        If table.Rows.Count > 0 Then
            For Each c As Object In BoundControls()
                Dim s As Settings = _Settings(c)
                If s.UseInSelect AndAlso table.Columns.Contains(s.ColumnName) Then WriteControl(c, table.Rows(0)(s.ColumnName))
            Next
        Else
            For Each c As Object In BoundControls().Where(Function(b) _Settings(b).UseInSelect)
                WriteControl(c, DBNull.Value)
            Next
        End If
        RememberValues()
        RaiseEvent TM_Post_Bind(Me, New DataSetEventArgs(ds))
        Return table.Rows.Count
    End Function

    ''' <summary>
    ''' SELECT of the distinct columns of the controls read (tmSelectExpression AS column when given,
    ''' with GROUP BY and HAVING when any control names them) for the key @pk.
    ''' </summary>
    Friend Function SelectSQL() As String
        Dim columns As New List(Of String)
        Dim groupBy As New List(Of String)
        Dim having As New List(Of String)
        For Each c As Object In BoundControls()
            Dim s As Settings = _Settings(c)
            If Not s.UseInSelect Then Continue For
            Dim column As String = If(s.SelectExpression <> "", s.SelectExpression & " AS [" & s.ColumnName & "]", "[" & s.ColumnName & "]")
            If Not columns.Contains(column) Then columns.Add(column)
            If s.GroupBy <> "" AndAlso Not groupBy.Contains(s.GroupBy) Then groupBy.Add(s.GroupBy)
            If s.Having <> "" Then having.Add("(" & s.Having & ")")
        Next
        Dim source As String = If(String.IsNullOrEmpty(Query), TableViewName, "(" & Query & ") AS q")
        Dim SQL As String = "SELECT " & If(columns.Count = 0, "*", String.Join(", ", columns)) & " FROM " & source & " WHERE [" & PrimaryKey & "]=@pk"
        If groupBy.Count > 0 Then SQL &= " GROUP BY " & String.Join(", ", groupBy)
        If having.Count > 0 Then SQL &= " HAVING " & String.Join(" AND ", having)
        Return SQL
    End Function

    Private Function SaveRecord() As Integer
        Dim isNew As Boolean = String.IsNullOrEmpty(PrimaryKeyValue)
        Dim values As List(Of KeyValuePair(Of String, Object)) = SaveValues(isNew)
        Dim parameters = values.Select(Function(v, i) New DatabaseLayerParameter("@p" & i, ParameterType(v), v.Value)).ToList()
        Dim rows As Integer

        If isNew Then
            Dim SQL As String = "INSERT INTO " & TableViewName
            If values.Count = 0 Then
                SQL &= " DEFAULT VALUES"
            Else
                SQL &= " (" & String.Join(", ", values.Select(Function(v) "[" & v.Key & "]")) & ") VALUES (" & String.Join(", ", parameters.Select(Function(p) p.ParameterName)) & ")"
            End If
            SQL &= "; SELECT " & If(String.IsNullOrEmpty(PrimaryKeyFunction), "SCOPE_IDENTITY()", PrimaryKeyFunction)
            Dim newKey As Object = Common.GetSingleValue(SQL, parameters.ToArray())
            If newKey IsNot Nothing AndAlso Not TypeOf newKey Is DBNull Then PrimaryKeyValue = Convert.ToString(newKey, CultureInfo.InvariantCulture)
            rows = 1
        ElseIf values.Count > 0 Then
            parameters.Add(New DatabaseLayerParameter("@pk", PrimaryKeyType, PrimaryKeyValue))
            rows = Common.ExecuteSQL("UPDATE " & TableViewName & " SET " & String.Join(", ", values.Select(Function(v, i) "[" & v.Key & "]=@p" & i)) &
                                     " WHERE [" & PrimaryKey & "]=@pk", parameters.ToArray())
        End If

        RememberValues()
        RaiseEvent TM_Post_Save(Me, New DataSetEventArgs(Nothing))
        Return rows
    End Function

    ''' <summary>
    ''' Column and value of each control saved (tmUseInInsert for a new record, tmUseInUpdate
    ''' otherwise); a new record also gets the DefaultValues of the columns no control saves.
    ''' </summary>
    Friend Function SaveValues(IsNew As Boolean) As List(Of KeyValuePair(Of String, Object))
        Dim values As New List(Of KeyValuePair(Of String, Object))
        For Each c As Object In BoundControls()
            Dim s As Settings = _Settings(c)
            If Not If(IsNew, s.UseInInsert, s.UseInUpdate) Then Continue For
            If values.Any(Function(v) String.Equals(v.Key, s.ColumnName, StringComparison.OrdinalIgnoreCase)) Then Continue For
            values.Add(New KeyValuePair(Of String, Object)(s.ColumnName, GetCurrentValue(c)))
        Next
        If IsNew AndAlso DefaultValues IsNot Nothing Then
            For Each entry As DictionaryEntry In DefaultValues
                Dim column As String = CStr(entry.Key)
                If values.Any(Function(v) String.Equals(v.Key, column, StringComparison.OrdinalIgnoreCase)) Then Continue For
                values.Add(New KeyValuePair(Of String, Object)(column, If(entry.Value, DBNull.Value)))
            Next
        End If
        Return values
    End Function

    Private Function ParameterType(v As KeyValuePair(Of String, Object)) As DatabaseLayerDBType
        For Each c As Object In BoundControls()
            Dim s As Settings = _Settings(c)
            If Not String.Equals(s.ColumnName, v.Key, StringComparison.OrdinalIgnoreCase) Then Continue For
            Select Case s.DataFormatting
                Case DataFormatting.Boolean : Return DatabaseLayerDBType.Boolean
                Case DataFormatting.Number : Return DatabaseLayerDBType.Number
                Case DataFormatting.DateTime : Return DatabaseLayerDBType.DateTime
            End Select
            Exit For
        Next
        Return DatabaseLayer.ValueParameter("", v.Value).LayerDBType
    End Function

    ''' <summary>
    ''' True when a control saved differs from the value it got on the last New, Open or Save.
    ''' </summary>
    Public Function HasChanges() As Boolean
        For Each c As Object In BoundControls()
            Dim s As Settings = _Settings(c)
            If Not (s.UseInInsert OrElse s.UseInUpdate) Then Continue For
            Dim before As Object = Nothing
            _Bound.TryGetValue(c, before)
            If Not SameValue(before, GetCurrentValue(c)) Then Return True
        Next
        Return False
    End Function

    Private Sub RememberValues()
        _Bound.Clear()
        For Each c As Object In BoundControls()
            _Bound(c) = GetCurrentValue(c)
        Next
    End Sub

    Private Shared Function SameValue(a As Object, b As Object) As Boolean
        If a Is Nothing Then a = DBNull.Value
        If b Is Nothing Then b = DBNull.Value
        If TypeOf a Is DBNull OrElse TypeOf b Is DBNull Then Return TypeOf a Is DBNull AndAlso TypeOf b Is DBNull
        If IsNumeric(a) AndAlso IsNumeric(b) AndAlso Not TypeOf a Is String Then Return CDec(a) = CDec(b)
        Return a.Equals(b) OrElse a.ToString() = b.ToString()
    End Function

#End Region

#Region " Control values "

    ''' <summary>
    ''' The database value of the control: DBNull when it holds nothing or its tmNullValue ("" by
    ''' default) as text; else converted by tmDataFormatting (Boolean: True/False, Number: numeric text
    ''' as Decimal, DateTime: date text as Date, None: as it is).
    ''' </summary>
    Public Function GetCurrentValue(Control As Object) As Object
        Dim s As Settings = Item(Control)
        Dim value As Object = BindableProperty(Control, s).GetValue(Control, Nothing)
        If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
        If value.ToString() = s.NullValue Then Return DBNull.Value
        Select Case s.DataFormatting
            Case DataFormatting.Boolean
                Return ToBoolean(value)
            Case DataFormatting.Number
                If TypeOf value Is String AndAlso IsNumeric(value) Then Return CDec(value)
            Case DataFormatting.DateTime
                If TypeOf value Is String AndAlso IsDate(value) Then Return CDate(value)
        End Select
        Return value
    End Function

    ''' <summary>
    ''' Puts a database value into the control: DBNull and Nothing become tmNullValue when it is set,
    ''' False for Boolean formatting and the empty value of the property otherwise; other values are
    ''' converted by tmDataFormatting, formatted with tmDataFormatString when set, and converted to the
    ''' type of the property.
    ''' </summary>
    Friend Sub WriteControl(Control As Object, Value As Object)
        Dim s As Settings = Item(Control)
        Dim prop As PropertyInfo = BindableProperty(Control, s)
        Dim v As Object = Value
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            If s.NullValue <> "" Then
                v = s.NullValue
            ElseIf s.DataFormatting = DataFormatting.Boolean Then
                v = False
            Else
                v = Nothing
            End If
        Else
            Select Case s.DataFormatting
                Case DataFormatting.Boolean
                    v = ToBoolean(v)
                Case DataFormatting.Number
                    If TypeOf v Is String AndAlso IsNumeric(v) Then v = CDec(v)
                Case DataFormatting.DateTime
                    If TypeOf v Is String AndAlso IsDate(v) Then v = CDate(v)
            End Select
            If s.DataFormatString <> "" AndAlso TypeOf v Is IFormattable Then v = DirectCast(v, IFormattable).ToString(s.DataFormatString, CultureInfo.CurrentCulture)
        End If
        prop.SetValue(Control, ConvertTo(v, prop.PropertyType), Nothing)
    End Sub

    Private Shared Function ToBoolean(Value As Object) As Boolean
        If TypeOf Value Is Boolean Then Return CBool(Value)
        If IsNumeric(Value) Then Return CDec(Value) <> 0D
        Return Boolean.Parse(Value.ToString().Trim())
    End Function

    Private Shared Function ConvertTo(Value As Object, Type As Type) As Object
        Dim target As Type = If(Nullable.GetUnderlyingType(Type), Type)
        If Value Is Nothing Then
            If Type.IsValueType AndAlso Nullable.GetUnderlyingType(Type) Is Nothing Then Return Activator.CreateInstance(Type)
            If Type Is GetType(String) Then Return ""
            Return Nothing
        End If
        If target.IsInstanceOfType(Value) Then Return Value
        If target Is GetType(String) Then Return Value.ToString()
        If TypeOf Value Is IConvertible AndAlso GetType(IConvertible).IsAssignableFrom(target) Then Return Convert.ChangeType(Value, target, CultureInfo.CurrentCulture)
        Return Value
    End Function

    ''' <summary>
    ''' The property named by tmBindableProperty (any case), else EditValue, else Text; the most
    ''' derived declaration wins.
    ''' </summary>
    Private Shared Function BindableProperty(Control As Object, s As Settings) As PropertyInfo
        Dim names As String() = If(s.BindableProperty <> "", {s.BindableProperty}, {"EditValue", "Text"})
        For Each name As String In names
            Dim t As Type = Control.GetType()
            Do While t IsNot Nothing
                Dim p As PropertyInfo = t.GetProperty(name, BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase Or BindingFlags.DeclaredOnly)
                If p IsNot Nothing AndAlso p.GetIndexParameters().Length = 0 Then Return p
                t = t.BaseType
            Loop
        Next
        Throw New MissingMemberException(Control.GetType().Name, names(0))
    End Function

#End Region

End Class
