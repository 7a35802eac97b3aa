''' <summary>
''' Enums declared in a module are reachable as ObdaBex.Workspace.ElreVex... without the module name.
''' Member names such as Text, Custom and Image repeat across enums, so qualify them with the enum
''' type.
''' </summary>
Public Module Enumerators
#Region "Enumeratori"

    ''' <summary>
    ''' Every enum here is backed by Short, so each member fits in 16 bits, and a variable left
    ''' unset holds 0, which is the member given value 0 (Left here).
    ''' </summary>
    Public Enum ElreVexAlignType As Short
        Left = 0
        Right = 1
        Center = 2
    End Enum

    ''' <summary>
    ''' Date is bracketed because it is a Visual Basic keyword, but references still read
    ''' ElreVexDataColumnType.Date without brackets.
    ''' </summary>
    Public Enum ElreVexDataColumnType As Short
        Text = 0
        Number = 1
        [Date] = 2
        Image = 3
    End Enum

    Public Enum ElreVexDataSortType As Short
        None = 0
        Ascending = 1
        Descending = 2
    End Enum

    ''' <summary>
    ''' Values run without gaps from 0 to 40, so any Short in that range converts to a member, and
    ''' None = 0 is what an unassigned variable holds.
    ''' </summary>
    Public Enum ElreVexDataTableType As Short
        None = 0
        Bank = 1
        Custom = 2
        Certificate = 3
        ChargingDevice = 4
        City = 5
        Company = 6
        Conditioning = 7
        ContactingStatus = 8
        County = 9
        Country = 10
        Currency = 11
        Document = 12
        Entity = 13
        Equipment = 14
        EquipmentCondition = 15
        EquipmentType = 16
        ExpertExam = 17
        InvoiceHead = 18
        Language = 19
        Office = 20
        Qualification = 21
        Partner = 22
        PaymentType = 23
        Product = 24
        ProductColor = 25
        ProductPurpose = 26
        ProductSize = 27
        ProductType = 28
        Report = 29
        Specialization = 30
        Tax = 31
        Transaction = 32
        Unit = 33
        User = 34
        Vehicle = 35
        VehicleBrand = 36
        VehicleCategory = 37
        VehicleCostType = 38
        Warehouse = 39
        WorkPosition = 40
    End Enum

    ''' <summary>
    ''' Custom comes last at 6, after the six fixed formats, so the fixed formats keep values 0 to
    ''' 5.
    ''' </summary>
    Public Enum ElreVexDateFormatType As Short
        ShortDate = 0
        LongDate = 1
        ShortTime = 2
        LongTime = 3
        DateAndShortTime = 4
        DateAndLongTime = 5
        Custom = 6
    End Enum

    ''' <summary>
    ''' An unset variable of this type holds 0 and so means Acrobat, because no member stands for
    ''' "no choice".
    ''' </summary>
    Public Enum ElreVexExportFormatType As Short
        Acrobat = 0
        Excel_XLS = 1
        Excel_XLSX = 2
        RTF = 3
        CSV = 4
        HTML = 5
        MHT = 6
        Text = 7
        Image = 8
        RegularPrint = 9
    End Enum

    Public Enum ElrevexFileDialogControlType As Short
        FileSelection = 0
        ChildFileSelection = 1
        FolderSelection = 2
    End Enum

    Public Enum ElreVexFileDialogStyleType As Short
        ObdaBexStyle = 0
        SystemStyle = 1
    End Enum

    Public Enum ElreVexFileBrowserDialogTypeEnum As Short
        FileOpen = 0
        FileSave = 1
        BrowseFolder = 2
    End Enum

    ''' <summary>
    ''' Date and Boolean are bracketed as keywords, and Custom = 6 comes last after the fixed column
    ''' kinds.
    ''' </summary>
    Public Enum ElreVexFilterColumnType As Short
        Text = 0
        Number = 1
        [Date] = 2
        DateTime = 3
        [Boolean] = 4
        Chooser = 5
        Custom = 6
    End Enum

    ''' <summary>
    ''' Like is bracketed as a keyword, LikeX, XLike and XLikeX are separate members with values 7
    ''' to 9, and Custom = 10 ends the range.
    ''' </summary>
    Public Enum ElreVexFilterCompareType As Short
        Equal = 0
        Different = 1
        LessOrEqual = 2
        Less = 3
        GreaterOrEqual = 4
        Greater = 5
        [Like] = 6
        LikeX = 7
        XLike = 8
        XLikeX = 9
        Custom = 10
    End Enum

    ''' <summary>
    ''' Column counts for ElreVexFilterControl.ElreVexFilterColumns, which takes the number itself.
    ''' </summary>
    Public Enum ElreVexFilterPanelColumnsType As Short
        ''' <summary>
        ''' The only member starts at 1, so a variable of this type left at its default 0 matches no
        ''' member.
        ''' </summary>
        One = 1
    End Enum

    ''' <summary>
    ''' Each member's value equals its number, so CType(3, ElreVexFilterLevelType) gives Level3. Values
    ''' above 10 cast without error but match no member.
    ''' </summary>
    Public Enum ElreVexFilterLevelType As Short
        ''' <summary>
        ''' Level0 = 0 is also the value of an unset variable.
        ''' </summary>
        Level0 = 0
        Level1 = 1
        Level2 = 2
        Level3 = 3
        Level4 = 4
        Level5 = 5
        Level6 = 6
        Level7 = 7
        Level8 = 8
        Level9 = 9
        Level10 = 10
    End Enum

    Public Enum ElreVexMenuItemLocation As Short
        ApplicationLevel = 0
        ConsoleLevel = 1
    End Enum

    Public Enum ElreVexTextFormatType As Short
        Text = 0
        Email = 1
        PhoneNumber = 2
    End Enum

    ''' <summary>
    ''' SQL is the only member and has value 0, so an unset variable already holds SQL.
    ''' </summary>
    Public Enum ElreVexUpdateItemType As Short
        SQL = 0
    End Enum

#End Region
End Module
