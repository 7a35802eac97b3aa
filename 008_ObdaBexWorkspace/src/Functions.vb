' Shared editor and grid helpers for the forms. The callback delegates give handlers a common
' signature. CheckRequired calls DBNullStr to turn DBNull and empty Guids into empty text before
' testing each control. AddGridViewColumn builds one read-only DevExpress grid column per call and
' appends it. Two lookups turn a table-type enum value into a caption or an image. The mask
' setters take their format strings from the matching Get…Mask functions, so changing a mask in
' one place changes every editor that uses it. The module keeps no state, and its functions can be
' called in any order.
Option Explicit On

Public Module Functions

#Region " Callback delegates "

    ''' <summary>
    ''' ElreVexCallbackFunction and ElreVexMenuItemCallback have the same parameter list, so a
    ''' single handler method can be bound to either delegate type.
    ''' </summary>
    Public Delegate Sub ElreVexCallbackFunction(sender As Object, e As Classes.ElreVexEventArgs)
    Public Delegate Sub ElreVexMenuItemCallback(sender As Object, e As Classes.ElreVexEventArgs)
    ''' <summary>
    ''' Unlike the other delegates, this one passes the record key as an untyped Object. It also
    ''' passes a flag, newdata, that tells the handler whether the form is creating a record or
    ''' editing an existing one.
    ''' </summary>
    Public Delegate Sub ElreVexEditFormDataCallback(sender As Object, e As EventArgs, id As Object, newdata As Boolean)
    ''' <summary>
    ''' The event arguments are passed ByRef so a handler can replace the whole ElreVexEventArgs object
    ''' seen by the caller.
    ''' </summary>
    Public Delegate Sub ElreVexFilterFieldCallbackFunction(sender As Object, ByRef e As Classes.ElreVexEventArgs)

#End Region

    ''' <summary>
    ''' Provjerava da su sva obavezna polja unesena.
    ''' </summary>
    ''' <param name="Controls">Array of Controls.</param>
    ''' <returns>Returns if all required and mandatory values are enterered.</returns>
    Public Function CheckRequired(ParamArray Controls() As Object) As Boolean
        ' Passing no controls at all counts as everything being filled in, so the check succeeds.
        If Controls Is Nothing OrElse Controls.Length <= 0 Then Return True
        ' The flag is never cleared inside the loop. This is safe because the function returns as
        ' soon as the flag is set.
        Dim required = False
        ' The controls are typed as Object, so Enabled, EditValue and Focus are late-bound and
        ' resolved at run time. Any argument that lacks one of these members throws a
        ' MissingMemberException when that member is reached.
        For Each C As Object In Controls
            ' A disabled control is never reported as missing, even when it holds no value.
            If C.Enabled Then
                ' A value counts as missing when it is Nothing, DBNull, or text that trims to
                ' empty. For example, "   " trims to "" and is missing, Guid.Empty becomes ""
                ' through DBNullStr and is missing, and the number 0 becomes "0" and passes.
                If C.EditValue Is Nothing OrElse TypeOf C.EditValue Is DBNull _
                OrElse Trim(DBNullStr(C.EditValue)) = "" Then
                    required = True
                End If
            End If
            ' The first missing control gets focus and the check stops there, so the order of the
            ' arguments decides which field the user is sent to.
            If required Then
                C.Focus()
                Return False
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Normalises a value for the emptiness test in CheckRequired. A Guid becomes its string form,
    ''' unless it is Guid.Empty, which becomes empty text so an unset key counts as not entered.
    ''' DBNull becomes "". Every other value is returned unchanged, and Trim in the caller converts
    ''' it to a string.
    ''' </summary>
    Private Function DBNullStr(tValue As Object) As Object
        If TypeOf tValue Is Guid Then
            If Not tValue Is DBNull.Value AndAlso CType(tValue, Guid) <> Guid.Empty Then
                Return tValue.ToString()
            Else
                Return String.Empty
            End If
        Else
            If tValue Is DBNull.Value Then
                Return ""
            Else
                Return tValue
            End If
        End If
    End Function

    ''' <summary>
    ''' Add Column to Grid View.
    ''' </summary>
    ''' <param name="GridView">Grid View.</param>
    ''' <param name="Caption">Caption.</param>
    ''' <param name="FieldName">Datasouce Field.</param>
    ''' <param name="Width">Column Width.</param>
    ''' <param name="Visible">Column Visibility.</param>
    ''' <param name="ColumnType">Column Data Type.</param>
    ''' <param name="Format">Column Format.</param>
    ''' <param name="SortMode">Column Sort Mode.</param>
    ''' <param name="Align">Column Align.</param>
    Friend Sub AddGridViewColumn(ByRef GridView As DevExpress.XtraGrid.Views.Grid.GridView, Caption As String,
                              FieldName As String, Width As Integer, Optional Visible As Boolean = True,
                              Optional ColumnType As Enumerators.ElreVexDataColumnType = Enumerators.ElreVexDataColumnType.Text,
                              Optional Format As String = "",
                              Optional SortMode As Enumerators.ElreVexDataSortType = Enumerators.ElreVexDataSortType.None,
                              Optional Align As Enumerators.ElreVexAlignType = Enumerators.ElreVexAlignType.Left)
        ' visindex starts at the number of columns already visible and is increased before it is
        ' assigned. For example, with 3 visible columns a new visible column gets VisibleIndex 4.
        Dim visindex = GridView.VisibleColumns.Count
        Dim Column = New DevExpress.XtraGrid.Columns.GridColumn()
        With Column
            .Caption = Caption
            .FieldName = FieldName
            .Width = Width
            .Visible = Visible
            ' A hidden column gets index -1 and is removed from the customization form, so the
            ' user cannot show it again at run time.
            If Visible = False Then
                .VisibleIndex = -1
                .OptionsColumn.ShowInCustomizationForm = False
            Else
                visindex += 1
                .VisibleIndex = visindex
            End If

            ' The alignment is applied to both the cell and the header. An Align value that
            ' matches none of these cases leaves the grid's default alignment in place.
            Select Case Align
                Case Enumerators.ElreVexAlignType.Left
                    .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
                Case Enumerators.ElreVexAlignType.Right
                    .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                Case Enumerators.ElreVexAlignType.Center
                    .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
            End Select

            ' These options are fixed for every column, whatever arguments are passed: no editing,
            ' no resizing and no filtering.
            .OptionsColumn.AllowEdit = False
            .OptionsColumn.FixedWidth = True
            .OptionsColumn.ReadOnly = True
            .OptionsFilter.AllowAutoFilter = False
            .OptionsFilter.AllowFilter = False
            ' The sort mode is always Default. Only SortOrder, set below, selects an initial sort
            ' direction.
            .SortMode = DevExpress.XtraGrid.ColumnSortMode.Default

            Select Case SortMode
                Case Enumerators.ElreVexDataSortType.None
                    .SortOrder = DevExpress.Data.ColumnSortOrder.None
                Case Enumerators.ElreVexDataSortType.Ascending
                    .SortOrder = DevExpress.Data.ColumnSortOrder.Ascending
                Case Enumerators.ElreVexDataSortType.Descending
                    .SortOrder = DevExpress.Data.ColumnSortOrder.Descending
            End Select

            ' Format is used only for the Date and Number types. A Text column keeps the grid's
            ' default display format.
            Select Case ColumnType
                Case Enumerators.ElreVexDataColumnType.Date
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
                    .DisplayFormat.FormatString = Format
                Case Enumerators.ElreVexDataColumnType.Number
                    .DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
                    .DisplayFormat.FormatString = Format
                    ' The footer sum wraps Format in a composite placeholder. For example, the
                    ' format "n2" gives the summary pattern "{0:n2}", so the total uses the same
                    ' number format as the cells.
                    .SummaryItem.SetSummary(DevExpress.Data.SummaryItemType.Sum, "{0:" & Format & "}")
                    .SummaryItem.FieldName = FieldName
                    .AppearanceCell.Options.UseTextOptions = True
                    ' For a Number column this overrides the Align argument: the cells and the
                    ' header are always right-aligned.
                    .AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                    .AppearanceHeader.Options.UseTextOptions = True
                    .AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
                Case Enumerators.ElreVexDataColumnType.Image
                    ' An image column is pinned to the left edge, so it stays in view while the
                    ' grid scrolls sideways.
                    .Fixed = DevExpress.XtraGrid.Columns.FixedStyle.Left
                    Dim PictureEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit =
                        New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
                    With PictureEdit
                        .Name = "PictureEdit"
                        .NullText = " "
                        ' The column's field value is expected to be image data stored as a byte
                        ' array. NullText of a single space shows blank cells instead of a caption
                        ' when there is no picture.
                        .PictureStoreMode = DevExpress.XtraEditors.Controls.PictureStoreMode.ByteArray
                        .ReadOnly = True
                        .ShowMenu = False
                        .UseParentBackground = True
                    End With
                    ' The repository item is registered with the GridControl before it is assigned
                    ' as the column's editor. A new item is created for each image column.
                    GridView.GridControl.RepositoryItems.Add(PictureEdit)
                    .ColumnEdit = PictureEdit
                ' A Text column needs no setup beyond the common options above.
                Case Enumerators.ElreVexDataColumnType.Text
            End Select
        End With
        ' The column is added only after all its properties are set, so it appears in the view
        ' fully configured.
        GridView.Columns.Add(Column)
    End Sub

    ''' <summary>
    ''' Get Table Name
    ''' </summary>
    ''' <param name="DataTableType">Data Table Type.</param>
    Public Function GetElreVexDataTableTitle(DataTableType As Enumerators.ElreVexDataTableType) As String

        ' Returns the user-facing caption for each table type. A value with no matching case
        ' returns an empty string, so callers should not rely on the caption being non-empty.
        Select Case DataTableType
            Case Enumerators.ElreVexDataTableType.Bank
                Return "Banke"
            Case Enumerators.ElreVexDataTableType.City
                Return "Mjesta"
            Case Enumerators.ElreVexDataTableType.Certificate
                Return "Certifikati"
            Case Enumerators.ElreVexDataTableType.ChargingDevice
                Return "Naplatni uređaji"
            Case Enumerators.ElreVexDataTableType.Company
                Return "Firme"
            Case Enumerators.ElreVexDataTableType.Conditioning
                Return "Kondicioniranje"
            Case Enumerators.ElreVexDataTableType.County
                Return "Regije"
            Case Enumerators.ElreVexDataTableType.Currency
                Return "Valute"
            Case Enumerators.ElreVexDataTableType.Country
                Return "Države"
            Case Enumerators.ElreVexDataTableType.Document
                Return "Dokumenti"
            Case Enumerators.ElreVexDataTableType.ExpertExam
                Return "Stručni ispit"
            Case Enumerators.ElreVexDataTableType.Equipment
                Return "Oprema"
            Case Enumerators.ElreVexDataTableType.EquipmentType
                Return "Vrsta opreme"
            Case Enumerators.ElreVexDataTableType.EquipmentCondition
                Return "Stanje opreme"
            Case Enumerators.ElreVexDataTableType.Language
                Return "Jezici"
            Case Enumerators.ElreVexDataTableType.Office
                Return "Poslovni prostori"
            Case Enumerators.ElreVexDataTableType.Partner
                Return "Partneri"
            Case Enumerators.ElreVexDataTableType.PaymentType
                Return "Naćini plaćanja"
            Case Enumerators.ElreVexDataTableType.Product
                Return "Proizvodi"
            Case Enumerators.ElreVexDataTableType.ProductColor
                Return "Boje proizvoda"
            Case Enumerators.ElreVexDataTableType.ProductPurpose
                Return "Namjena proizvoda"
            Case Enumerators.ElreVexDataTableType.ProductSize
                Return "Veličine proizvoda"
            Case Enumerators.ElreVexDataTableType.ProductType
                Return "Vrste proizvoda"
            Case Enumerators.ElreVexDataTableType.Report
                Return "Izvještaji"
            Case Enumerators.ElreVexDataTableType.Specialization
                Return "Specijalizacije"
            Case Enumerators.ElreVexDataTableType.Qualification
                Return "Kvalifikacije"
            Case Enumerators.ElreVexDataTableType.Tax
                Return "Porezi"
            Case Enumerators.ElreVexDataTableType.Transaction
                Return "Transakcije"
            Case Enumerators.ElreVexDataTableType.Unit
                Return "Jedinice mjere"
            Case Enumerators.ElreVexDataTableType.User
                Return "Djelatnici / korisnici"
            Case Enumerators.ElreVexDataTableType.Vehicle
                Return "Vozila"
            Case Enumerators.ElreVexDataTableType.VehicleBrand
                Return "Marka vozila"
            Case Enumerators.ElreVexDataTableType.VehicleCategory
                Return "Vrsta vozila"
            Case Enumerators.ElreVexDataTableType.VehicleCostType
                Return "Vrsta troška vozila"
            Case Enumerators.ElreVexDataTableType.Warehouse
                Return "Skladišta"
            Case Enumerators.ElreVexDataTableType.WorkPosition
                Return "Radne pozicije"

            Case Else
                Return ""

        End Select

    End Function

    ''' <summary>
    ''' Get Table Image
    ''' </summary>
    ''' <param name="DataTableType">Data Table Type.</param>
    ''' <param name="Large">Large or Small.</param>
    Public Function GetElreVexDataTableImage(DataTableType As Enumerators.ElreVexDataTableType, Optional Large As Boolean = True) As Image

        ' City returns the world image. Every other listed type, and any unlisted value through
        ' Case Else, returns the same disk image. The Large argument does not change which image
        ' is returned.
        Select Case DataTableType
            Case Enumerators.ElreVexDataTableType.Bank
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Certificate
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ChargingDevice
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Company
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.City
                Return My.Resources.world_32
            Case Enumerators.ElreVexDataTableType.Conditioning
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.County
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Currency
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Country
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Document
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ExpertExam
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Equipment
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.EquipmentType
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.EquipmentCondition
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Language
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Office
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Partner
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.PaymentType
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Product
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ProductColor
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ProductPurpose
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ProductSize
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.ProductType
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Report
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Specialization
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Qualification
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Tax
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Transaction
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.User
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Vehicle
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.VehicleBrand
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.VehicleCategory
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.VehicleCostType
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.Warehouse
                Return My.Resources.idisk_blue_32
            Case Enumerators.ElreVexDataTableType.WorkPosition
                Return My.Resources.idisk_blue_32

            Case Else
                Return My.Resources.idisk_blue_32
        End Select
    End Function

#Region " DateEdit RegEx "

    ''' <summary>
    ''' Returns standard .NET date/time format specifiers: d is short date, D is long date, G is
    ''' date with long time, g is date with short time, t is short time and T is long time. The
    ''' masks follow the current culture's patterns. An unknown value falls back to "d".
    ''' </summary>
    Public Function GetDateEditMask(DateFormatType As Enumerators.ElreVexDateFormatType) As String

        Select Case DateFormatType
            Case Enumerators.ElreVexDateFormatType.ShortDate
                Return "d"
            Case Enumerators.ElreVexDateFormatType.LongDate
                Return "D"
            Case Enumerators.ElreVexDateFormatType.DateAndLongTime
                Return "G"
            Case Enumerators.ElreVexDateFormatType.DateAndShortTime
                Return "g"
            Case Enumerators.ElreVexDateFormatType.ShortTime
                Return "t"
            Case Enumerators.ElreVexDateFormatType.LongTime
                Return "T"

            Case Else
                Return "d"

        End Select
    End Function

    ''' <summary>
    ''' Sets up the mask on a standalone DateEdit through its Properties. The caret advances to the
    ''' next date part as the user types, unfilled positions show "_", and the mask also serves as
    ''' the display format, so the value looks the same whether or not the editor has focus.
    ''' </summary>
    Public Sub SetDateEditRegex(C As DevExpress.XtraEditors.DateEdit, DateFormatType As Enumerators.ElreVexDateFormatType)
        With C.Properties.Mask
            .MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
            .EditMask = GetDateEditMask(DateFormatType)
            .PlaceHolder = "_"c
            .ShowPlaceHolders = True
            .UseMaskAsDisplayFormat = True
        End With
    End Sub

    ''' <summary>
    ''' Applies the same settings as the DateEdit overload to a repository item, which is used by
    ''' in-place grid editors. The two overloads need to stay identical so dates look the same in
    ''' forms and in grids.
    ''' </summary>
    Public Sub SetDateEditRegex(C As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit, DateFormatType As Enumerators.ElreVexDateFormatType)
        With C.Mask
            .MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
            .EditMask = GetDateEditMask(DateFormatType)
            .PlaceHolder = "_"c
            .ShowPlaceHolders = True
            .UseMaskAsDisplayFormat = True
        End With
    End Sub

