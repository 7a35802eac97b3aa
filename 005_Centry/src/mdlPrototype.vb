' Plain data-holder classes carry values between parts of the program: print parameters and table
' cells, person and document-person records with annuity rows, call, recording, SMS and form
' settings, and file, tariff and tax records. Most members are bare properties or fields. A few
' hold logic: PrintParameter upper-cases names, PersonPrototypeViewModel shows a placeholder for
' an empty name, and MediaProtypeViewModel derives its two recording modes from one numeric
' RecordingType. Both person view models draw a fresh SID Guid and create their own edit control
' in every constructor, so each instance gets a distinct identity and control even when Id and
' Name repeat.
Imports ObdaBex

Public Class PrintParameter
    Public Property Name As String
    Public Property Value As Object

    Public Sub New()
    End Sub
    ''' <summary>
    ''' ToUpper is called on tName, so the name must not be Nothing here; only this constructor
    ''' normalises case, and the parameterless one leaves Name unset.
    ''' </summary>
    Public Sub New(tName As String, tValue As Object)
        Name = tName.ToUpper
        Value = tValue
    End Sub
End Class

Public Class PrintTableItem
    Public Table_Num As Integer
    Public Row As Integer
    Public Col As Integer
    Friend Type As PrintTableItemType
    Friend Name As String
    Friend Text As String
    ''' <summary>
    ''' Font and TextInput are created with the item itself, so after construction they are not
    ''' Nothing unless a caller replaces them.
    ''' </summary>
    Friend Font As New cTextFont
    Friend Max_Tables As Integer
    Friend FieldType As Integer
    Friend TextInput As New cTextInput

    Public Class cTextInput
        Public Type As Integer
        Public DefaultText As String
        Public Format As String
        Public Width As Long
    End Class

    Public Class cTextFont
        Public Bold As Boolean
    End Class

    ''' <summary>
    ''' Every argument is optional, so New() yields table 0, row 0, column 0, Text type and empty
    ''' Name and Text; FieldType is never set by the constructor and stays 0.
    ''' </summary>
    Public Sub New(Optional tTable_Num As Integer = 0, Optional tRow As Integer = 0, Optional tCol As Integer = 0, Optional tType As PrintTableItemType = PrintTableItemType.Text, Optional tName As String = "", Optional tText As String = "", Optional tMax_Tables As Integer = 0)
        Table_Num = tTable_Num
        Row = tRow
        Col = tCol
        Type = tType
        Name = tName
        Text = tText
        Max_Tables = tMax_Tables
    End Sub

End Class

Public Class PersonPrototypeViewModel
    Private _Name As String
    Private _SID As Guid

    Public Property Id As System.Nullable(Of Long)
    Public Property Name As String
        Get
            ' In Visual Basic a Nothing string compares equal to "" with =, so both an unset and
            ' an empty name show the placeholder text, while _Name itself keeps the value that was
            ' assigned.
            If _Name = "" Then
                Return "<nova osoba>"
            End If
            Return _Name
        End Get
        Set(value As String)
            _Name = value
        End Set
    End Property
    Public ReadOnly Property SID As Guid
        Get
            Return _SID
        End Get
    End Property

    Public Property Person As PersonControl

    Public Sub New()
        Person = New PersonControl
        ' SID is read-only and set only here and in the other constructor, so it cannot be changed
        ' after creation.
        _SID = Guid.NewGuid
    End Sub

    Public Sub New(Id As System.Nullable(Of Long), Name As String)
        Me.Id = Id
        Me.Name = Name
        _SID = Guid.NewGuid
        Person = New PersonControl
    End Sub
End Class

