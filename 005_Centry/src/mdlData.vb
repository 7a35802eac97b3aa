''' <summary>
''' Opens the form that creates a new master-data record of a chosen kind. NewCentryData maps a
''' DataObjectType value to a fresh instance of the matching form and passes it to EditRecord,
''' returning EditRecord's Long? result to the caller. Workflow is the one kind handled differently:
''' the new form is attached to the caller's ParentForm and that form's NewItem runs instead, so the
''' function returns Nothing. Any exception is reported through Message and also yields Nothing, so
''' Nothing reaches callers both on that path and on failure.
''' </summary>
Module mdlData

    ''' <summary>
    ''' Creazione nuovo anagrafica (generica)
    ''' </summary>
    ''' <param name="ObjectType"></param>
    ''' <param name="ParentForm"></param>
    ''' <returns></returns>
    Public Function NewCentryData(ObjectType As DataObjectType, Optional ParentForm As Object = Nothing) As Long?

        ' The Try covers the form construction, the late-bound ParentForm calls and EditRecord, so
        ' an error in any of them ends in the Catch below.
        Try

            ' Stays Nothing until a Case assigns a form; an ObjectType with no Case here leaves it
            ' Nothing, and that Nothing is what EditRecord receives.
            Dim ObjectForm As Object = Nothing
            ' Cleared only by the Workflow case, whose editing is driven by ParentForm rather than
            ' by EditRecord.
            Dim ExecuteNew As Boolean = True

            ' Each Case only builds the form; opening it and saving the record happen afterwards
            ' in a single place, EditRecord.
            Select Case ObjectType
                Case DataObjectType.Action
                    ObjectForm = New frmAction
                Case DataObjectType.AssetsType
                    ObjectForm = New frmAssetsType
                Case DataObjectType.BidRejectionReason
                    ObjectForm = New frmBidRejectionReason
                Case DataObjectType.BusinessSpace
                    ObjectForm = New frmBusinessSpace
                Case DataObjectType.BidRejectionStrategy
                    ObjectForm = New frmBidRejectionStrategy
                Case DataObjectType.CalendarAction
                    ObjectForm = New frmCalendarAction
                Case DataObjectType.ChildrenStatus
                    ObjectForm = New frmChildrenStatus
                Case DataObjectType.City
                    ObjectForm = New frmCity
                Case DataObjectType.CompanyStatus
                    ObjectForm = New frmCompanyStatus
                Case DataObjectType.CompanyType
                    ObjectForm = New frmCompanyType
                Case DataObjectType.ContactingStatus
                    ObjectForm = New frmContactingStatus
                Case DataObjectType.ContactResult
                    ObjectForm = New frmContactResult
                Case DataObjectType.ContactStrategy
                    ObjectForm = New frmContactStrategy
                Case DataObjectType.ContentType
                    ObjectForm = New frmContentType
                Case DataObjectType.Country
                    ObjectForm = New frmCountry
                Case DataObjectType.County
                    ObjectForm = New frmCounty
                Case DataObjectType.Currency
                    ObjectForm = New frmCurrency
                Case DataObjectType.DebtorPosition
                    ObjectForm = New frmDebtorPosition
                Case DataObjectType.DebtorStatus
                    ObjectForm = New frmDebtorStatus
                Case DataObjectType.DocumentationType
                    ObjectForm = New frmDocumentationType
                Case DataObjectType.DocumentType
                    ObjectForm = New frmDocumentType
                Case DataObjectType.EducationalStatus
                    ObjectForm = New frmEducationalStatus
                Case DataObjectType.EmploymentStatus
                    ObjectForm = New frmEmploymentStatus
                Case DataObjectType.Entity
                    ObjectForm = New frmEntity
                Case DataObjectType.Group
                    ObjectForm = New frmGroup
                Case DataObjectType.ImportanceStatus
                    ObjectForm = New frmImportanceStatus
                Case DataObjectType.ImplementationActivity
                    ObjectForm = New frmImplementationActivity
                Case DataObjectType.InactivityReason
                    ObjectForm = New frmInactivityReason
                Case DataObjectType.Interest
                    ObjectForm = New frmInterest
                Case DataObjectType.InterestException
                    ObjectForm = New frmInterestException
                Case DataObjectType.InvoiceType
                    ObjectForm = New frmInvoiceType
                Case DataObjectType.MaritalStatus
                    ObjectForm = New frmMaritalStatus
                Case DataObjectType.MeasurementUnit
                    ObjectForm = New frmMeasurementUnit
                Case DataObjectType.Organization
                    ObjectForm = New frmOrganization
                Case DataObjectType.PersonBehavior
                    ObjectForm = New frmPersonBehavior
                Case DataObjectType.PaymentDevice
                    ObjectForm = New frmPaymentDevice
                Case DataObjectType.PaymentType
                    ObjectForm = New frmPaymentType
                Case DataObjectType.PersonType
                    ObjectForm = New frmPersonType
                Case DataObjectType.PhoneBook
                    ObjectForm = New frmPhoneBook
                Case DataObjectType.RealEstateType
                    ObjectForm = New frmRealEstateType
                Case DataObjectType.SettlementType
                    ObjectForm = New frmSettlementType
                Case DataObjectType.SIPAccount
                    ObjectForm = New frmSIPAccount
                Case DataObjectType.StatisticsAnalysisTemplate
                    ' StatisticsAnalysisTemplate is the one case whose form name differs from the
                    ' enum member: it opens frmAnalysisBITemplate.
                    ObjectForm = New frmAnalysisBITemplate
                Case DataObjectType.Status
                    ObjectForm = New frmStatus
                Case DataObjectType.SurveyContactResult
                    ObjectForm = New frmSurveyContactResult

                    'Tariffe
                Case DataObjectType.Tariff
                    ' The three tariff kinds (tariff, calculation type, calculation head) each
                    ' have their own form, like every other kind.
                    ObjectForm = New frmTariff
                Case DataObjectType.TariffCalculationType
                    ObjectForm = New frmTariffCalculationType
                Case DataObjectType.TariffCalculationHead
                    ObjectForm = New frmTariffCalculationHead

                Case DataObjectType.Tax
                    ObjectForm = New frmTax
                Case DataObjectType.User
                    ObjectForm = New frmUser
                Case DataObjectType.UserStatus
                    ObjectForm = New frmUserStatus
                Case DataObjectType.VehicleType
                    ObjectForm = New frmVehicleType
                Case DataObjectType.Workflow
                    ' Setting this stops the EditRecord call after the Select, so this path ends
                    ' at Return Nothing whatever NewItem does.
                    ExecuteNew = False
                    ' ParentForm is late-bound here and must expose ElreVexEditFormReference and
                    ' NewItem. If it is omitted, the call fails on Nothing and the Catch returns
                    ' Nothing.
                    ParentForm.ElreVexEditFormReference = New frmWorkflow
                    ParentForm.NewItem()
                Case DataObjectType.Work
                    ObjectForm = New frmWork
            End Select
            ' Reached for every kind except Workflow, with ObjectForm set by the matching Case.
            If ExecuteNew Then
                ' The Long? from EditRecord is returned unchanged, so whatever EditRecord reports
                ' for the edited form is what the caller sees.
                Return EditRecord(ObjectForm)
            End If
            ' Only the Workflow path gets here; ParentForm owns the new item, and this function
            ' reports no id for it.
            Return Nothing
        Catch ex As Exception
            ' Message shows the error, so callers only receive Nothing and never the exception.
            Message(ex)
            Return Nothing
        End Try

    End Function

End Module