#End Region

#Region " TextEdit RegEx "

    ''' <summary>
    ''' The email pattern needs a local part of word characters, dots or hyphens, then "@", an
    ''' optional list of dotted labels, a final label of 2–63 characters, and a top-level domain of
    ''' 2–4 letters. The phone pattern is digits or "+", then 2–15 digits or hyphens. For example,
    ''' "+1-555" matches: "+1" comes from the first class and "-555" from the second. Any other type
    ''' returns an empty mask.
    ''' </summary>
    Public Function GetTextEditMask(TextFormatType As Enumerators.ElreVexTextFormatType) As String

        Select Case TextFormatType
            Case Enumerators.ElreVexTextFormatType.Email
                Return "(\w|[\.\-])+@([\w\-]+\.)*(\w|[\-]){2,63}\.[a-zA-Z]{2,4}"
            Case Enumerators.ElreVexTextFormatType.PhoneNumber
                Return "[0-9\+]{1,}[0-9\-]{2,15}"
            Case Else
                Return String.Empty
        End Select
    End Function

    ''' <summary>
    ''' Applies a regex mask to a standalone TextEdit, with the pattern taken from GetTextEditMask.
    ''' </summary>
    Public Sub SetTextEditRegex(C As DevExpress.XtraEditors.TextEdit, TextFormatType As Enumerators.ElreVexTextFormatType)
        With C.Properties.Mask
            ' The Text type turns masking off; GetTextEditMask returns an empty mask for it.
            If TextFormatType = Enumerators.ElreVexTextFormatType.Text Then
                .MaskType = DevExpress.XtraEditors.Mask.MaskType.None
            Else
                .MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
            End If
            .EditMask = GetTextEditMask(TextFormatType)
            ' The placeholder and display settings are applied even when the mask type is None.
            ' They take effect only when a regex mask is active.
            .PlaceHolder = "_"c
            .ShowPlaceHolders = True
            .UseMaskAsDisplayFormat = True
        End With
    End Sub

#End Region


End Module