Public Class DocumentPersonPrototypeViewModel
    Private _SID As Guid

    Public Property PersonId As System.Nullable(Of Long)
    Public Property Name As String
    Public ReadOnly Property SID As Guid
        Get
            Return _SID
        End Get
    End Property

    Public Property Id As System.Nullable(Of Long)
    Public Property DocumentPerson As DocumentPersonEditControl
    Public Property Active As Boolean
    Public Property InactivityReasonId As System.Nullable(Of Long)
    Public Property InactivityReasonName As String
    Public Property DelayDate As System.Nullable(Of DateTime)
    Public Property PaymentDiscount As System.Nullable(Of Decimal)
    Public Property CurrencyId As System.Nullable(Of Long)
    Public Property PaymentDeadline As System.Nullable(Of DateTime)
    Public Property SettlementAmount As System.Nullable(Of Decimal)
    Public Property SettlementDate As System.Nullable(Of DateTime)
    Public Property MaximumPayment As System.Nullable(Of Decimal)
    ''' <summary>
    ''' Defaults apply to every new instance: PaymentType starts as "O", LockedDebt,
    ''' DataCheckRequested and Changed start False, and Annuity starts as Nothing until a table is
    ''' assigned.
    ''' </summary>
    Public Property PaymentType As String = "O"
    Public Property AnnuityCount As System.Nullable(Of Integer)
    Public Property CommissionFee As System.Nullable(Of Decimal)
    Public Property LockedDebt As Boolean = False
    Public Property DebtorPositionId As System.Nullable(Of Long)
    Public Property DataCheckRequested As Boolean = False
    Public Property SettlementTypeId As System.Nullable(Of Long)
    Public Property BidRejectionReasonId As System.Nullable(Of Long)
    Public Property BidRejectionStrategyId As System.Nullable(Of Long)
    Public Property Comment As String
    Public Property Annuity As DataTable = Nothing
    Public Property Changed As Boolean = False
    Public Property CaseCount As Integer
    Public Sub New()
        DocumentPerson = New DocumentPersonEditControl
        _SID = Guid.NewGuid
    End Sub
    ''' <summary>
    ''' Name is stored as given, with no placeholder substitution as in PersonPrototypeViewModel.
    ''' </summary>
    Public Sub New(PersonId As System.Nullable(Of Long), Name As String)
        Me.PersonId = PersonId
        Me.Name = Name
        _SID = Guid.NewGuid
        DocumentPerson = New DocumentPersonEditControl
    End Sub

End Class

Public Class DocumentPersonAnnuityPrototypeViewModel
    Public Property Position As Integer
    Public Property [Date] As DateTime
    Public Property Amount As Decimal

    Public Sub New()

    End Sub

    ''' <summary>
    ''' The bracketed [Date] escapes the keyword, so Me.Date = [Date] copies the parameter into the
    ''' property.
    ''' </summary>
    Public Sub New(Position As Integer, [Date] As Date, Amount As Decimal)
        Me.Position = Position
        Me.Date = [Date]
        Me.Amount = Amount
    End Sub

End Class

Public Class MediaProtypeViewModel
    Public Property DocumentId As System.Nullable(Of Long)
    Public Property PersonId As System.Nullable(Of Long)
    Public Property ParentObjectId As System.Nullable(Of Long)
    Public Property DataType As String
    Public Property LocalPhone As String
    Public Property PersonPhone As String

    Public Property CommunicationID As System.Nullable(Of Long)
    ''' <summary>
    ''' A new instance reports RecordingType 0 while both modes start as Manual, because these
    ''' defaults apply until the RecordingType setter runs.
    ''' </summary>
    Public Property Recording As VoIP.Enumerators.RecordActionType = VoIP.Enumerators.RecordActionType.Manual
    Public Property SaveRecording As VoIP.Enumerators.RecordActionType = VoIP.Enumerators.RecordActionType.Manual
    Public Property RecordedFileName As String = ""
    Public Property RecordedFileId As System.Nullable(Of Long)
    Public Property RecordingType As Integer
        Get
            Return _RecordingType
        End Get
        Set(value As Integer)
            _RecordingType = value
            Select Case value
                Case 2
                    Recording = VoIP.Enumerators.RecordActionType.Automatic
                    SaveRecording = VoIP.Enumerators.RecordActionType.Automatic
                Case 3
                    Recording = VoIP.Enumerators.RecordActionType.Automatic
                    SaveRecording = VoIP.Enumerators.RecordActionType.Manual
                Case 4
                    Recording = VoIP.Enumerators.RecordActionType.Manual
                    SaveRecording = VoIP.Enumerators.RecordActionType.Manual
                Case Else
                    Recording = VoIP.Enumerators.RecordActionType.Disabled
                    SaveRecording = VoIP.Enumerators.RecordActionType.Disabled
                    _RecordingType = 1
            End Select

        End Set
    End Property

    Private _RecordingType As Integer
