' Small stand-in for the DevExpress.XtraEditors.Mask namespace, written from the callers in this repository.
' A mask decides how typed text becomes the edit value and how the value is shown.
Imports System.Globalization

Namespace DevExpress.XtraEditors.Mask
    Public Enum MaskType
        None = 0
        DateTime = 1
        DateTimeAdvancingCaret = 2
        Numeric = 3
        RegEx = 4
        Regular = 5
        Simple = 6
        Custom = 7
        TimeSpan = 8
    End Enum
    Public Enum AutoCompleteType
        [Default] = 0
        None = 1
        Strong = 2
        Optimistic = 3
    End Enum

    Public Class MaskProperties
        Public Event Changed As EventHandler
        Private _type As MaskType, _mask As String = ""
        Public Property MaskType As MaskType
            Get
                Return _type
            End Get
            Set(value As MaskType)
                _type = value : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property EditMask As String
            Get
                Return _mask
            End Get
            Set(value As String)
                _mask = If(value, "") : RaiseEvent Changed(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property UseMaskAsDisplayFormat As Boolean
        Public Property IgnoreMaskBlank As Boolean = True
        Public Property SaveLiteral As Boolean = True
        Public Property ShowPlaceHolders As Boolean = True
        Public Property BeepOnError As Boolean
        Public Property PlaceHolder As Char = "_"c
        Public Property AutoComplete As AutoCompleteType
        Public Property Culture As CultureInfo
        Public ReadOnly Property IsDateMask As Boolean
            Get
                Return _type = MaskType.DateTime OrElse _type = MaskType.DateTimeAdvancingCaret
            End Get
        End Property
        ''' <summary>
        ''' Copies only the mask type, the edit mask and UseMaskAsDisplayFormat; PlaceHolder,
        ''' Culture, IgnoreMaskBlank and the other settings keep their own values, unlike
        ''' DevExpress, where Assign copies all mask settings.
        ''' </summary>
        Public Sub Assign(ByVal source As MaskProperties)
            _type = source._type : _mask = source._mask : UseMaskAsDisplayFormat = source.UseMaskAsDisplayFormat : RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        ''' Shows a value the way the mask writes it.
        Public Function Format(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim c As CultureInfo = If(Culture, CultureInfo.CurrentCulture)
            If (_type = MaskType.Numeric OrElse IsDateMask) AndAlso _mask <> "" AndAlso TypeOf value Is IFormattable Then
                Try
                    Return DirectCast(value, IFormattable).ToString(_mask, c)
                Catch ex As FormatException
                End Try
            End If
            Return Convert.ToString(value, c)
        End Function
        ''' Reads typed text as the value the mask stands for; Nothing when the text is empty, the text itself when it does not fit.
        Public Function Parse(ByVal text As String, ByRef ok As Boolean) As Object
            ok = True
            Dim c As CultureInfo = If(Culture, CultureInfo.CurrentCulture)
            Select Case _type
                Case MaskType.Numeric
                    If String.IsNullOrWhiteSpace(text) Then Return Nothing
                    Dim d As Decimal
                    If Decimal.TryParse(text, NumberStyles.Any, c, d) Then Return d
                Case MaskType.DateTime, MaskType.DateTimeAdvancingCaret
                    If String.IsNullOrWhiteSpace(text) Then Return Nothing
                    Dim t As DateTime
                    If _mask.Length > 2 AndAlso DateTime.TryParseExact(text, _mask, c, DateTimeStyles.None, t) Then Return t
                    If DateTime.TryParse(text, c, DateTimeStyles.None, t) Then Return t
                Case MaskType.RegEx
                    If text = "" OrElse System.Text.RegularExpressions.Regex.IsMatch(text, "^(" & _mask & ")$") Then Return text
                Case Else
                    Return text
            End Select
            ok = False
            Return text
        End Function
    End Class
End Namespace
