''' <summary>
''' Collects the program's enumerations in one module, so they can be used without the module name.
''' Members without explicit values count up from 0, or from one more than the preceding explicit
''' value. Several enums set Short or Byte as the underlying type, which limits their value range.
''' Because the numbers follow the order of declaration, inserting or reordering members changes the
''' values of later members.
''' </summary>
Public Module mdlEnumerators

    Public Enum FileActionType
        COPY
        CUT
        EMAIL
        DELETE
    End Enum
    Public Enum ModalType
        Modal
        Modeless
    End Enum

    ''' <summary>
    ''' Values follow declaration order: None is 0, Action is 1, and so on down to WorkflowItem at
    ''' 96. Adding a member in the middle shifts every member after it.
    ''' </summary>
    Public Enum DataObjectType
        None = 0
        Action
        Analysis
        AppFunctionGroup
        AssetsType
        BidRejectionReason
        BidRejectionStrategy
        BILayout
        BITemplate
        BusinessSpace
        Calendar
        CalendarAction
        ChildrenStatus
        City
        CompanyStatus
        CompanyType
        Config
        Contacting
        ContactingStatus
        ContactResult
        ContactStrategy
        ContentType
        Country
        County
        Currency
        DebtorPosition
        DebtorStatus
        Document
        DocumentAction
        DocumentationType
        DocumentDocumentation
        DocumentPayment
        DocumentPerson
        DocumentPersonAnnuity
        DocumentPersonContactResult
        DocumentResponsible
        DocumentStatus
        DocumentTariff
        DocumentTransaction
        DocumentType
        DocumentWorkflow
        EducationalStatus
        EmploymentStatus
        ExportTemplate
        Entity
        Group
        ImplementationActivity
        ImportanceStatus
        ImportDefinition
        InactivityReason
        InputInvoiceHead
        InputInvoicePayment
        Interest
        InterestException
        InvoiceHead
        InvoiceBody
        InvoicePayment
        InvoiceType
        MaritalStatus
        MeasurementUnit
        Organization
        PaymentDevice
        PaymentType
        Person
        PersonAccount
        PersonAdditionalEarnings
        PersonAssets
        PersonBehavior
        PersonData
        PersonEmployer
        PersonLeadership
        PersonMovableProperty
        PersonRealEstate
        PersonType
        PhoneBook
        Project
        ProjectCommunicationDefinition
        ProjectSurvey
        RealEstateType
        Report
        Server
        SettlementType
        SIPAccount
        StatisticsAnalysisTemplate
        Status
        SurveyContactResult
        SystemError
        Tariff
        TariffCalculationHead
        TariffCalculationType
        Tax
        User
        UserStatus
        VehicleType
        Work
        Workflow
        WorkflowItem
    End Enum
    ''' <summary>
    ''' Uses a Short underlying type with explicit values 0 and 1.
    ''' </summary>
    Public Enum ImageSizeType As Short
        Image16 = 0
        Image32 = 1
    End Enum
    ''' <summary>
    ''' None is 0, so it is the default value of any unset ReportType variable.
    ''' </summary>
    Public Enum ReportType
        None
        Survey
    End Enum
    Public Enum TariffType
        Price
        Calculation
    End Enum
    ''' <summary>
    ''' Uses a Byte underlying type, so values must stay within 0 to 255.
    ''' </summary>
    Public Enum ReportSourceType As Byte
        TEMPLATE = 0
        REPORT = 1
    End Enum

    ''' <summary>
    ''' Filtriranje po tipu medije
    ''' </summary>
    Public Enum MediaType As Short
        ''' <summary>
        ''' Values start at 1, so an unset MediaType variable holds 0, which matches no named
        ''' member.
        ''' </summary>
        PHONE_CALL = 1
        EMAIL = 2
        SMS = 3
        VOICE_MESSAGE = 4
    End Enum

    Public Enum MediaActionType As Short
        CREATING = 0
        SENT = 1
        RECEIVED = 2
    End Enum

    Public Enum GridViewColumnType
        Text
        ''' <summary>
        ''' Date is a keyword, so it is written in brackets to be used as a member name.
        ''' </summary>
        [Date]
        Number
        Button
        Image
        Color
    End Enum

    ''' <summary>
    ''' Starts at 1, so 0 is not a named value.
    ''' </summary>
    Public Enum DocumentFileType
        Template = 1
        Document = 2
    End Enum

    Public Enum DateTimeOptionType As Short
        OnlyDate = 0
        DateTime = 1
    End Enum

    ''' <summary>
    ''' NOWHERE is 0, so it is the default value of an unset PrintDestinationType.
    ''' </summary>
    Public Enum PrintDestinationType As Byte
        NOWHERE = 0
        PRINTER = 1
        SCREEN = 2
    End Enum

    Public Enum PrintOrientationType As Short
        Portrait = 0
        Landscape = 1
    End Enum
    Public Enum PrintDuplexType As Short
        OneSided = 0
        BothSidedLongEdge = 1
        BothSidedShortEdge = 2
    End Enum

    ''' <summary>
    ''' Only the first value is explicit, so FILE_RENAME is 1 and SMS_SEND ends the sequence at 11.
    ''' </summary>
    Public Enum UserActionType
        EMAIL_SEND = 0
        FILE_RENAME
        FILE_CREATE
        FILE_DELETE
        FILE_PASTE
        FILE_SCAN
        FILE_CUT
        FILE_COPY
        FILE_SAVE
        FILE_OPEN
        DIRECTORY_CREATE
        SMS_SEND
    End Enum

    ''' <summary>
    ''' Friend makes this enum visible only inside its own assembly.
    ''' </summary>
    Friend Enum eActionMode
        DELETE = 0
        INSERT = 1
        OPEN = 2
        UPDATE = 3
        LOGIN = 4
        LOGOUT = 5
    End Enum

    Friend Enum ProgramItemType
        PROJECT
        ''' <summary>
        ''' CASE is a keyword, so it needs brackets here and in DocumentGrupaType.
        ''' </summary>
        [CASE]
        PERSON
        CALENDAR
    End Enum

    ''' <summary>
    ''' None is 0, so it is the default value of an unset PhoneActionType.
    ''' </summary>
    Public Enum PhoneActionType
        None
        PhoneCall
        SMS
        Voice
    End Enum


    Public Enum PrintTableItemType As Short
        FormField = 1
        Text = 2
    End Enum

    Public Enum FileType
        VoIP
        EMAIL
        CUSTOM
    End Enum
    Public Enum EMailOption
        None
        Reply
        ReplyAll
        Forward
    End Enum

    Public Enum RecordingPathType
        RECORDED
        LINKED
        UNLINKED
        LOCAL
        CUSTOM
    End Enum

    Public Enum DocumentGrupaType
        NONE
        [CASE]
    End Enum

    ''' <summary>
    ''' No values are given, so CallCenter is 0 through Custom at 5.
    ''' </summary>
    Public Enum WorkflowItemTypeType
        CallCenter
        Document
        Email
        Voice
        SMS
        Custom
    End Enum

    Public Enum FolderType
        ''' <summary>
        ''' Other has no value of its own, so it follows Template and becomes 3.
        ''' </summary>
        [Case] = 1
        Template = 2
        Other
    End Enum

    Public Enum PasteFromType
        DMS
        CLIPBOARD
    End Enum

    Public Enum PrintCollationType As Short
        Collated = 0
        Uncollated = 1
    End Enum

    ''' <summary>
    ''' No values are given, so NO_RECORD_NO_SAVE is 0 through MANUAL_RECORD_MANUAL_SAVE at 3.
    ''' </summary>
    Public Enum RecordingType
        NO_RECORD_NO_SAVE
        AUTO_RECORD_AUTO_SAVE
        AUTO_RECORD_MANUAL_SAVE
        MANUAL_RECORD_MANUAL_SAVE
    End Enum

    ''' <summary>
    ''' Uses a Short underlying type, and NONE at 0 is the default.
    ''' </summary>
    Public Enum FileCopyActionType As Short
        NONE = 0
        OVERWRITE = 1
        NEW_NAME = 2
        REINDEX = 3
    End Enum

    ''' <summary>
    ''' Counting starts at 1 and rises by one for each member. PRIJEPOCETKA_10 is 2, MIN_0 is 4,
    ''' SAT_1 is 9, and DAN_2 ends the sequence at 22. An unset ReminderType variable holds 0, which
    ''' matches no named member.
    ''' </summary>
    Public Enum ReminderType
        PRIJEPOCETKA_15 = 1
        PRIJEPOCETKA_10
        PRIJEPOCETKA_5
        MIN_0
        MIN_5
        MIN_10
        MIN_15
        MIN_30
        SAT_1
        SAT_2
        SAT_3
        SAT_4
        SAT_5
        SAT_6
        SAT_7
        SAT_8
        SAT_9
        SAT_10
        SAT_11
        DAN_05
        DAN_1
        DAN_2
    End Enum

    ''' <summary>
    ''' FILESYSTEM is 0 and DMS is 1.
    ''' </summary>
    Public Enum FileSystemModelType
        FILESYSTEM
        DMS
    End Enum

End Module