End Class

Public Class SMSPrototypeViewModel
    Public Property PersonId As System.Nullable(Of Long)
    Public Property PersonName As String
    Public Property DocumentId As System.Nullable(Of Long)
    Public Property CaseNumber As String
    Public Property Destination As String
    Public Property Message As String
    Public Property DocumentPersonId As System.Nullable(Of Long)

End Class

Public Class FormPrototypeViewModel
    Public Property Code As Guid
    Public Property Source As Object

    Public Sub New()
    End Sub

    ''' <summary>
    ''' Each call draws a new Code. The parameterless constructor leaves Code unset, and the third
    ''' constructor keeps a Code supplied by the caller.
    ''' </summary>
    Public Sub New(Source As Object)
        Me.Code = Guid.NewGuid
        Me.Source = Source
    End Sub

    Public Sub New(Code As Guid, Source As Object)
        Me.Code = Code
        Me.Source = Source
    End Sub

End Class

Public Class MediaCallParametersPrototypeViewModel
    Public Property PhoneNumber As String
    Public Property PhoneCall As MediaProtypeViewModel
    ''' <summary>
    ''' CallOnClick starts True and is only changed by explicit assignment.
    ''' </summary>
    Public Property CallOnClick As Boolean = True

End Class

Public Class PhoneCallPrototypeViewModel
    Public Property Id As System.Nullable(Of Long)
    Public Property Direction As String
    Public Property CallDate As Date
    Public Property PhoneNumber As String
    Public Property State As String
    Public Property Duration As Integer
    Public Property SoundFile As String
End Class

Public Class InterestRatePrototypeViewModel
    Public Property Id As System.Nullable(Of Long)
    Public Property HeadId As System.Nullable(Of Long)
    Public Property ItemDate As Date
    Public Property Mark As String
    Public Property InterestType As String
    Public Property Counted As System.Nullable(Of Boolean)
    Public Property Rate As Decimal
End Class

Public Class FilePrototypeViewModel
    Public FileName As String
    Public FilePath As String
    ''' <summary>
    ''' Cut stays False unless the three-argument constructor or a direct assignment sets it. None
    ''' of the constructors fill DMSFilePath or DMSFileName.
    ''' </summary>
    Public Cut As Boolean = False
    Public DMSFilePath As String
    Public DMSFileName As String
    Public Sub New()
    End Sub
    Public Sub New(FilePath As String, FileName As String)
        Me.FilePath = FilePath
        Me.FileName = FileName
    End Sub
    Public Sub New(FilePath As String, FileName As String, Cut As Boolean)
        Me.FilePath = FilePath
        Me.FileName = FileName
        Me.Cut = Cut
    End Sub

End Class

Public Class TariffPrototypeViewModel
    Public Id As Integer
    Public Name As String
    Public AdditionalName As String
    Public Code As String
    Public Description As String
    Public CurrencyId As System.Nullable(Of Integer)
    Public TariffType As mdlEnumerators.TariffType
    Public Amount As Decimal
    Public CalculationTypeId As System.Nullable(Of Integer)
    Public TaxId As System.Nullable(Of Integer)
End Class

''' <summary>
''' Adds no members, so it carries exactly the prototype's fields and can be passed wherever a
''' TariffPrototypeViewModel is expected.
''' </summary>
Public Class TariffViewModel
    Inherits TariffPrototypeViewModel
End Class

Public Class TaxPrototypeViewModel
    Public Id As Integer
    Public Name As String
    Public Code As String
    Public Description As String
    Public Rate As Decimal
End Class
