' Small stand-in for the DevExpress.Data.Filtering namespace, written from the callers in this repository.
' A criteria operator writes itself as a DataView row filter expression (ToString).
Namespace DevExpress.Data.Filtering
    Public MustInherit Class CriteriaOperator
        Public Shared Function Literal(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return "NULL"
            If TypeOf value Is String Then Return "'" & DirectCast(value, String).Replace("'", "''") & "'"
            If TypeOf value Is Boolean Then Return If(CBool(value), "True", "False")
            If TypeOf value Is Date Then Return "#" & CDate(value).ToString("MM/dd/yyyy HH:mm:ss", Globalization.CultureInfo.InvariantCulture) & "#"
            If TypeOf value Is IFormattable Then Return DirectCast(value, IFormattable).ToString(Nothing, Globalization.CultureInfo.InvariantCulture)
            Return "'" & value.ToString().Replace("'", "''") & "'"
        End Function
    End Class
    Public Class OperandProperty
        Inherits CriteriaOperator
        Public Sub New(ByVal propertyName As String)
            Me.PropertyName = propertyName
        End Sub
        Public Property PropertyName As String
        Public Overrides Function ToString() As String
            Return "[" & PropertyName.Replace("]", "\]") & "]"
        End Function
    End Class
    Public Class OperandValue
        Inherits CriteriaOperator
        Public Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
        Public Property Value As Object
        Public Overrides Function ToString() As String
            Return Literal(Value)
        End Function
    End Class
    ''' <summary>
    ''' Only the comparison operators and LIKE exist in this stub, while the DevExpress enumeration
    ''' also has arithmetic and bitwise operators.
    ''' </summary>
    Public Enum BinaryOperatorType
        Equal = 0
        NotEqual = 1
        Greater = 2
        Less = 3
        LessOrEqual = 4
        GreaterOrEqual = 5
        [Like] = 6
    End Enum
    Public Class BinaryOperator
        Inherits CriteriaOperator
        Public Sub New(ByVal propertyName As String, ByVal value As Object)
            Me.New(propertyName, value, BinaryOperatorType.Equal)
        End Sub
        Public Sub New(ByVal propertyName As String, ByVal value As Object, ByVal type As BinaryOperatorType)
            LeftOperand = New OperandProperty(propertyName) : RightOperand = New OperandValue(value) : OperatorType = type
        End Sub
        Public Property LeftOperand As CriteriaOperator
        Public Property RightOperand As CriteriaOperator
        Public Property OperatorType As BinaryOperatorType
        Public Overrides Function ToString() As String
            Dim op As String = {"=", "<>", ">", "<", "<=", ">=", "LIKE"}(CInt(OperatorType))
            Dim v = TryCast(RightOperand, OperandValue)
            If v IsNot Nothing AndAlso (v.Value Is Nothing OrElse IsDBNull(v.Value)) Then Return LeftOperand.ToString() & If(OperatorType = BinaryOperatorType.NotEqual, " IS NOT NULL", " IS NULL")
            Return LeftOperand.ToString() & " " & op & " " & RightOperand.ToString()
        End Function
    End Class
End Namespace
