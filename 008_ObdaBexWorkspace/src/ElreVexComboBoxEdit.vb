''' <summary>
''' Combo box that fills its list from a DataTable and lets callers select an entry by its
''' underlying value rather than by position. Assigning DataSource clears the items and, for each
''' row, adds a DataItem that pairs the ValueMember column value with the DisplayMember column text
''' and keeps the row itself; the list shows each item's display text. ValueMember and DisplayMember
''' must be set before DataSource, because changing them later does not rebuild the items.
''' SelectedValue matches by Equals, while SelectedValueStr compares the values' text without regard
''' to case.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ElreVexComboBoxEdit
    Inherits DevExpress.XtraEditors.ComboBoxEdit

    Private oDataSource As Object = Nothing
    Private sValueMember As String = ""
    Private sDisplayMember As String = ""

    ''' <summary>
    ''' Wraps one row and turns DBNull in the value or the display into Nothing, so a null display
    ''' shows as an empty string and value lookups skip items with a null value.
    ''' </summary>
    Private Class DataItem
        Private _Value As Object
        Private _Display As String
        Private _OriginalObject As Object
        Public Sub New(ByVal value As Object, ByVal display As Object)
            Me.Value = If(value Is DBNull.Value, Nothing, value)
            _Display = If(display Is DBNull.Value, Nothing, display)
            _OriginalObject = Nothing
        End Sub
        Public Sub New(ByVal value As Object, ByVal display As Object, ByVal OriginalObject As Object)
            Me.New(value, display)
            Me.OriginalObject = OriginalObject
        End Sub
        Public Property Value() As Object
            Get
                Return _Value

            End Get
            Set(ByVal Value As Object)
                _Value = Value
            End Set
        End Property
        Public Property Display() As Object
            Get
                Return _Display
            End Get
            Set(ByVal Value As Object)
                _Display = Value
            End Set
        End Property

        Public Property OriginalObject() As Object
            Get
                Return _OriginalObject
            End Get
            Set(ByVal Value As Object)
                _OriginalObject = Value
            End Set
        End Property

        Public Overrides Function ToString() As String
            Return If(Display Is Nothing, "", Display.ToString)
        End Function
    End Class

    <System.ComponentModel.Bindable(False)>
    <System.ComponentModel.Browsable(False)>
    Public Property SelectedValueStr() As String
        Get
            If DataSource Is Nothing OrElse SelectedItem Is Nothing OrElse TypeOf SelectedItem IsNot DataItem Then Return Nothing
            ' Returns Nothing both when nothing is selected and when the selected row held DBNull
            ' in the value column.
            Return CType(SelectedItem, DataItem).Value?.ToString
        End Get
        Set(ByVal value As String)
            ' With no data source or a null value the selection is cleared; a value that matches
            ' no item leaves the current selection as it was, since the loop just ends.
            If DataSource Is Nothing OrElse value Is Nothing Then SelectedIndex = -1 : Exit Property
            Dim i As DataItem
            For Each i In Properties.Items
                ' For example, a stored value "Abc" and the input "aBC" both become "ABC", so that
                ' item is selected; the first matching item wins.
                If i.Value IsNot Nothing AndAlso i.Value.ToString.ToUpper = value.ToUpper Then
                    SelectedItem = i
                    Exit Property
                End If
            Next
        End Set
    End Property

    <System.ComponentModel.Bindable(False)>
    <System.ComponentModel.Browsable(False)>
    Public Property SelectedValue() As Object
        Get
            If DataSource Is Nothing OrElse SelectedItem Is Nothing OrElse TypeOf SelectedItem IsNot DataItem Then Return Nothing
            Return CType(SelectedItem, DataItem).Value
        End Get
        Set(ByVal value As Object)
            If DataSource Is Nothing OrElse value Is Nothing Then SelectedIndex = -1 : Exit Property
            Dim i As DataItem
            For Each i In Properties.Items
                ' Equals compares typed values, so a boxed Integer 5 does not match a Long 5 or
                ' the string "5"; SelectedValueStr is the text-based alternative.
                If i.Value IsNot Nothing AndAlso i.Value.Equals(value) Then
                    SelectedItem = i
                    Exit Property
                End If
            Next
        End Set
    End Property

    <System.ComponentModel.Bindable(False)>
    <System.ComponentModel.Browsable(False)>
    Public Property DataSource() As Object
        Get
            Return oDataSource
        End Get
        Set(ByVal value As Object)
            oDataSource = value
            ' Every assignment rebuilds the list, even when the same table is assigned again.
            RebindDataSource()
        End Set
    End Property

    Public Property ValueMember() As String
        Get
            Return sValueMember
        End Get
        Set(ByVal value As String)
            sValueMember = value
        End Set
    End Property

    Public Property DisplayMember() As String
        Get
            Return sDisplayMember
        End Get
        Set(ByVal value As String)
            sDisplayMember = value
        End Set
    End Property

    Private Sub RebindDataSource()
        ' In design mode the method returns before clearing, so the items stay as they are.
        If DesignMode = True Then Exit Sub

        Properties.Items.Clear()
        If oDataSource Is Nothing Then Exit Sub

        Try

            Dim ciRow As DataRow
            ' Any object other than a DataTable, or a missing ValueMember or DisplayMember column,
            ' throws; the error is shown in a message box, and rows added before the failure
            ' remain in the list.
            For Each ciRow In CType(oDataSource, DataTable).Rows
                Properties.Items.Add(New DataItem(ciRow(ValueMember), ciRow(DisplayMember), ciRow))
            Next
        Catch ex As Exception
            MsgBox(ex.Message & Chr(10) & ex.Source)
        End Try
    End Sub
End Class
