Imports ObdaBex.Database


''' <summary>
''' Defines the ordered list of SQL Server schema and data changes for the application, and shows
''' the upgrade dialog when some of them still have to run. CreateDatabaseUpgradeStructure builds
''' every UpdateGroup in a fixed sequence. Each group holds UpdateItem commands whose order matters,
''' because later commands use tables, columns, constraints and views that earlier ones create. The
''' method sends all groups to the DatabaseVersionCheck procedure and passes the returned table to
''' GroupsStillToRun, which maps each returned id back to its group. CheckDatabaseUpgrade starts
''' this and opens frmDatabaseUpgrade with the result, but only when at least one group comes back.
''' </summary>
Public Class DatabaseUpdater

#Region " PUBLIC INTERFACE "

    ''' <summary>
    ''' Entry point for the upgrade check. It builds the full group list, lets the server pick the
    ''' groups that still apply, and opens the dialog only when that answer is a non-empty list.
    ''' When CreateDatabaseUpgradeStructure returns Nothing or an empty list, nothing is shown, so
    ''' calling this on an up-to-date database has no visible effect.
    ''' </summary>
    Public Sub CheckDatabaseUpgrade()
        Dim groupList As List(Of UpdateGroup) = CreateDatabaseUpgradeStructure()
        ' AndAlso short-circuits, so Count is read only after the Nothing test has passed;
        ' evaluating Count on a Nothing list would throw a NullReferenceException.
        If Not groupList Is Nothing AndAlso groupList.Count > 0 Then
            Dim frmUpdate As New frmDatabaseUpgrade
            ' The pending groups are handed over through UpgradeGroupList before ShowDialog is
            ' called, so the form already holds the list when it opens.
            frmUpdate.UpgradeGroupList = groupList
            ' ShowDialog blocks until the user closes the upgrade form, so CheckDatabaseUpgrade
            ' does not return while the dialog is open.
            frmUpdate.ShowDialog()
        End If
    End Sub
#End Region

#Region "DATABASE UPGRADE STRUCTURE"
    ''' <summary>
    ''' Builds every known upgrade group in one fixed order and returns the groups the server
    ''' reports as still pending. Groups are appended in the order they are written, and later
    ''' groups depend on earlier ones. For example, the vwDocument change that reads dt.code needs
    ''' both the Document_type table and its code column, which the two groups before it create. New
    ''' groups therefore belong at the end, each with a fresh id, directly before the version check
    ''' at the bottom.
    ''' </summary>
    Public Function CreateDatabaseUpgradeStructure() As List(Of UpdateGroup)
        ' Holds the groups in creation order. The same list is sent as the GroupIdList parameter
        ' and then searched by GroupsStillToRun to turn returned ids back into groups.
        Dim fullUpdateList As New List(Of UpdateGroup)
        ' One variable is reused for every group: each block assigns a New UpdateGroup before
        ' adding its items, then appends it to fullUpdateList.
        Dim updateGroup As UpdateGroup = Nothing
        ' Carriage return plus line feed, placed between the pieces of multi-line SQL. The line
        ' breaks matter wherever a statement contains a '--' comment, as in the CreateProject and
        ' FindPersonByNumber bodies. There, each break ends the comment; without it, everything
        ' after '--' would become part of the comment and the procedure text would be cut short.
        Dim lnChar As String = vbCrLf
    
        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("BD26A279-BCED-4E4D-B800-B073B2C4966F")
        ' First group: the Document_type lookup table. The table must exist before its default
        ' constraints on time_stamp, active and guid are attached. It must also exist before
        ' Document gets its document_type_id column and the foreign key pointing at
        ' Document_type.id. The id column is an IDENTITY clustered primary key, which gives that
        ' foreign key a unique target.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Document_type](" & lnChar &
                                                              "	[id] [bigint] IDENTITY(1,1) NOT NULL," & lnChar &
                                                              "	[time_stamp] [datetime] NULL," & lnChar &
                                                              "	[name] [nvarchar](200) NOT NULL," & lnChar &
                                                              "	[description] [nvarchar](4000) NULL," & lnChar &
                                                              "	[active] [bit] NULL," & lnChar &
                                                              "	[guid] [uniqueidentifier] NOT NULL," & lnChar &
                                                              "CONSTRAINT [PK_Document_type] PRIMARY KEY CLUSTERED ([id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_type] ADD  CONSTRAINT [DF_Document_type_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_type] ADD  CONSTRAINT [DF_Document_type_active]  DEFAULT ((1)) FOR [active]"})
        ' guid is NOT NULL, so an insert that leaves it out relies on this newid() default;
        ' time_stamp and active are nullable and get getdate() and 1 only when omitted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_type] ADD  CONSTRAINT [DF_Document_type_guid]  DEFAULT (newid()) FOR [guid]"})
        ' document_type_id is added as a nullable column, so existing Document rows stay valid
        ' with NULL and need no backfill before the foreign key on the next line is created.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.[Document] ADD document_type_id bigint NULL"})
        ' With ON DELETE NO ACTION, a Document_type row that any document still references cannot
        ' be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.[Document] ADD CONSTRAINT FK_Document_Document_Type FOREIGN KEY (document_type_id) REFERENCES dbo.Document_type (id) ON UPDATE NO ACTION ON DELETE NO ACTION "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("D23FACC6-9BD3-47AB-A392-32FA5DFF7069")
        ' Adds an optional short code to Document_type. Because it is a separate group from the
        ' table creation, a database that already ran the first group still receives the column.
        ' The vwDocument definition in the next group reads dt.code and depends on it.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Document_type ADD code nvarchar(20) NULL"})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("080E80CC-CC3F-44C0-8BE6-6A6C0526B509")
        ' Redefines vwDocument to expose document_type_id together with the type's name and code.
        ' Document is reached through RIGHT OUTER JOINs from Organization and Project, so every
        ' document appears even when it has no project or organization. Each lookup is a LEFT
        ' join, so a missing lookup gives NULL names instead of dropping the row. Amounts come
        ' from three per-document aggregates: doc_tran over active Document_transaction rows,
        ' payment over Document_payment, and settlement over Document_person rows with locked_debt
        ' = 1.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER VIEW [dbo].[vwDocument] AS " & lnChar &
"SELECT d.id, d.project_id, d.time_stamp, d.lock_start, d.lock_user, d.active, d.text1, d.text2, d.text3, d.text4, d.text5, d.text6, d.text7, d.text8, d.text9, d.text10, d.num1, d.num2, d.num3, d.num4, d.num5, d.num6, d.num7, d.num8, d.num9,  " & lnChar &
"d.num10, d.date1, d.date2, d.date3, d.date4, d.date5, d.date6, d.date7, d.date8, d.date9, d.date10, d.bit1, d.bit2, d.bit3, d.bit4, d.bit5, d.bit6, d.bit7, d.bit8, d.bit9, d.bit10, d.source_id, p.name AS project_name,  " & lnChar &
"a.name AS action_name, stat.name AS status_name, d.action_id, d.status_id, p.partner_id, e.name AS partner_name, d.internal_number, d.midfielder_number, d.case_number, d.interest_date, d.additional_earnings_preview,  " & lnChar &
"d.real_estate_preview, d.movable_property_preview, d.leadership_preview, d.assets_preview, d.account_preview, d.legal_case_number, d.file_path, d.case_id, d.takeover_date, d.email_preview, d.phone_preview,  " & lnChar &
"d.cell_phone_preview, d.fax_preview, d.print_date, d.status_date, doc_tran.debt_total, doc_tran.debt_interest, settlement.settlement_amount, doc_tran.debt_main, payment.amount AS payment_total, doc_tran.payment_main,  " & lnChar &
"doc_tran.payment_interest, ISNULL(doc_tran.debt_total, 0) - ISNULL(payment.amount, 0) AS balance, d.workflow_item_id, d.minimum_payment, p.workflow_id, wi.name AS workflow_item_name, d.person_name_preview,  " & lnChar &
"d.person_address_preview, d.person_city_preview, d.person_zip_preview, d.person_id_number_preview, d.person_id_number2_preview, d.responsible_preview, d.currency_id, d.contact_strategy_id, d.guid,  " & lnChar &
"cs.name AS contact_strategy_name, d.implementation_activity_id, ia.name AS implementation_activity_name, p.call_center_survey_only, p.call_center_survey_person_data, p.survey_max_count, p.survey_finished_count,  " & lnChar &
"d.survey_finished_preview, d.survey_canceled_preview, d.survey_contact_result_preview_id, scr.name AS survey_contact_result_name, d.last_action_date_preview, p.organization_id, org.name AS organization_name, " & lnChar &
"d.document_type_id, dt.name AS document_type_name, dt.code AS document_type_code " & lnChar &
"FROM  dbo.Organization AS org RIGHT OUTER JOIN " & lnChar &
"dbo.Project AS p ON org.id = p.organization_id RIGHT OUTER JOIN " & lnChar &
"dbo.[Document] AS d LEFT OUTER JOIN " & lnChar &
"dbo.Survey_contact_result AS scr ON d.survey_contact_result_preview_id = scr.id LEFT OUTER JOIN " & lnChar &
"dbo.Implementation_activity AS ia ON d.implementation_activity_id = ia.id LEFT OUTER JOIN " & lnChar &
"dbo.Document_type AS dt ON d.document_type_id = dt.id LEFT OUTER JOIN " & lnChar &
"dbo.Contact_Strategy AS cs ON d.contact_strategy_id = cs.id LEFT OUTER JOIN " & lnChar &
"dbo.Workflow_item AS wi ON d.workflow_item_id = wi.id LEFT OUTER JOIN " & lnChar &
"dbo.Status AS stat ON d.status_id = stat.id LEFT OUTER JOIN " & lnChar &
"dbo.Action AS a ON d.action_id = a.id ON p.id = d.project_id LEFT OUTER JOIN " & lnChar &
"dbo.Entity AS e ON p.partner_id = e.id LEFT OUTER JOIN " & lnChar &
"    (SELECT SUM((1 - dug_pot) * amount) AS debt_total, SUM(CASE WHEN transaction_type = 'G' AND dug_pot = 0 THEN amount ELSE 0 END) AS debt_main, SUM(CASE WHEN transaction_type = 'K' AND dug_pot = 0 THEN amount ELSE 0 END) AS debt_interest, SUM(dug_pot * amount) AS payment_total, SUM(CASE WHEN transaction_type = 'G' AND dug_pot = 1 THEN amount ELSE 0 END) AS payment_main,  " & lnChar &
"    SUM(CASE WHEN transaction_type = 'K' AND dug_pot = 1 THEN amount ELSE 0 END) AS payment_interest, document_id  " & lnChar &
"	FROM dbo.Document_transaction WHERE (ISNULL(active, 0) = 1) " & lnChar &
"    GROUP BY document_id) AS doc_tran ON doc_tran.document_id = d.id LEFT OUTER JOIN " & lnChar &
"    (SELECT SUM(amount) AS amount, document_id FROM dbo.Document_payment GROUP BY document_id) AS payment ON payment.document_id = d.id LEFT OUTER JOIN " & lnChar &
"    (SELECT SUM(settlement_amount) AS settlement_amount, document_id FROM dbo.Document_person WHERE (ISNULL(locked_debt, 0) = 1) GROUP BY document_id) AS settlement ON settlement.document_id = d.id "})
        ' In the view above, dug_pot marks each transaction as debt (0) or payment (1): debt_total
        ' is SUM((1 - dug_pot) * amount) and payment_total is SUM(dug_pot * amount). Take active
        ' rows G/0/100, K/0/20 and G/1/30. They give debt_total 120, debt_main 100, debt_interest
        ' 20 and payment_main 30. balance subtracts the Document_payment sum, not payment_total:
        ' with payments of 50 it is 120 - 50 = 70. ISNULL turns a missing side into 0.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("6083389E-6F29-491C-9247-7B9A08FECB93")
        ' Creates the three tariff calculation tables in dependency order. The type comes first,
        ' then the head, which carries tariff_calculation_type_id and a start_date. Last come the
        ' body rows, which hold value_from, value_to and amount for one head. All three tables
        ' exist before the two foreign keys at the end of the group are added, because each key
        ' needs its referenced table.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Tariff_calculation_type]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[name] [varchar](100) NOT NULL, " & lnChar &
"	[code] [varchar](20) NULL, " & lnChar &
"	[description] [varchar](1000) NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
" CONSTRAINT [PK_Tariff_calculation_type] PRIMARY KEY CLUSTERED ([id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff_calculation_type] ADD  CONSTRAINT [DF_Tariff_calculation_type_time_stamp]  DEFAULT (getdate()) FOR [time_stamp] "})
        ' guid is nullable on this table, so the newid() default applies only when an insert omits
        ' the column; an explicit NULL is stored as NULL.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff_calculation_type] ADD  CONSTRAINT [DF_Tariff_calculation_type_guid]  DEFAULT (newid()) FOR [guid] "})

        ' start_date is NOT NULL and has no default, so every insert into the head table must
        ' supply it; name is required too, while code, description and the calculation type are
        ' optional.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Tariff_calculation_head]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[start_date] [datetime] NOT NULL, " & lnChar &
"	[name] [nvarchar](200) NOT NULL, " & lnChar &
"	[code] [nvarchar](20) NULL, " & lnChar &
"	[description] [nvarchar](1000) NULL, " & lnChar &
"	[tariff_calculation_type_id] [bigint] NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
" CONSTRAINT [PK_Tariff_calculation_head] PRIMARY KEY CLUSTERED ([id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff_calculation_head] ADD  CONSTRAINT [DF_Tariff_calculation_head_time_stamp] DEFAULT (getdate()) FOR [time_stamp] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff_calculation_head] ADD  CONSTRAINT [DF_Tariff_calculation_head_guid]  DEFAULT (newid()) FOR [guid] "})

        ' Body rows describe value ranges under one head. tariff_calculation_head_id is NOT NULL,
        ' so every body row must name a head. value_from, value_to and amount use numeric(12, 2),
        ' which allows ten digits before the decimal point, up to 9999999999.99.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Tariff_calculation_body]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[tariff_calculation_head_id] [bigint] NOT NULL, " & lnChar &
"	[value_from] [numeric](12, 2) NOT NULL, " & lnChar &
"	[value_to] [numeric](12, 2) NOT NULL, " & lnChar &
"	[amount] [numeric](12, 2) NOT NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
" CONSTRAINT [PK_Tariff_calculation_body] PRIMARY KEY CLUSTERED ([id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        ' Only the time_stamp default is attached to the body table in this group; its guid
        ' default is added in group B5CCA905.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff_calculation_body] ADD CONSTRAINT [DF_Table_1_time_stamp]  DEFAULT (getdate()) FOR [time_stamp] "})

        ' Head-to-type link. tariff_calculation_type_id is nullable, so heads without a
        ' calculation type remain allowed, and a type that any head uses cannot be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_head ADD CONSTRAINT " & lnChar &
"FK_Tariff_calculation_head_Tariff_calculation_type FOREIGN KEY (tariff_calculation_type_id) REFERENCES dbo.Tariff_calculation_type (id) ON UPDATE  NO ACTION  ON DELETE  NO ACTION "})
        ' Head link for body rows. Together with the NOT NULL column, it guarantees that every
        ' body row belongs to an existing head and that a head with body rows cannot be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_body ADD CONSTRAINT " & lnChar &
"FK_Tariff_calculation_body_Tariff_calculation_head FOREIGN KEY (tariff_calculation_head_id) REFERENCES dbo.Tariff_calculation_head (id) ON UPDATE  NO ACTION ON DELETE  NO ACTION "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("B5CCA905-95BA-4B69-AEB6-934A275AB1D9")
        ' Adds active flags to the head and type tables after their creation group. Each column is
        ' created nullable, and its default constraint is added in a separate statement. Existing
        ' rows therefore keep NULL, while rows inserted later get 1.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_head ADD active bit NULL "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_head ADD CONSTRAINT DF_Tariff_calculation_head_active DEFAULT 1 FOR active "})

        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_type ADD active bit NULL "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_type ADD CONSTRAINT DF_Tariff_calculation_type_active DEFAULT 1 FOR active "})

        ' Gives the body table's guid column the same newid() default the head and type tables
        ' received when they were created.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Tariff_calculation_body ADD CONSTRAINT DF_Tariff_calculation_body_guid DEFAULT newid() FOR guid "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("C610A470-283E-4FAA-91A3-F0FCFB02F96B")
        ' Creates Tariff, the priced item that document tariff lines refer to. tariff_type is a
        ' single NOT NULL character whose codes are recorded by the MS_Description property at the
        ' end of the group. tariff_calculation_type_id optionally points at a calculation type.
        ' The foreign keys need Currency, Tax and Tariff_calculation_type to exist;
        ' Tariff_calculation_type comes from group 6083389E.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Tariff]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[name] [nvarchar](250) NOT NULL, " & lnChar &
"	[additional_name] [nvarchar](250) NULL, " & lnChar &
"	[code] [nvarchar](20) NULL, " & lnChar &
"	[description] [nvarchar](1000) NULL, " & lnChar &
"	[tax_id] [bigint] NULL, " & lnChar &
"	[currency_id] [bigint] NULL, " & lnChar &
"	[tariff_type] [nvarchar](1) NOT NULL, " & lnChar &
"  [amount] [numeric](12, 2) NULL, " & lnChar &
"	[tariff_calculation_type_id] [bigint] NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
"	[active] [bit] NULL, " & lnChar &
" CONSTRAINT [PK_Tariff] PRIMARY KEY CLUSTERED ([id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] ADD  CONSTRAINT [DF_Tariff_time_stamp]  DEFAULT (getdate()) FOR [time_stamp] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] ADD  CONSTRAINT [DF_Tariff_guid]  DEFAULT (newid()) FOR [guid] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] ADD  CONSTRAINT [DF_Tariff_active]  DEFAULT ((1)) FOR [active] "})
        ' WITH CHECK makes SQL Server validate existing rows against the new foreign key while
        ' adding it, and the following CHECK CONSTRAINT statement enables the constraint. The same
        ' pair is repeated below for the calculation type and tax keys.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff]  WITH CHECK ADD  CONSTRAINT [FK_Tariff_Currency] FOREIGN KEY([currency_id]) REFERENCES [dbo].[Currency] ([id]) "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] CHECK CONSTRAINT [FK_Tariff_Currency] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff]  WITH CHECK ADD  CONSTRAINT [FK_Tariff_Tariff_calculation_type] FOREIGN KEY([tariff_calculation_type_id]) REFERENCES [dbo].[Tariff_calculation_type] ([id]) "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] CHECK CONSTRAINT [FK_Tariff_Tariff_calculation_type] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff]  WITH CHECK ADD  CONSTRAINT [FK_Tariff_Tax] FOREIGN KEY([tax_id]) REFERENCES [dbo].[Tax] ([id]) "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Tariff] CHECK CONSTRAINT [FK_Tariff_Tax] "})
        ' Stores the tariff_type codes as the column's MS_Description extended property through
        ' sys.sp_addextendedproperty. This only documents the codes; nothing in the database
        ' checks that stored values are one of them.
        updateGroup.Items.Add(New UpdateItem With {.Command = "EXEC sys.sp_addextendedproperty @name=N'MS_Description', @value=N'A = Amount; C = Calculation Table' , @level0type=N'SCHEMA',@level0name=N'dbo', @level1type=N'TABLE',@level1name=N'Tariff', @level2type=N'COLUMN',@level2name=N'tariff_type' "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("D040251C-DC96-4AC8-93B7-C748B82B0510")
        ' Creates Document_Tariff, the tariff lines charged on a document. Each line holds
        ' quantity, price, amount, tax rate and tax amount, plus an optional invoice_head_id once
        ' it is invoiced. For quantity, price, amount and guid, the defaults below fill in omitted
        ' values. document_id, tariff_date and tax_amount are NOT NULL with no default, so every
        ' insert must supply them.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Document_Tariff]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[document_id] [bigint] NOT NULL, " & lnChar &
"	[document_person_id] [bigint] NULL, " & lnChar &
"	[tariff_date] [datetime] NOT NULL, " & lnChar &
"	[tariff_id] [bigint] NULL, " & lnChar &
"	[name] [nvarchar](500) NULL, " & lnChar &
"	[currency_id] [bigint] NULL, " & lnChar &
"	[quantity] [numeric](15, 2) NOT NULL, " & lnChar &
"	[price] [numeric](18, 2) NOT NULL, " & lnChar &
"	[amount] [numeric](18, 2) NOT NULL, " & lnChar &
"	[tax_id] [bigint] NULL, " & lnChar &
"	[tax_rate] [numeric](6, 2) NULL, " & lnChar &
"	[tax_amount] [numeric](18, 2) NOT NULL, " & lnChar &
"	[guid] [uniqueidentifier] NOT NULL, " & lnChar &
"	[for_calculation] [bit] NULL, " & lnChar &
"	[invoice_head_id] [bigint] NULL) ON [PRIMARY] "})
        ' Defaults of 0 let an insert omit quantity, price, amount and tax_rate; for the NOT NULL
        ' quantity, price and amount columns, this default is what keeps such an insert valid.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_quantity]  DEFAULT ((0)) FOR [quantity]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_price]  DEFAULT ((0)) FOR [price]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_amount]  DEFAULT ((0)) FOR [amount]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_tax_rate]  DEFAULT ((0)) FOR [tax_rate]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_guid]  DEFAULT (newid()) FOR [guid]"})
        ' for_calculation defaults to 1. Later versions of vwDocument add the amount plus tax of
        ' lines with for_calculation = 1 to the document's debt, so a line inserted without this
        ' column counts toward that debt.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] ADD  CONSTRAINT [DF_Document_Tariff_for_calculation]  DEFAULT ((1)) FOR [for_calculation]"})
        ' Link to Invoice_head. The vwDocument version in group 67AAD8C3 counts a line as invoiced
        ' when invoice_head_id is neither NULL nor 0, and as uninvoiced otherwise.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff]  WITH CHECK ADD  CONSTRAINT [FK_Document_Tariff_Invoice_head] FOREIGN KEY([invoice_head_id]) REFERENCES [dbo].[Invoice_head] ([id])"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] CHECK CONSTRAINT [FK_Document_Tariff_Invoice_head]"})
        ' Tax link for lines: tax_id may be NULL, but a non-NULL value must exist in Tax, and a
        ' tax used by any line cannot be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff]  WITH CHECK ADD  CONSTRAINT [FK_Document_Tariff_Tax] FOREIGN KEY([tax_id]) REFERENCES [dbo].[Tax] ([id])"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Document_Tariff] CHECK CONSTRAINT [FK_Document_Tariff_Tax]"})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("CA2EBEA0-8A4D-43B1-B2F2-8AE1FDD54540")
        ' Adds the remaining Document_Tariff keys in a separate group; the Tariff key needs the
        ' table from group C610A470. With NO ACTION, a tariff, currency or document that still has
        ' lines cannot be deleted. This is why DeleteCase removes Document_Tariff rows before it
        ' deletes the Document row.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Document_Tariff ADD CONSTRAINT FK_Document_Tariff_Tariff FOREIGN KEY (tariff_id) REFERENCES dbo.Tariff (id) ON UPDATE NO ACTION ON DELETE NO ACTION "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Document_Tariff ADD CONSTRAINT FK_Document_Tariff_Currency FOREIGN KEY (currency_id) REFERENCES dbo.Currency (id) ON UPDATE NO ACTION ON DELETE NO ACTION "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Document_Tariff ADD CONSTRAINT FK_Document_Tariff_Document FOREIGN KEY (document_id) REFERENCES dbo.[Document] (id) ON UPDATE NO ACTION ON DELETE NO ACTION "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("30E81A16-309F-4C30-80D9-336394ACAE5C")
        ' Creates vwDocumentTariff: each Document_Tariff line with its tax and currency names,
        ' plus the invoice date and number when the line is invoiced. total is amount +
        ' tax_amount. Both columns are NOT NULL, so total is never NULL; for amount 100 and
        ' tax_amount 25 it is 125. All joins are LEFT, so lines without an invoice, currency, tax
        ' or tariff still appear.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE VIEW [dbo].[vwDocumentTariff] AS " & lnChar &
" SELECT dt.id, dt.time_stamp, dt.document_id, dt.document_person_id, dt.tariff_date, dt.tariff_id, dt.name, dt.currency_id, dt.quantity, dt.price, dt.amount, dt.tax_id, dt.tax_rate, dt.tax_amount, dt.guid,  " & lnChar &
" dt.for_calculation, dt.invoice_head_id, tx.name AS tax_name, cur.name AS currency_name, ih.invoice_date, ih.invoice_number, dt.amount + dt.tax_amount AS total " & lnChar &
" FROM dbo.Document_Tariff AS dt LEFT OUTER JOIN dbo.Invoice_head AS ih ON dt.invoice_head_id = ih.id LEFT OUTER JOIN " & lnChar &
" dbo.Currency AS cur ON dt.currency_id = cur.id LEFT OUTER JOIN " & lnChar &
" dbo.Tax AS tx ON dt.tax_id = tx.id LEFT OUTER JOIN " & lnChar &
" dbo.Tariff AS t ON dt.tariff_id = t.id "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("26F4E0B3-310D-4896-A5D5-7296971F3896")
        ' Adds document_tariff_id to invoice_body as a nullable bigint; existing invoice_body rows
        ' get NULL.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE invoice_body ADD document_tariff_id bigint;"})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("89E01B61-D601-4495-9698-BAA9277417AB")
        ' Replaces the line name with ISNULL(t.name, dt.name). When the line references a Tariff,
        ' the view shows the tariff's current name; otherwise it shows the name stored on the
        ' line. For a tariff named 'Fee' and a line name 'Fee old', the view shows 'Fee'. A
        ' free-text line without tariff_id shows its own name.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER VIEW [dbo].[vwDocumentTariff] AS " & lnChar &
" SELECT dt.id, dt.time_stamp, dt.document_id, dt.document_person_id, dt.tariff_date, dt.tariff_id, ISNULL(t.name,dt.name) AS name, dt.currency_id, dt.quantity, dt.price, dt.amount, dt.tax_id, dt.tax_rate, dt.tax_amount, dt.guid,  " & lnChar &
" dt.for_calculation, dt.invoice_head_id, tx.name AS tax_name, cur.name AS currency_name, ih.invoice_date, ih.invoice_number, dt.amount + dt.tax_amount AS total " & lnChar &
" FROM dbo.Document_Tariff AS dt LEFT OUTER JOIN dbo.Invoice_head AS ih ON dt.invoice_head_id = ih.id LEFT OUTER JOIN " & lnChar &
" dbo.Currency AS cur ON dt.currency_id = cur.id LEFT OUTER JOIN " & lnChar &
" dbo.Tax AS tx ON dt.tax_id = tx.id LEFT OUTER JOIN " & lnChar &
" dbo.Tariff AS t ON dt.tariff_id = t.id "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("5833499D-D747-402B-80C2-BDC09BBD97D6")
        ' Adds four nullable payment columns to Document_transaction in one ALTER, so existing
        ' rows get NULL. The nonclustered index on payment_entity_id serves lookups and joins on
        ' that column. The foreign key to Entity comes after both the column and the index exist.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD payment_reference_number nvarchar(50) NULL, payment_model nvarchar(5) NULL, payment_iban nvarchar(30) NULL, payment_entity_id bigint NULL"))
        updateGroup.Items.Add(New UpdateItem("CREATE NONCLUSTERED INDEX IX_Document_transaction_payment_entity_id ON dbo.Document_transaction (payment_entity_id) WITH (STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD CONSTRAINT FK_Document_transaction_Entity FOREIGN KEY (payment_entity_id) REFERENCES dbo.Entity (id) ON UPDATE NO ACTION ON DELETE NO ACTION "))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("99A4E7D4-9B6E-4314-87ED-B966CDBB5062")
        ' Adds payment_date to Document_Tariff and, in the same group, redefines vwDocumentTariff
        ' to expose it. The view change must come after the column is added, because ALTER VIEW
        ' fails on an unknown column.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_Tariff ADD payment_date datetime NULL"))
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER VIEW [dbo].[vwDocumentTariff] AS " & lnChar &
" SELECT dt.id, dt.time_stamp, dt.document_id, dt.document_person_id, dt.tariff_date, dt.tariff_id, ISNULL(t.name,dt.name) AS name, dt.currency_id, dt.quantity, dt.price, dt.amount, dt.tax_id, dt.tax_rate, dt.tax_amount, dt.guid,  " & lnChar &
" dt.for_calculation, dt.invoice_head_id, tx.name AS tax_name, cur.name AS currency_name, ih.invoice_date, ih.invoice_number, dt.amount + dt.tax_amount AS total, dt.payment_date " & lnChar &
" FROM dbo.Document_Tariff AS dt LEFT OUTER JOIN dbo.Invoice_head AS ih ON dt.invoice_head_id = ih.id LEFT OUTER JOIN " & lnChar &
" dbo.Currency AS cur ON dt.currency_id = cur.id LEFT OUTER JOIN " & lnChar &
" dbo.Tax AS tx ON dt.tax_id = tx.id LEFT OUTER JOIN " & lnChar &
" dbo.Tariff AS t ON dt.tariff_id = t.id "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("3FC2E9A4-1FE5-4283-AA38-E73D9846D4EB")
        ' Redefines vwDocumentTransaction to show the payment columns from group 5833499D and the
        ' payer's name from Entity. Both joins are LEFT, so transactions without a payer entity or
        ' currency still appear, with NULL names. This group must run after 5833499D, because the
        ' view reads the payment_reference_number, payment_model and payment_iban columns added
        ' there.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER VIEW [dbo].[vwDocumentTransaction] AS " & lnChar &
"SELECT dt.id, dt.time_stamp, dt.document_id, dt.transaction_date, dt.value_date, dt.interest_date, dt.interest_is_calculated, dt.amount, dt.document_transaction_id, dt.name, dt.dug_pot, dt.position, dt.transaction_type, dt.currency_id,  " & lnChar &
"dt.active, dt.guid, dt.external_import_head_id, dt.external_import_unique_id, dt.import_id, c.code AS currency_code, c.name AS currency_name, dt.payment_reference_number, dt.payment_model, dt.payment_iban,  " & lnChar &
"e.name AS payment_entity_name " & lnChar &
"FROM dbo.Document_transaction AS dt LEFT OUTER JOIN dbo.Entity AS e ON dt.payment_entity_id = e.id LEFT OUTER JOIN dbo.Currency AS c ON dt.currency_id = c.id "})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("F1A3574A-DB4F-4D78-A588-71D8B85500AD")
        ' Registers a permission entry under the AppFunction row whose code is 'CASE'. pos is set
        ' 10 past the largest pos among that parent's children, or to 10 when the parent has none.
        ' With children at 10 and 20, this row gets 30.
        updateGroup.Items.Add(New UpdateItem("INSERT INTO AppFunction (code, name, pos, parent_id) SELECT 'CASE_CHANGE_CODE', 'Može mijenjati broj predmeta', ISNULL((SELECT MAX(pos) FROM AppFunction WHERE parent_id = (SELECT id FROM AppFunction WHERE code = 'CASE')),0)+10, (SELECT id FROM AppFunction WHERE code = 'CASE')"))
        ' Runs after the first insert, so it sees the pos just written and gets one more step of
        ' 10. If no 'CASE' row exists, both subqueries return NULL and parent_id is stored as
        ' NULL. Because parent_id = NULL matches nothing, MAX(pos) is also NULL and ISNULL makes
        ' pos 10.
        updateGroup.Items.Add(New UpdateItem("INSERT INTO AppFunction (code, name, pos, parent_id) SELECT 'CASE_CHANGE_TAKEOVER_DATE', 'Može mijenjati datum preuzimanja', ISNULL((SELECT MAX(pos) FROM AppFunction WHERE parent_id = (SELECT id FROM AppFunction WHERE code = 'CASE')),0)+10, (SELECT id FROM AppFunction WHERE code = 'CASE')"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("3832094E-9192-4818-892A-60ABF8151F2A")
        ' Creates Counter: one row per numbering sequence, keyed by document_code, year and an
        ' optional code. number holds the last value handed out. NextDocumentNumber, created below
        ' in this group, reads and advances these rows for both invoice triggers.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Counter]( " & lnChar &
"[id] [bigint] IDENTITY(1, 1) Not NULL, " & lnChar &
"[time_stamp] [datetime] NULL, " & lnChar &
"[document_code] [varchar](20) NOT NULL, " & lnChar &
"[code] [varchar](20) NULL, " & lnChar &
"[year] [int] NOT NULL, " & lnChar &
"[number] [bigint] NOT NULL, " & lnChar &
"CONSTRAINT [PK_Counter] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = On, ALLOW_PAGE_LOCKS = On) On [PRIMARY]) On [PRIMARY] "))
        ' number is NOT NULL and has no default; NextDocumentNumber supplies it on every insert,
        ' starting at 1, and on every increment.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Counter] ADD  CONSTRAINT [DF_Counter_time_stamp]  DEFAULT (getdate()) FOR [time_stamp] "})
        ' Returns the next number of a (document_code, year, code) sequence as the procedure's
        ' return value. With a non-NULL @code it matches all three keys; with a NULL @code it
        ' ignores code and matches any row for that document_code and year. A found row is
        ' incremented in place, and a missing one is inserted with number 1, so repeated calls
        ' return 1, 2, 3. UPDLOCK with HOLDLOCK keeps the row or empty key range locked until the
        ' caller's transaction ends, so concurrent callers cannot get the same number. A NULL
        ' @document_code or @year exits before touching Counter.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE PROCEDURE [dbo].[NextDocumentNumber] @document_code VARCHAR(20), @year INT, @code VARCHAR(20) " & lnChar &
"AS " & lnChar &
"BEGIN " & lnChar &
"	SET NOCOUNT ON; " & lnChar &
"	IF @document_code IS NULL OR @year IS NULL RETURN NULL; " & lnChar &
"	DECLARE @number bigint; " & lnChar &
"	DECLARE @counter_id bigint; " & lnChar &
"	IF @code IS NOT NULL " & lnChar &
"	BEGIN " & lnChar &
"		SELECT @counter_id = id, @number = number FROM Counter WITH (UPDLOCK, HOLDLOCK) WHERE document_code = @document_code AND [year] = @year AND code = @code " & lnChar &
"	END " & lnChar &
"	ELSE " & lnChar &
"	BEGIN " & lnChar &
"		SELECT  @counter_id = id, @number = number FROM Counter WITH (UPDLOCK, HOLDLOCK) WHERE document_code = @document_code AND [year] = @year " & lnChar &
"	END " & lnChar &
"	IF @number IS NOT NULL " & lnChar &
"	BEGIN " & lnChar &
"		SET @number = @number + 1 " & lnChar &
"		UPDATE Counter SET number = @number WHERE id = @counter_id " & lnChar &
"	END " & lnChar &
"	ELSE " & lnChar &
"	BEGIN " & lnChar &
"		SET @number = 1 " & lnChar &
"		INSERT INTO Counter (document_code, code, year, number) VALUES (@document_code, @code, @year, @number) " & lnChar &
"	END " & lnChar &
"	RETURN @number " & lnChar &
"END "})
        ' Business_space and Payment_device are parallel lookup tables, each with a NOT NULL code
        ' and name. trg_invoice_number substitutes their codes for {pp} and {nu} and uses one of
        ' them as the counter code. Both get the usual time_stamp, guid and active defaults, plus
        ' an optional link to Users.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Business_space]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[code] [varchar](20) NOT NULL, " & lnChar &
"	[name] [varchar](200) NOT NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
"	[active] [bit] NULL, " & lnChar &
" CONSTRAINT [PK_Business_space] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Business_space] ADD  CONSTRAINT [DF_Business_space_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Business_space] ADD  CONSTRAINT [DF_Business_space_guid]  DEFAULT (newid()) FOR [guid]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Business_space] ADD  CONSTRAINT [DF_Business_space_active]  DEFAULT ((1)) FOR [active]"})
        ' user_id is optional. WITH CHECK validates existing rows when the key is added, and the
        ' table was created a few statements earlier in this group.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Business_space]  WITH CHECK ADD  CONSTRAINT [FK_Business_space_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Business_space] CHECK CONSTRAINT [FK_Business_space_Users]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Payment_device]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[time_stamp] [datetime] NULL, " & lnChar &
"	[user_id] [bigint] NULL, " & lnChar &
"	[code] [varchar](20) NOT NULL, " & lnChar &
"	[name] [varchar](200) NOT NULL, " & lnChar &
"	[guid] [uniqueidentifier] NULL, " & lnChar &
"	[active] [bit] NULL, " & lnChar &
" CONSTRAINT [PK_Payment_device] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Payment_device] ADD  CONSTRAINT [DF_Payment_device_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Payment_device] ADD  CONSTRAINT [DF_Payment_device_guid]  DEFAULT (newid()) FOR [guid]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Payment_device] ADD  CONSTRAINT [DF_Payment_device_active]  DEFAULT ((1)) FOR [active]"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Payment_device]  WITH CHECK ADD  CONSTRAINT [FK_Payment_device_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Payment_device] CHECK CONSTRAINT [FK_Payment_device_Users]"})
        ' Adds the three nullable invoice references in one statement. The foreign keys that
        ' follow need these columns and the referenced tables; Business_space and Payment_device
        ' are created earlier in this group.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE Invoice_head ADD business_space_id BIGINT,payment_device_id BIGINT,payment_type_id BIGINT"})
        ' With NO ACTION on these three keys, a business space, payment device or payment type
        ' used by any invoice cannot be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Invoice_head ADD CONSTRAINT FK_Invoice_head_Business_space FOREIGN KEY (business_space_id) REFERENCES dbo.Business_space (id) ON UPDATE  NO ACTION ON DELETE  NO ACTION "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Invoice_head ADD CONSTRAINT FK_Invoice_head_Payment_device FOREIGN KEY(payment_device_id) REFERENCES dbo.Payment_device(id) ON UPDATE  NO ACTION ON DELETE  NO ACTION "})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Invoice_head ADD CONSTRAINT FK_Invoice_head_Payment_type FOREIGN KEY(payment_type_id) REFERENCES dbo.Payment_type(id) ON UPDATE  NO ACTION  ON DELETE  NO ACTION "})
        ' Config gains the numbering settings. invoice_counter_type chooses which code drives
        ' invoice numbering. The two invoice pattern columns hold templates with {br}, {nu}, {pp},
        ' {yy} and {yyyy} placeholders, for the invoice number and its reference number.
        ' document_number_pattern is the template the input invoice trigger reads. The three
        ' default_* ids are nullable bigints.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE dbo.Config ADD " & lnChar &
"	invoice_counter_type nvarchar(2) NULL, " & lnChar &
"	invoice_number_pattern nvarchar(50) NULL, " & lnChar &
"	invoice_reference_number_pattern nvarchar(50) NULL, " & lnChar &
"	invoice_default_payment_type_id bigint NULL, " & lnChar &
"	invoice_default_payment_device_id bigint NULL, " & lnChar &
"	invoice_default_business_space_id bigint NULL, " & lnChar &
"	document_number_pattern nvarchar(50) NULL "})
        ' Records the two invoice_counter_type codes, NU and PP, as the column's MS_Description.
        ' trg_invoice_number below tests exactly these two values.
        updateGroup.Items.Add(New UpdateItem With {.Command = "DECLARE @v sql_variant " & lnChar &
"SET @v = N'NU = Naplatni uređaj, PP = Poslovni prostor' " & lnChar &
"EXECUTE sp_addextendedproperty N'MS_Description', @v, N'SCHEMA', N'dbo', N'TABLE', N'Config', N'COLUMN', N'invoice_counter_type' "})
        ' After an Invoice_head insert, numbers each inserted row. A LOCAL cursor walks Inserted
        ' joined to Business_space and Payment_device, so a multi-row insert gets one number per
        ' row. Config is read again on every pass because REPLACE overwrites the pattern variables
        ' in place; re-reading restores the raw template for the next row. Counter type 'NU' keys
        ' the counter on the payment device code, and 'PP' on the business space code. The
        ' sequence name is 'INV', and the year comes from invoice_date.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TRIGGER [dbo].[trg_invoice_number] " & lnChar &
"   ON  [dbo].[Invoice_head] " & lnChar &
"   AFTER INSERT " & lnChar &
"AS  " & lnChar &
"BEGIN " & lnChar &
"	SET NOCOUNT ON; " & lnChar &
"	DECLARE @year INT; " & lnChar &
"	DECLARE @number BIGINT; " & lnChar &
"	DECLARE @invoice_number VARCHAR(50); " & lnChar &
"	DECLARE @invoice_reference_number VARCHAR(50); " & lnChar &
"	DECLARE @business_space_code VARCHAR(20); " & lnChar &
"	DECLARE @payment_device_code VARCHAR(20); " & lnChar &
"	DECLARE @id BIGINT; " & lnChar &
"	DECLARE @invoice_counter_type VARCHAR(2); " & lnChar &
"	DECLARE @invoice_number_pattern VARCHAR(50); " & lnChar &
"	DECLARE @invoice_reference_number_pattern VARCHAR(50); " & lnChar &
"	DECLARE @code VARCHAR(20); " & lnChar &
"	DECLARE cur_inserted CURSOR LOCAL FOR " & lnChar &
"	SELECT i.id, YEAR(i.invoice_date), ISNULL(bs.code,''), ISNULL(pd.code,'') " & lnChar &
"			FROM Inserted i  " & lnChar &
"			LEFT JOIN Business_space bs on bs.id = i.business_space_id  " & lnChar &
"			LEFT JOIN Payment_device pd on pd.id = i.payment_device_id " & lnChar &
"	OPEN cur_inserted " & lnChar &
"	FETCH NEXT FROM cur_inserted INTO @id, @year, @business_space_code, @payment_device_code " & lnChar &
"	WHILE @@FETCH_STATUS = 0 " & lnChar &
"	BEGIN " & lnChar &
"	SELECT TOP 1 @invoice_counter_type = invoice_counter_type, @invoice_number_pattern = invoice_number_pattern, @invoice_reference_number_pattern = invoice_reference_number_pattern FROM Config " & lnChar &
"	IF @invoice_counter_type = 'NU' SET @code = @payment_device_code " & lnChar &
"	IF @invoice_counter_type = 'PP' SET @code = @business_space_code " & lnChar &
"	EXEC @number = NextDocumentNumber 'INV', @year, @code " & lnChar &
"	IF @number IS NOT NULL " & lnChar &
"	BEGIN " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{br}', CONVERT(VARCHAR(20), @number)) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{nu}', ISNULL(@payment_device_code,'')) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{pp}', ISNULL(@business_space_code,'')) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{yy}', ISNULL(Right(@year,2),'')) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{yyyy}', ISNULL(CONVERT(VARCHAR(4),@year),'')) " & lnChar &
"	SET @invoice_number = @invoice_number_pattern " & lnChar &
"	SET @invoice_reference_number_pattern = REPLACE(@invoice_reference_number_pattern, '{br}', CONVERT(VARCHAR(20), @number)) " & lnChar &
"	SET @invoice_reference_number_pattern = REPLACE(@invoice_reference_number_pattern, '{nu}', ISNULL(@payment_device_code,'')) " & lnChar &
"	SET @invoice_reference_number_pattern = REPLACE(@invoice_reference_number_pattern, '{pp}', ISNULL(@business_space_code,'')) " & lnChar &
"	SET @invoice_reference_number_pattern = REPLACE(@invoice_reference_number_pattern, '{yy}', ISNULL(Right(@year,2),'')) " & lnChar &
"	SET @invoice_reference_number_pattern = REPLACE(@invoice_reference_number_pattern, '{yyyy}', ISNULL(CONVERT(VARCHAR(4),@year),'')) " & lnChar &
"	SET @invoice_reference_number = @invoice_reference_number_pattern " & lnChar &
"	UPDATE Invoice_head SET invoice_number = @invoice_number, reference_number = @invoice_reference_number " & lnChar &
"	WHERE id = @id " & lnChar &
"	END " & lnChar &
"	FETCH NEXT FROM cur_inserted INTO @id, @year, @business_space_code, @payment_device_code " & lnChar &
"	END " & lnChar &
"	CLOSE cur_inserted " & lnChar &
"	DEALLOCATE cur_inserted " & lnChar &
"END "})
        ' A trigger is enabled when it is created, so this statement only states the enabled state
        ' explicitly. It must follow CREATE TRIGGER within the group.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Invoice_head] ENABLE TRIGGER [trg_invoice_number]"})
        ' Adds an optional code to Payment_type, the third lookup that Invoice_head now
        ' references.
        updateGroup.Items.Add(New UpdateItem With {.Command = "alter table Payment_type ADD code nvarchar(20) NULL"})
        ' Sets every Config row to 'NU' counting and the pattern '{br}-{nu}-{pp}' for both invoice
        ' and reference numbers. Traced through trg_invoice_number: counter value 7, payment
        ' device code '03' and business space code '01' give '7-03-01'. A missing business space
        ' becomes '' through ISNULL in the cursor query, giving '7-03-'. document_number_pattern
        ' '{br}-{yyyy}' produces the counter value, a dash and the four-digit year.
        updateGroup.Items.Add(New UpdateItem With {.Command = "update config set invoice_counter_type = 'NU', invoice_number_pattern = '{br}-{nu}-{pp}', invoice_reference_number_pattern = '{br}-{nu}-{pp}', document_number_pattern = '{br}-{yyyy}'"})
        ' Numbers input invoices after insert, from the 'IN_INV' sequence with a NULL code, so
        ' NextDocumentNumber uses one counter per year. The trigger reads id and year from
        ' Inserted into scalar variables instead of walking a cursor. It takes
        ' Config.document_number_pattern and substitutes only {br}, {yy} and {yyyy}. When
        ' NextDocumentNumber yields NULL, the trigger returns without touching the row.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TRIGGER [dbo].[trg_input_invoice_number] " & lnChar &
"   ON  [dbo].[Input_invoice_head] " & lnChar &
"   AFTER INSERT " & lnChar &
"AS  " & lnChar &
"BEGIN " & lnChar &
"	SET NOCOUNT ON; " & lnChar &
"	DECLARE @year INT; " & lnChar &
"	DECLARE @number BIGINT; " & lnChar &
"	DECLARE @invoice_number VARCHAR(50); " & lnChar &
"	DECLARE @id BIGINT; " & lnChar &
"	DECLARE @invoice_number_pattern VARCHAR(50); " & lnChar &
"	SELECT TOP 1 @invoice_number_pattern = document_number_pattern FROM Config " & lnChar &
"	SELECT @id = i.id, @year = YEAR(i.invoice_date) FROM Inserted i  " & lnChar &
"	EXEC @number = NextDocumentNumber 'IN_INV', @year, NULL " & lnChar &
"	IF @number IS NULL RETURN; " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{br}', CONVERT(VARCHAR(20), @number)) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{yy}', ISNULL(Right(@year,2),'')) " & lnChar &
"	SET @invoice_number_pattern = REPLACE(@invoice_number_pattern, '{yyyy}', ISNULL(CONVERT(VARCHAR(4),@year),'')) " & lnChar &
"	SET @invoice_number = @invoice_number_pattern " & lnChar &
"	UPDATE Input_invoice_head SET invoice_number = @invoice_number " & lnChar &
"	WHERE id = @id " & lnChar &
"END "})
        ' Makes Input_invoice_head.invoice_number a nullable NVARCHAR(50). A row can then be
        ' inserted without a number and receive one from the AFTER INSERT trigger above, which
        ' builds the number in a VARCHAR(50).
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE Input_invoice_head ALTER COLUMN invoice_number NVARCHAR(50) NULL;"})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("19435FD8-DC77-4BFB-9F20-896410906D87")
        ' Introduces a generic flag store. Object_property_def lists named properties per
        ' object_code, and each Object_property row records that the object identified by
        ' object_guid has the property def_id. The row's presence is the flag; there is no value
        ' column. The definition table must exist before Object_property and its foreign key on
        ' def_id.
        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Object_property_def]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[code] [nvarchar](30) NOT NULL, " & lnChar &
"	[name] [nvarchar](200) NOT NULL, " & lnChar &
"	[active] [bit] NULL, " & lnChar &
"	[description] [nvarchar](1000) NULL, " & lnChar &
"	[object_code] [nvarchar](30) NOT NULL, " & lnChar &
" CONSTRAINT [PK_Object_property_def] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        ' active defaults to 1, so a definition inserted without it, as the seed inserts in group
        ' C81A47E7 are, counts as active.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Object_property_def] ADD CONSTRAINT [DF_Object_property_def_active]  DEFAULT ((1)) FOR [active]"})

        updateGroup.Items.Add(New UpdateItem With {.Command = "CREATE TABLE [dbo].[Object_property]( " & lnChar &
"	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
"	[def_id] [bigint] NOT NULL, " & lnChar &
"	[object_guid] [uniqueidentifier] NOT NULL, " & lnChar &
" CONSTRAINT [PK_Object_property] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "})
        ' def_id is NOT NULL and checked against Object_property_def, so every property row names
        ' an existing definition, and a definition in use cannot be deleted.
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Object_property]  WITH CHECK ADD  CONSTRAINT [FK_Object_property_Object_property_def] FOREIGN KEY([def_id]) REFERENCES [dbo].[Object_property_def] ([id])"})
        updateGroup.Items.Add(New UpdateItem With {.Command = "ALTER TABLE [dbo].[Object_property] CHECK CONSTRAINT [FK_Object_property_Object_property_def]"})
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("C81A47E7-9CA7-4B42-BCC3-7EA6C3AEA3D3")
        ' Seeds ten property definitions for object_code 'PROJECT' before the migration insert at
        ' the end of the group. That insert looks definitions up by these code strings, so the
        ' codes must match exactly in both places.
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_PROPERTY_DATA','Imoviski podaci (otplata duga)','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_ACTION_DATA','Radnje','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_FILES','Dokumenti','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_FINANCIAL_CALCULATOR','Kalkulator duga (simulator)','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_FINANCIAL_DATA','Financisjki podaci (glavnice, troškovi)','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_COMMUNICATION','Komunikacija (SMS, E-mail, pozivi)','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_CONTACT_RESULT_DATA','Rezultati kontakta','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_CALENDAR_DATA','Kalendar','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_DOCUMENTATION','Prikupljanje dokumentacije','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_DEBT_SETTINGS','Podešavanje duga','PROJECT')"))
        
        ' Turns each project's old settings_* bit columns into Object_property rows. There is one
        ' SELECT per flag, joined with UNION ALL, and each emits (definition id, project guid) for
        ' projects whose flag is 1; ISNULL treats a NULL flag as 0. A project with three flags set
        ' gets three rows. If a code is missing, OUTER APPLY yields def.id NULL, the NOT NULL
        ' def_id column rejects it, and the insert fails. Nine flags are migrated;
        ' CASE_DEBT_SETTINGS gets no rows here.
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property (def_id, object_guid) " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_PROPERTY_DATA') def WHERE ISNULL(p.settings_property_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_ACTION_DATA') def WHERE ISNULL(p.settings_action_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_FILES') def WHERE ISNULL(p.settings_files,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_FINANCIAL_CALCULATOR') def WHERE ISNULL(p.settings_finantial_calculator,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_FINANCIAL_DATA') def WHERE ISNULL(p.settings_finantial_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_COMMUNICATION') def WHERE ISNULL(p.settings_communication_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_CONTACT_RESULT_DATA') def WHERE ISNULL(p.settings_contact_result_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_CALENDAR_DATA') def WHERE ISNULL(p.settings_calendar_data,0)=1 " & lnChar &
                                             "UNION ALL " & lnChar &
                                             "SELECT def.id, p.guid FROM project p OUTER APPLY (SELECT id FROM object_property_def WHERE code = 'CASE_DOCUMENTATION') def WHERE ISNULL(p.settings_documentation,0)=1"))
        ' The definitions and the migration share one group, so the lookups by code in the insert
        ' find the rows seeded just before it.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END


        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("0BDEF50B-8C9B-4D7D-A314-FE429B723041")
        ' Removes the settings_* columns from Project now that group C81A47E7 has copied their
        ' values into Object_property; this group must run after that one, or the flags are lost.
        ' SQL Server refuses to drop a column that still has a default constraint, so the
        ' DF_Project_settings_* constraints are dropped first. All nine columns are then dropped
        ' in one final statement.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP CONSTRAINT DF_Project_settings_action_data"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP CONSTRAINT DF_Project_settings_files"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP CONSTRAINT DF_Project_settings_finantial_calculator"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP CONSTRAINT DF_Project_settings_finantial_data"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP CONSTRAINT DF_Project_settings_property_data"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project DROP COLUMN settings_action_data, settings_files, settings_finantial_calculator, settings_finantial_data, settings_property_data, settings_communication_data, settings_contact_result_data, settings_calendar_data, settings_documentation"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("927408ED-02CB-4C40-812E-C7B981C70496")
        ' Redefines vwProject using only Project columns that remain after group 0BDEF50B. Partner
        ' and organization come through LEFT joins, so projects without either still appear, with
        ' NULL names.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwProject] AS " & lnChar &
                                             "SELECT p.id, p.name, p.description, e.id AS partner_id, e.name AS partner_name, e.address AS partner_address, e.city AS partner_city, p.active, p.partner_id AS Expr1, p.import_document_status_id, p.currency_id, p.workflow_id,  " & lnChar &
                                             "p.survey_font, p.survey_font_size, p.mark, p.phone_call_recording, p.media_mail_enabled,  " & lnChar &
                                             "p.media_sms_enabled, p.media_phone_enabled, p.use_system_action, p.commission_fee, p.commission_fee_tax_id, p.commission_fee_tax_included, p.new_case_status_id, p.guid, p.call_center_responisble_only,  " & lnChar &
                                             "p.call_center_survey_only, p.call_center_survey_person_data, p.survey_max_count, p.organization_id, o.name AS organization_name " & lnChar &
                                             "FROM dbo.Project AS p LEFT OUTER JOIN " & lnChar &
                                             "dbo.Organization AS o ON p.organization_id = o.id LEFT OUTER JOIN dbo.Entity AS e ON p.partner_id = e.id "))
        ' Creates a project by copying most settings from a template project. Name, mark,
        ' description, partner, active, workflow, currency, new-case status and the two interest
        ' ids come from the parameters instead. The INSERT ... SELECT reads the template row by
        ' id. When @template_project_id matches no project, nothing is inserted, #PK stays empty
        ' and @id stays NULL. Otherwise the new id is captured through OUTPUT into #PK and
        ' returned by the final SELECT.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[CreateProject] ( " & lnChar &
                                             "	@name NVARCHAR(500), " & lnChar &
                                             "	@mark NVARCHAR(10),  " & lnChar &
                                             "	@description NVARCHAR(4000),  " & lnChar &
                                             "	@template_project_id BIGINT, " & lnChar &
                                             "	@partner_id BIGINT, " & lnChar &
                                             "	@active BIT, " & lnChar &
                                             "	@workflow_id BIGINT, " & lnChar &
                                             "	@currency_id BIGINT, " & lnChar &
                                             "	@status_id BIGINT, " & lnChar &
                                             "	@person_interest_id BIGINT, " & lnChar &
                                             "	@company_interest_id BIGINT, " & lnChar &
                                             "	@parameters NVARCHAR(MAX) " & lnChar &
                                             "	) " & lnChar &
                                             "AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             " " & lnChar &
                                             "	DECLARE @id BIGINT; " & lnChar &
                                             "	DECLARE @item NVARCHAR(200); " & lnChar &
                                             "	DECLARE @key NVARCHAR(100); " & lnChar &
                                             "	DECLARE @value NVARCHAR(100); " & lnChar &
                                             "	 " & lnChar &
                                             "	CREATE TABLE #PK (id BIGINT not null); " & lnChar &
                                             " " & lnChar &
                                             "	INSERT INTO project (name, mark, description, partner_id, active, workflow_id, currency_id, new_case_status_id, " & lnChar &
                                             "	survey_font, survey_font_size,   " & lnChar &
                                             "	import_document_status_id, phone_call_recording, media_mail_enabled, media_sms_enabled, media_phone_enabled, use_system_action, commission_fee,  " & lnChar &
                                             "	commission_fee_tax_id, commission_fee_tax_included, call_center_responisble_only, person_interest_id, company_interest_id) " & lnChar &
                                             "	OUTPUT inserted.id into #PK(id) " & lnChar &
                                             "	SELECT @name, @mark, @description, @partner_id, @active, @workflow_id, @currency_id, @status_id, " & lnChar &
                                             "	survey_font, survey_font_size,  " & lnChar &
                                             "	import_document_status_id, phone_call_recording, media_mail_enabled, media_sms_enabled, media_phone_enabled, use_system_action, commission_fee,  " & lnChar &
                                             "	commission_fee_tax_id, commission_fee_tax_included, call_center_responisble_only, @person_interest_id, @company_interest_id " & lnChar &
                                             "	FROM project WHERE id = @template_project_id; " & lnChar &
                                             " " & lnChar &
                                             "	SELECT @id=id FROM #PK; " & lnChar &
                                             "	PRINT @parameters; " & lnChar &
                                             "	--parameters " & lnChar &
                                             "	SET @parameters = ISNULL(@parameters,''); " & lnChar &
                                             "	DECLARE cur_items CURSOR LOCAL FOR SELECT items FROM dbo.split(@parameters,';');  " & lnChar &
                                             "	OPEN cur_items " & lnChar &
                                             "	FETCH NEXT FROM cur_items INTO @item;  " & lnChar &
                                             "	WHILE @@FETCH_STATUS = 0  " & lnChar &
                                             "	BEGIN  " & lnChar &
                                             "		SET @key=SUBSTRING(@item,1,CHARINDEX('=',@item,1)-1); " & lnChar &
                                             "		SET @value=SUBSTRING(@item,CHARINDEX('=',@item,1)+1,1000); " & lnChar &
                                             " " & lnChar &
                                             "		IF @key='ACTION' AND @value='Y' " & lnChar &
                                             "		BEGIN " & lnChar &
                                             "			INSERT INTO project_action (action_id, priority, project_id, active) " & lnChar &
                                             "			SELECT action_id, priority, @id, active FROM project_action WHERE project_id=@template_project_id; " & lnChar &
                                             "		END; " & lnChar &
                                             "		IF @key='FIELDS' AND @value='Y' " & lnChar &
                                             "		BEGIN " & lnChar &
                                             "			INSERT INTO Project_extended_fields (field, caption, active, project_id, [format]) " & lnChar &
                                             "			SELECT field, caption, active, @id, [format] FROM Project_extended_fields WHERE project_id=@template_project_id; " & lnChar &
                                             "		END; " & lnChar &
                                             "		IF @key='COMMUNICATIONTEMPLATE' AND @value='Y' " & lnChar &
                                             "		BEGIN " & lnChar &
                                             "			INSERT INTO Project_communication_definition (project_id, data_type, name, [subject], body, active) " & lnChar &
                                             "			SELECT @id, data_type, name, [subject], body, active FROM Project_communication_definition WHERE project_id=@template_project_id; " & lnChar &
                                             "		END; " & lnChar &
                                             " " & lnChar &
                                             " 		FETCH NEXT FROM cur_items INTO @item; " & lnChar &
                                             "	END ; " & lnChar &
                                             "	CLOSE cur_items; " & lnChar &
                                             "	DEALLOCATE cur_items; " & lnChar &
                                             " " & lnChar &
                                             "	SELECT @id " & lnChar &
                                             "END "))
        ' In CreateProject above, each item returned by dbo.split(@parameters, ';') is read as
        ' KEY=VALUE. 'ACTION=Y;FIELDS=Y' copies the template's project_action and
        ' Project_extended_fields rows to the new project, and COMMUNICATIONTEMPLATE=Y copies its
        ' communication definitions. Any other key or value is skipped. Each item needs an '=';
        ' without one, CHARINDEX returns 0 and SUBSTRING receives length -1, which SQL Server
        ' rejects with an error.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("D7946A3A-35DD-4959-96E0-477AFC15DEB1")
        ' Adds seven more PROJECT property definitions. No migration insert accompanies them, so
        ' no project has these properties until Object_property rows are written for it.
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_DOCUMENT_TYPE','Vrsta predmeta','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_MINIMUM_PAYMENT','Minimalna naplata','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_IMPLEMENTATION_ACTIVITY','Ralizacija aktivnosti','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_CONTACT_STRATEGY','Strategija kontaktiranja','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_INTERNAL_NUMBER','Interni broj','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_MIDFIELDER_NUMBER','Vezni broj','PROJECT')"))
        updateGroup.Items.Add(New UpdateItem("INSERT INTO object_property_def (code, name, object_code) VALUES ('CASE_LEGAL_CASE_NUMBER','Spis kod odvjetnika','PROJECT')"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("097D2C93-0337-4FAC-B509-AA8A6123ADB3")
        ' Same view as in group 080E80CC, except that doc_tran now adds tariff lines to the debt.
        ' The OUTER APPLY tar sums amount + tax_amount over the document's Document_Tariff lines
        ' with for_calculation = 1. That sum is added once, outside SUM, to debt_total and
        ' debt_main, which works because grouping by tar.amount gives one group per document. With
        ' transaction debt 120 (main 100) and tariff lines of 50 + 10 tax, debt_total becomes 180
        ' and debt_main 160.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwDocument] AS  " & lnChar &
                                             "SELECT d.id, d.project_id, d.time_stamp, d.lock_start, d.lock_user, d.active, d.text1, d.text2, d.text3, d.text4, d.text5, d.text6, d.text7, d.text8, d.text9, d.text10, d.num1, d.num2, d.num3, d.num4, d.num5, d.num6, d.num7, d.num8, d.num9, " & lnChar &
                                             "d.num10, d.date1, d.date2, d.date3, d.date4, d.date5, d.date6, d.date7, d.date8, d.date9, d.date10, d.bit1, d.bit2, d.bit3, d.bit4, d.bit5, d.bit6, d.bit7, d.bit8, d.bit9, d.bit10, d.source_id, p.name AS project_name, " & lnChar &
                                             "a.name AS action_name, stat.name AS status_name, d.action_id, d.status_id, p.partner_id, e.name AS partner_name, d.internal_number, d.midfielder_number, d.case_number, d.interest_date, d.additional_earnings_preview, " & lnChar &
                                             "d.real_estate_preview, d.movable_property_preview, d.leadership_preview, d.assets_preview, d.account_preview, d.legal_case_number, d.file_path, d.case_id, d.takeover_date, d.email_preview, d.phone_preview, " & lnChar &
                                             "d.cell_phone_preview, d.fax_preview, d.print_date, d.status_date, doc_tran.debt_total, doc_tran.debt_interest, settlement.settlement_amount, doc_tran.debt_main, payment.amount AS payment_total, doc_tran.payment_main, " & lnChar &
                                             "doc_tran.payment_interest, ISNULL(doc_tran.debt_total, 0) - ISNULL(payment.amount, 0) AS balance, d.workflow_item_id, d.minimum_payment, p.workflow_id, wi.name AS workflow_item_name, d.person_name_preview, " & lnChar &
                                             "d.person_address_preview, d.person_city_preview, d.person_zip_preview, d.person_id_number_preview, d.person_id_number2_preview, d.responsible_preview, d.currency_id, d.contact_strategy_id, d.guid,   " & lnChar &
                                             "cs.name AS contact_strategy_name, d.implementation_activity_id, ia.name AS implementation_activity_name, p.call_center_survey_only, p.call_center_survey_person_data, p.survey_max_count, p.survey_finished_count,   " & lnChar &
                                             "d.survey_finished_preview, d.survey_canceled_preview, d.survey_contact_result_preview_id, scr.name AS survey_contact_result_name, d.last_action_date_preview, p.organization_id, org.name AS organization_name,  " & lnChar &
                                             "d.document_type_id, dt.name AS document_type_name, dt.code AS document_type_code  " & lnChar &
                                             "FROM  dbo.Organization AS org RIGHT OUTER JOIN  " & lnChar &
                                             "dbo.Project AS p ON org.id = p.organization_id RIGHT OUTER JOIN  " & lnChar &
                                             "dbo.[Document] AS d LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Survey_contact_result AS scr ON d.survey_contact_result_preview_id = scr.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Implementation_activity AS ia ON d.implementation_activity_id = ia.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Document_type AS dt ON d.document_type_id = dt.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Contact_Strategy AS cs ON d.contact_strategy_id = cs.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Workflow_item AS wi ON d.workflow_item_id = wi.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Status AS stat ON d.status_id = stat.id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Action AS a ON d.action_id = a.id ON p.id = d.project_id LEFT OUTER JOIN  " & lnChar &
                                             "dbo.Entity AS e ON p.partner_id = e.id LEFT OUTER JOIN  " & lnChar &
                                             "    (SELECT SUM((1 - dt.dug_pot) * dt.amount)+ISNULL(tar.amount,0) As debt_total, SUM(Case When transaction_type = 'G' AND dug_pot = 0 THEN dt.amount ELSE 0 END)+ISNULL(tar.amount,0) AS debt_main,  " & lnChar &
                                             "	SUM(CASE WHEN dt.transaction_type = 'K' AND dt.dug_pot = 0 THEN dt.amount ELSE 0 END) AS debt_interest,  " & lnChar &
                                             "	SUM(dug_pot * dt.amount) AS payment_total, SUM(CASE WHEN dt.transaction_type = 'G' AND dt.dug_pot = 1 THEN dt.amount ELSE 0 END) AS payment_main,   " & lnChar &
                                             "    SUM(CASE WHEN transaction_type = 'K' AND dug_pot = 1 THEN dt.amount ELSE 0 END) AS payment_interest, document_id   " & lnChar &
                                             "	FROM dbo.Document_transaction dt " & lnChar &
                                             "	OUTER APPLY (SELECT SUM(ISNULL(amount,0)+ISNULL(tax_amount,0)) AS amount FROM document_tariff WHERE document_id=dt.document_id AND ISNULL(for_calculation,0)=1) AS tar  " & lnChar &
                                             "	WHERE (ISNULL(dt.active, 0) = 1)  " & lnChar &
                                             "    GROUP BY dt.document_id, tar.amount) AS doc_tran ON doc_tran.document_id = d.id LEFT OUTER JOIN  " & lnChar &
                                             "    (SELECT SUM(amount) AS amount, document_id FROM dbo.Document_payment GROUP BY document_id) AS payment ON payment.document_id = d.id LEFT OUTER JOIN  " & lnChar &
                                             "    (SELECT SUM(settlement_amount) AS settlement_amount, document_id FROM dbo.Document_person WHERE (ISNULL(locked_debt, 0) = 1) GROUP BY document_id) AS settlement ON settlement.document_id = d.id  "))
        ' SUM over no rows is NULL, so ISNULL(tar.amount, 0) keeps a document without counted
        ' tariff lines at its transaction totals instead of turning debt_total and debt_main into
        ' NULL.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("EB7E5077-BB50-4D15-947A-A54F304E34E4")
        ' Creates a content-type system. Content_type names a type. Content_type_field describes
        ' its fields: name, type, index, decimals, length and position. Content stores records
        ' with ten generic columns each of text, number, date and bit, plus a path and file name.
        ' Content_type is created as a heap and gets its clustered primary key through a separate
        ' ALTER after the defaults.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE dbo.Content_type " & lnChar &
                                             "	( " & lnChar &
                                             "	id bigint NOT NULL IDENTITY (1, 1), " & lnChar &
                                             "	time_stamp datetime NULL, " & lnChar &
                                             "	user_id bigint NULL, " & lnChar &
                                             "	code nvarchar(20) NOT NULL, " & lnChar &
                                             "	name nvarchar(200) NOT NULL, " & lnChar &
                                             "	active bit NULL, " & lnChar &
                                             "	guid uniqueidentifier NULL " & lnChar &
                                             "	)  ON [PRIMARY] "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Content_type ADD CONSTRAINT DF_Content_type_time_stamp DEFAULT getdate() FOR time_stamp"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Content_type ADD CONSTRAINT DF_Content_type_active_1 DEFAULT 1 FOR active"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Content_type ADD CONSTRAINT DF_Content_type_guid DEFAULT newid() FOR guid"))
        ' The primary key on id must be in place before the later statements in this group add the
        ' foreign keys from Content_type_field and Content, which reference it.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Content_type ADD CONSTRAINT PK_Content_type PRIMARY KEY CLUSTERED (id) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' Unique index on guid. guid is nullable with a newid() default, so ordinary inserts get
        ' distinct values. A SQL Server unique index treats NULL as a value, so at most one row
        ' may have a NULL guid.
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX IX_Content_type ON dbo.Content_type(guid) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Content_type ADD CONSTRAINT FK_Content_type_Users FOREIGN KEY(user_id) REFERENCES dbo.Users(id) ON UPDATE  NO ACTION ON DELETE  NO ACTION"))

        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Content_type_field]( " & lnChar &
                                             "	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
                                             "	[time_stamp] [datetime] NULL, " & lnChar &
                                             "	[field_name] [nvarchar](100) NOT NULL, " & lnChar &
                                             "	[field_type] [nvarchar](10) NOT NULL, " & lnChar &
                                             "	[field_index] [int] NOT NULL, " & lnChar &
                                             "	[field_decimals] [int] NULL, " & lnChar &
                                             "	[field_length] [int] NULL, " & lnChar &
                                             "	[field_position] [int] NOT NULL, " & lnChar &
                                             "	[guid] [uniqueidentifier] NULL, " & lnChar &
                                             "	[content_type_id] [bigint] NOT NULL, " & lnChar &
                                             " CONSTRAINT [PK_Content_type_field] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content_type_field] ADD  CONSTRAINT [DF_Content_type_field_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content_type_field] ADD  CONSTRAINT [DF_Content_type_field_guid]  DEFAULT (newid()) FOR [guid]"))
        ' Each field belongs to a type through the NOT NULL content_type_id, which is checked
        ' against Content_type; a type with fields cannot be deleted.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content_type_field]  WITH CHECK ADD  CONSTRAINT [FK_Content_type_field_Content_type] FOREIGN KEY([content_type_id]) REFERENCES [dbo].[Content_type] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content_type_field] CHECK CONSTRAINT [FK_Content_type_field_Content_type]"))
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX IX_Content_type_field ON dbo.Content_type_field(guid) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))

        ' num columns are numeric(18, 3), so three decimal places are kept. content_type_id is NOT
        ' NULL and, through the foreign key below, ties each record to an existing type.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Content]( " & lnChar &
                                             "	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
                                             "	[time_stamp] [datetime] NULL, " & lnChar &
                                             "	[user_id] [bigint] NULL, " & lnChar &
                                             "	[content_type_id] [bigint] NOT NULL, " & lnChar &
                                             "	[text1] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text2] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text3] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text4] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text5] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text6] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text7] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text8] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text9] [nvarchar](1000) NULL, " & lnChar &
                                             "	[text10] [nvarchar](1000) NULL, " & lnChar &
                                             "	[num1] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num2] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num3] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num4] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num5] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num6] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num7] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num8] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num9] [numeric](18, 3) NULL, " & lnChar &
                                             "	[num10] [numeric](18, 3) NULL, " & lnChar &
                                             "	[date1] [datetime] NULL, " & lnChar &
                                             "	[date2] [datetime] NULL, " & lnChar &
                                             "	[date3] [datetime] NULL, " & lnChar &
                                             "	[date4] [datetime] NULL, " & lnChar &
                                             "	[date5] [datetime] NULL, " & lnChar &
                                             "	[date6] [datetime] NULL, " & lnChar &
                                             "	[date7] [datetime] NULL, " & lnChar &
                                             "	[date8] [datetime] NULL, " & lnChar &
                                             "	[date9] [datetime] NULL, " & lnChar &
                                             "	[date10] [datetime] NULL, " & lnChar &
                                             "	[bit1] [bit] NULL, " & lnChar &
                                             "	[bit2] [bit] NULL, " & lnChar &
                                             "	[bit3] [bit] NULL, " & lnChar &
                                             "	[bit4] [bit] NULL, " & lnChar &
                                             "	[bit5] [bit] NULL, " & lnChar &
                                             "	[bit6] [bit] NULL, " & lnChar &
                                             "	[bit7] [bit] NULL, " & lnChar &
                                             "	[bit8] [bit] NULL, " & lnChar &
                                             "	[bit9] [bit] NULL, " & lnChar &
                                             "	[bit10] [bit] NULL, " & lnChar &
                                             "	[guid] [uniqueidentifier] NULL, " & lnChar &
                                             "	[path] [nvarchar](1000) NULL, " & lnChar &
                                             "	[file_name] [nvarchar](500) NULL, " & lnChar &
                                             " CONSTRAINT [PK_Content] PRIMARY KEY CLUSTERED  " & lnChar &
                                             "([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content] ADD  CONSTRAINT [DF_Content_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content] ADD  CONSTRAINT [DF_Content_guid]  DEFAULT (newid()) FOR [guid]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content]  WITH CHECK ADD  CONSTRAINT [FK_Content_Content_type] FOREIGN KEY([content_type_id]) REFERENCES [dbo].[Content_type] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content] CHECK CONSTRAINT [FK_Content_Content_type]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content]  WITH CHECK ADD  CONSTRAINT [FK_Content_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Content] CHECK CONSTRAINT [FK_Content_Users]"))
        ' Like the other guid indexes in this group, this one is unique, which keeps each non-NULL
        ' guid to a single Content row.
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX IX_Content ON dbo.Content(guid) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("F7E81E89-B259-4DE5-A4A4-1185F9EBD462")
        ' Creates the contacting tables: the Contacting_status lookup, Contacting itself, and the
        ' Contacting_action history. A Contacting row is a prospective person with up to three
        ' phones and an email, optionally tied to a project and, through case_id, to a Document.
        ' Each table gets time_stamp and guid defaults, WITH CHECK foreign keys and a unique guid
        ' index. Every table is created before the keys that reference it.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Contacting_status]( " & lnChar &
                                             "	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
                                             "	[time_stamp] [datetime] NULL, " & lnChar &
                                             "	[guid] [uniqueidentifier] NULL, " & lnChar &
                                             "	[name] [nvarchar](100) NOT NULL, " & lnChar &
                                             "	[description] [nvarchar](4000) NULL, " & lnChar &
                                             "	[active] [bit] NULL, " & lnChar &
                                             "	[user_id] [bigint] NULL, " & lnChar &
                                             " CONSTRAINT [PK_Contacting_status] PRIMARY KEY CLUSTERED ([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_status] ADD  CONSTRAINT [DF_Contacting_status_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_status] ADD  CONSTRAINT [DF_Contacting_status_guid]  DEFAULT (newid()) FOR [guid]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_status] ADD  CONSTRAINT [DF_Contacting_status_active]  DEFAULT ((1)) FOR [active]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_status]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_status_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_status] CHECK CONSTRAINT [FK_Contacting_status_Users]"))
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX [IX_Contacting_status] ON [dbo].[Contacting_status] " & lnChar &
                                             "([guid] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, SORT_IN_TEMPDB = OFF, IGNORE_DUP_KEY = OFF, DROP_EXISTING = OFF, ONLINE = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' name and person_type_id are NOT NULL. case_id stays NULL until the row is linked to a
        ' Document, and Contacting2Case reads it to decide whether a case already exists.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Contacting]( " & lnChar &
                                             "	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
                                             "	[time_stamp] [datetime] NULL, " & lnChar &
                                             "	[guid] [uniqueidentifier] NULL, " & lnChar &
                                             "	[project_id] [bigint] NULL, " & lnChar &
                                             "	[name] [nvarchar](200) NOT NULL, " & lnChar &
                                             "	[address] [nvarchar](150) NULL, " & lnChar &
                                             "	[id_number] [nvarchar](50) NULL, " & lnChar &
                                             "	[city_id] [bigint] NULL, " & lnChar &
                                             "	[phone1] [nvarchar](30) NULL, " & lnChar &
                                             "	[phone2] [nvarchar](30) NULL, " & lnChar &
                                             "	[phone3] [nvarchar](30) NULL, " & lnChar &
                                             "	[email] [nvarchar](100) NULL, " & lnChar &
                                             "	[person_type_id] [bigint] NOT NULL, " & lnChar &
                                             "	[contacting_status_id] [bigint] NULL, " & lnChar &
                                             "	[case_id] [bigint] NULL, " & lnChar &
                                             "	[user_id] [bigint] NULL, " & lnChar &
                                             " CONSTRAINT [PK_Contacting] PRIMARY KEY CLUSTERED  " & lnChar &
                                             "([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] ADD  CONSTRAINT [DF_Contacting_time_stamp]  DEFAULT (getdate()) FOR [time_stamp]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] ADD  CONSTRAINT [DF_Contacting_guid]  DEFAULT (newid()) FOR [guid]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_City] FOREIGN KEY([city_id]) REFERENCES [dbo].[City] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_City]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_Contacting_status] FOREIGN KEY([contacting_status_id]) REFERENCES [dbo].[Contacting_status] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_Contacting_status]"))
        ' While case_id is set it must reference an existing Document; DeleteCase clears it before
        ' deleting a case so this key does not block the delete.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_Document] FOREIGN KEY([case_id]) REFERENCES [dbo].[Document] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_Document]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_Person_type] FOREIGN KEY([person_type_id]) REFERENCES [dbo].[Person_type] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_Person_type]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_Project] FOREIGN KEY([project_id]) REFERENCES [dbo].[Project] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_Project]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting] CHECK CONSTRAINT [FK_Contacting_Users]"))
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX [IX_Contacting] ON [dbo].[Contacting]([guid] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, SORT_IN_TEMPDB = OFF, IGNORE_DUP_KEY = OFF, DROP_EXISTING = OFF, ONLINE = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' Contacting_action is created without time_stamp; the column and its default are added at
        ' the end of this group.
        updateGroup.Items.Add(New UpdateItem("CREATE TABLE [dbo].[Contacting_action]( " & lnChar &
                                             "	[id] [bigint] IDENTITY(1,1) NOT NULL, " & lnChar &
                                             "	[action_id] [bigint] NOT NULL, " & lnChar &
                                             "	[contacting_id] [bigint] NOT NULL, " & lnChar &
                                             "	[action_date] [datetime] NOT NULL, " & lnChar &
                                             "	[description] [nvarchar](4000) NULL, " & lnChar &
                                             "	[guid] [uniqueidentifier] NULL, " & lnChar &
                                             "	[user_id] [bigint] NULL, " & lnChar &
                                             " CONSTRAINT [PK_Contacting_action] PRIMARY KEY CLUSTERED  " & lnChar &
                                             "([id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action] ADD  CONSTRAINT [DF_Contacting_action_guid]  DEFAULT (newid()) FOR [guid]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_action_Action] FOREIGN KEY([action_id]) REFERENCES [dbo].[Action] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action] CHECK CONSTRAINT [FK_Contacting_action_Action]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_action_Contacting] FOREIGN KEY([contacting_id]) REFERENCES [dbo].[Contacting] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action] CHECK CONSTRAINT [FK_Contacting_action_Contacting]"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action]  WITH CHECK ADD  CONSTRAINT [FK_Contacting_action_Users] FOREIGN KEY([user_id]) REFERENCES [dbo].[Users] ([id])"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE [dbo].[Contacting_action] CHECK CONSTRAINT [FK_Contacting_action_Users]"))
        updateGroup.Items.Add(New UpdateItem("CREATE UNIQUE NONCLUSTERED INDEX [IX_Contacting_action] ON [dbo].[Contacting_action]([guid] ASC " & lnChar &
                                             ")WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, SORT_IN_TEMPDB = OFF, IGNORE_DUP_KEY = OFF, DROP_EXISTING = OFF, ONLINE = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' phone_preview joins the three phones with ';' after turning NULLs into '', so a row with
        ' only phone1 '091' shows '091;;'. last_action comes from an OUTER APPLY that picks the
        ' Action name on the contacting's newest Contacting_action by action_date. With no
        ' actions, last_action is NULL.
        updateGroup.Items.Add(New UpdateItem("CREATE VIEW [dbo].[vwContacting] " & lnChar &
                                             "AS " & lnChar &
                                             "SELECT        c.id, c.time_stamp, c.guid, c.project_id, c.name, c.address, c.id_number, c.city_id, c.phone1, c.phone2, c.phone3, ISNULL(c.phone1, '') + ';' + ISNULL(c.phone2, '') + ';' + ISNULL(c.phone3, '') AS phone_preview, c.email,  " & lnChar &
                                             "                         c.contacting_status_id, c.case_id, d.case_number, cs.name AS status_name, p.name AS project_name, ci.name AS city_name, ci.zip AS city_zip, c.person_type_id, pt.name as person_type_name, ca.name as last_action " & lnChar &
                                             "FROM            dbo.Contacting AS c LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.[Document] AS d ON d.id = c.case_id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.Contacting_status AS cs ON cs.id = c.contacting_status_id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.Project AS p ON p.id = c.project_id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.City AS ci ON ci.id = c.city_id LEFT OUTER JOIN " & lnChar &
                                             "						 Person_type pt ON pt.id = c.person_type_id  " & lnChar &
                                             "						 OUTER APPLY (SELECT TOP 1 a.name FROM Contacting_action ca INNER JOIN Action a on a.id = ca.action_id WHERE ca.contacting_id = c.id ORDER BY ca.action_date DESC) ca"))
        ' Converts a Contacting row into a Person and a new Document under @ProjectID, returning
        ' the document id in @CaseID. It returns at once when either input id is NULL or 0. It
        ' also returns when the contacting already has a case_id, and then @CaseID carries that
        ' existing id back. The Person, its Person_data rows, the Document and the Document_person
        ' link are written in one explicit transaction. Each non-empty phone becomes a Person_data
        ' row of type 'P' and the email one of type 'E', all with checked and valid set to 1.
        updateGroup.Items.Add(New UpdateItem("CREATE PROCEDURE [dbo].[Contacting2Case] (@ContactingID bigint, @ProjectID bigint, @CaseID bigint OUTPUT) " & lnChar &
                                             "AS  " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             "  " & lnChar &
                                             "	IF ISNULL(@ContactingID,0) = 0 OR ISNULL(@ProjectID,0) = 0 RETURN; " & lnChar &
                                             " " & lnChar &
                                             "	DECLARE @PersonID bigint; " & lnChar &
                                             "	DECLARE @Name varchar(200); " & lnChar &
                                             "	DECLARE @Address varchar(150); " & lnChar &
                                             "	DECLARE @CityId bigint; " & lnChar &
                                             "	DECLARE @IdNumber varchar(50); " & lnChar &
                                             "	DECLARE @Phone1 varchar(30); " & lnChar &
                                             "	DECLARE @Phone2 varchar(30); " & lnChar &
                                             "	DECLARE @Phone3 varchar(30); " & lnChar &
                                             "	DECLARE @Email varchar(100); " & lnChar &
                                             "	DECLARE @PersonTypeId bigint; " & lnChar &
                                             "	DECLARE @InsertedPerson TABLE ( " & lnChar &
                                             "    PersonID BIGINT " & lnChar &
                                             "	);  " & lnChar &
                                             "	DECLARE @InsertedCase TABLE ( " & lnChar &
                                             "    CaseID BIGINT " & lnChar &
                                             "	);  " & lnChar &
                                             " " & lnChar &
                                             "	SELECT @Name = name, @Address = address, @CityId = city_id, @IdNumber = id_number, @Phone1 = phone1, @Phone2 = phone2, @Phone3 = phone3, @Email = email, @PersonTypeId = person_type_id, @CaseID = case_id " & lnChar &
                                             "	FROM Contacting WHERE id = @ContactingID " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@CaseID,0) != 0 RETURN; " & lnChar &
                                             " " & lnChar &
                                             "	BEGIN TRANSACTION;  " & lnChar &
                                             "	 " & lnChar &
                                             "	INSERT INTO Person (name, address, city_id, id_number, person_type_id) " & lnChar &
                                             "	OUTPUT INSERTED.id INTO @InsertedPerson  " & lnChar &
                                             "	VALUES(@Name, @Address, @CityId, @IdNumber, @PersonTypeId) " & lnChar &
                                             " " & lnChar &
                                             "	SET @PersonID = (SELECT TOP 1 PersonID FROM @InsertedPerson) " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@Phone1,'') != '' " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		INSERT INTO  Person_data (person_id, data_type, name, checked, valid)  " & lnChar &
                                             "		VALUES(@PersonID, 'P', @Phone1, 1, 1) " & lnChar &
                                             "	END " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@Phone2,'') != '' " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		INSERT INTO  Person_data (person_id, data_type, name, checked, valid)  " & lnChar &
                                             "		VALUES(@PersonID, 'P', @Phone2, 1, 1) " & lnChar &
                                             "	END " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@Phone3,'') != '' " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		INSERT INTO  Person_data (person_id, data_type, name, checked, valid)  " & lnChar &
                                             "		VALUES(@PersonID, 'P', @Phone3, 1, 1) " & lnChar &
                                             "	END " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@Email,'') != '' " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		INSERT INTO  Person_data (person_id, data_type, name, checked, valid)  " & lnChar &
                                             "		VALUES(@PersonID, 'E', @Email, 1, 1) " & lnChar &
                                             "	END " & lnChar &
                                             " " & lnChar &
                                             "	INSERT INTO Document(project_id) " & lnChar &
                                             "	OUTPUT INSERTED.id INTO @InsertedCase   " & lnChar &
                                             "	VALUES(@ProjectID) " & lnChar &
                                             " " & lnChar &
                                             "	SET @CaseID = (SELECT TOP 1 CaseID FROM @InsertedCase) " & lnChar &
                                             " " & lnChar &
                                             "	IF ISNULL(@PersonID,0) != 0 AND ISNULL(@CaseID,0) != 0  " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		INSERT INTO Document_person (document_id, person_id) " & lnChar &
                                             "		VALUES (@CaseID, @PersonID) " & lnChar &
                                             "	END	 " & lnChar &
                                             " " & lnChar &
                                             "	COMMIT; " & lnChar &
                                             "END "))
        ' Deletes a case and its dependent rows. Contacting.case_id is cleared first, because
        ' FK_Contacting_Document, created in this group, would otherwise block deleting the
        ' Document. Rows keyed by document_person_id go before Document_person. Document_person,
        ' Document_Tariff and the other tables keyed by document_id go before the final DELETE
        ' from Document. Removing referencing rows first keeps the NO ACTION keys from rejecting a
        ' delete.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[DeleteCase](@CaseId BIGINT) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             "	UPDATE Contacting SET case_id = NULL WHERE case_id = @CaseId " & lnChar &
                                             "	DELETE FROM Document_action WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_action WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_payment WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_payment_plan WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Calendar WHERE document_id=@CaseId OR document_person_id IN (SELECT id FROM Document_person WHERE document_id=@CaseId); " & lnChar &
                                             "	DELETE FROM Document_person_annuity WHERE document_person_id IN (SELECT id FROM Document_person WHERE document_id=@CaseId); " & lnChar &
                                             "	DELETE FROM Communication WHERE document_person_id IN (SELECT id FROM Document_person WHERE document_id=@CaseId); " & lnChar &
                                             "	DELETE FROM Communication WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_person_contact_result WHERE document_person_id IN (SELECT id FROM Document_person WHERE document_id=@CaseId); " & lnChar &
                                             "	DELETE FROM Document_person_survey WHERE document_person_id IN (SELECT id FROM Document_person WHERE document_id=@CaseId); " & lnChar &
                                             "	DELETE FROM Document_person WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_responsible WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_status WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_transaction WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_workflow WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_documentation WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM UsersAction WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document_Tariff WHERE document_id=@CaseId; " & lnChar &
                                             "	DELETE FROM Document WHERE id=@CaseId; " & lnChar &
                                             "END"))
        ' Adds time_stamp to Contacting_action after its creation. The column is nullable, so
        ' existing rows keep NULL, and the default on the next line fills it with getdate() on
        ' later inserts.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Contacting_action ADD time_stamp datetime NULL"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Contacting_action ADD CONSTRAINT DF_Contacting_action_time_stamp DEFAULT getdate() FOR time_stamp"))

        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("67AAD8C3-D23A-4623-8456-72647BA10480")
        ' Adds a nullable parent_id to Calendar, with a nonclustered index for lookups by parent;
        ' vwCalendar is redefined in the same group to expose the column.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Calendar ADD parent_id bigint NULL"))
        updateGroup.Items.Add(New UpdateItem("CREATE NONCLUSTERED INDEX IX_Calendar ON dbo.Calendar(parent_id) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' Calendar is the row source: Calendar_action is RIGHT-joined to it, while the person
        ' chain and Document are LEFT-joined. Every calendar entry therefore appears even without
        ' an action, person or document. The person is reached through Document_person, via the
        ' nested join on c.document_person_id = dp.id.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwCalendar] " & lnChar &
                                             "AS " & lnChar &
                                             "SELECT        c.id, c.time_stamp, c.document_id, c.document_person_id, c.guid, c.calendar_date, c.calendar_action_id, c.description, c.active, c.solved, c.solution, d.case_number, ca.name AS calendar_action_name,  " & lnChar &
                                             "                         p.name AS person_name, dp.person_id, c.user_id, c.reminder, c.reminder_date, c.reminder_minute, c.reminder_hour, c.reminder_day, c.charge_preview, c.parent_id " & lnChar &
                                             "FROM            dbo.Calendar_action AS ca RIGHT OUTER JOIN " & lnChar &
                                             "                         dbo.Calendar AS c ON ca.id = c.calendar_action_id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.Person AS p LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.Document_person AS dp ON p.id = dp.person_id ON c.document_person_id = dp.id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.[Document] AS d ON c.document_id = d.id "))
        ' Rebuilds Calendar.charge_preview for every calendar id found in INSERTED or DELETED, so
        ' an update that moves a charge refreshes both calendars. The inner cursor appends each
        ' charged user's display_name and each charged group's name, each followed by ', '. The
        ' result is trimmed and reversed, a leading comma is stripped, and it is reversed back:
        ' 'U1, G1, ' becomes 'U1, G1'. It is then cut to 1000 characters. With no charges left,
        ' the preview is set to ''.
        updateGroup.Items.Add(New UpdateItem("ALTER TRIGGER [dbo].[trg_calendar_charge]  " & lnChar &
                                             "   ON  [dbo].[Calendar_charge] " & lnChar &
                                             "   AFTER INSERT,DELETE,UPDATE " & lnChar &
                                             "AS  " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             " " & lnChar &
                                             "	DECLARE @calendar_id BIGINT; " & lnChar &
                                             "	DECLARE @name NVARCHAR(1000); " & lnChar &
                                             "	DECLARE @name_full NVARCHAR(MAX); " & lnChar &
                                             " " & lnChar &
                                             "	DECLARE trg_cursor_calendar_all CURSOR FOR  " & lnChar &
                                             "	SELECT DISTINCT a.calendar_id " & lnChar &
                                             "	FROM " & lnChar &
                                             "	(SELECT calendar_id FROM INSERTED UNION ALL SELECT calendar_id FROM DELETED) a " & lnChar &
                                             " " & lnChar &
                                             "	OPEN trg_cursor_calendar_all; " & lnChar &
                                             " " & lnChar &
                                             "	FETCH NEXT FROM trg_cursor_calendar_all INTO @calendar_id; " & lnChar &
                                             "	WHILE @@FETCH_STATUS = 0 " & lnChar &
                                             "	BEGIN " & lnChar &
                                             "		SET @name=''; " & lnChar &
                                             "		SET @name_full=''; " & lnChar &
                                             "		 " & lnChar &
                                             "		DECLARE trg_cursor_calendar_charge CURSOR FOR  " & lnChar &
                                             "		SELECT u.display_name AS name FROM calendar_charge cc INNER JOIN vwUsers u ON cc.user_id=u.id WHERE cc.calendar_id=@calendar_id " & lnChar &
                                             "		UNION ALL " & lnChar &
                                             "		SELECT g.name FROM calendar_charge cc INNER JOIN groups g ON cc.group_id=g.id WHERE cc.calendar_id=@calendar_id; " & lnChar &
                                             "		OPEN trg_cursor_calendar_charge; " & lnChar &
                                             "		FETCH NEXT FROM trg_cursor_calendar_charge INTO @name; " & lnChar &
                                             "		WHILE @@FETCH_STATUS = 0 " & lnChar &
                                             "		BEGIN " & lnChar &
                                             "			SET @name_full = ISNULL(@name_full,'') + ISNULL(@name,'') + ', '; " & lnChar &
                                             "			 " & lnChar &
                                             "			FETCH NEXT FROM trg_cursor_calendar_charge INTO @name; " & lnChar &
                                             "		END; " & lnChar &
                                             "		CLOSE trg_cursor_calendar_charge; " & lnChar &
                                             "		DEALLOCATE trg_cursor_calendar_charge; " & lnChar &
                                             " " & lnChar &
                                             "		IF ISNULL(@name_full,'') != ''  " & lnChar &
                                             "		BEGIN " & lnChar &
                                             "			SET @name_full = REVERSE(STUFF(REVERSE(LTRIM(RTRIM(@name_full))), 1, CASE WHEN SUBSTRING((REVERSE(LTRIM(RTRIM(@name_full)))), 1, 1) = ',' THEN 1 ELSE 0 END, '')); " & lnChar &
                                             "			SET @name_full = SUBSTRING(ISNULL(@name_full,''),1,1000); " & lnChar &
                                             "		END " & lnChar &
                                             "		 " & lnChar &
                                             "		UPDATE Calendar SET charge_preview=@name_full WHERE id=@calendar_id; " & lnChar &
                                             " " & lnChar &
                                             "		FETCH NEXT FROM trg_cursor_calendar_all INTO @calendar_id; " & lnChar &
                                             "	END; " & lnChar &
                                             "	CLOSE trg_cursor_calendar_all; " & lnChar &
                                             "	DEALLOCATE trg_cursor_calendar_all; " & lnChar &
                                             "END "))

        ' Adds parent_object_id to Communication, with an index. EmailUpdate, EmailAdd, SMSAdd and
        ' vwCommunication are redefined later in this group to write and show the column, so it
        ' must be added first.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Communication ADD parent_object_id bigint NULL"))
        updateGroup.Items.Add(New UpdateItem("CREATE NONCLUSTERED INDEX IX_Communication ON dbo.Communication(parent_object_id) WITH( STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]"))
        ' Overwrites the Communication row identified by @mail_id with new links, sender or
        ' recipient, subject, bodies and parent ids. It also resets processed to 0 and records
        ' dbo.GetLoggedUser() as user_id.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[EmailUpdate] (@person_id BIGINT, @document_id BIGINT, @document_person_id BIGINT, @from_to NVARCHAR(200), @subject NVARCHAR(200), @message NVARCHAR(MAX), @message_html NVARCHAR(MAX), @parent_id BIGINT, @mail_id BIGINT, @address NVARCHAR(200), @send_receive_date DATETIME, @parent_object_id BIGINT) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             " " & lnChar &
                                             "    UPDATE Communication  " & lnChar &
                                             "	SET person_id = @person_id, document_id = @document_id, parent_object_id = @parent_object_id, send_received =@send_receive_date, document_person_id = @document_person_id,  from_to = @from_to, subject = @subject, body = @message, body_html = @message_html, processed = 0, user_id = dbo.GetLoggedUser(), parent_id=@parent_id  " & lnChar &
                                             "	WHERE id = @mail_id " & lnChar &
                                             "END "))
        ' Inserts a 'MAIL' Communication row and returns its id from #PK. Person, document and
        ' document-person ids of 0 or NULL are stored as NULL, and a NULL @send_receive_date
        ' becomes the current time. unread is 1 for direction 'IN' and NULL otherwise, so only
        ' incoming mail starts out unread.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[EmailAdd] (@person_id BIGINT, @document_id BIGINT, @document_person_id BIGINT, @from_to NVARCHAR(200), @subject NVARCHAR(200), @message NVARCHAR(MAX), @message_html NVARCHAR(MAX), @file_id BIGINT, @parent_id BIGINT, @direction NVARCHAR(3), @address NVARCHAR(200), @send_receive_date DATETIME, @parent_object_id BIGINT) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             "	CREATE TABLE #PK (id BIGINT not null); " & lnChar &
                                             " " & lnChar &
                                             "	 " & lnChar &
                                             "    INSERT INTO Communication " & lnChar &
                                             "	(person_id, document_id,document_person_id,  type, direction, send_received, from_to, subject, body, body_html, file_id, processed, user_id, parent_id, unread, parent_object_id) " & lnChar &
                                             "	OUTPUT inserted.id into #PK(id) " & lnChar &
                                             "	VALUES " & lnChar &
                                             "	(case when @person_id != 0 then @person_id else null end, case when @document_id != 0 then @document_id else null end, case when @document_person_id != 0 then @document_person_id else null end, 'MAIL', @direction, case when @send_receive_date is not null then @send_receive_date else GetDate() end, @from_to, @subject, @message, @message_html, @file_id, 0, dbo.GetLoggedUser(), @parent_id, case when @direction = 'IN' then 1 else null end, @parent_object_id) " & lnChar &
                                             " " & lnChar &
                                             " " & lnChar &
                                             "	SELECT * FROM #PK; " & lnChar &
                                             "END "))
        ' Inserts an outgoing 'SMS' Communication row stamped with the current time and the logged
        ' user, with processed 0 and the given attempt_next_date, and returns the new id via #PK.
        ' Unlike EmailAdd, it stores @person_id and @document_id exactly as given, so a 0 stays 0.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[SMSAdd] (@person_id BIGINT, @document_id BIGINT, @to NVARCHAR(200), @subject NVARCHAR(200), @message NVARCHAR(MAX), @parent_id BIGINT, @attempt_next_date DATETIME, @parent_object_id BIGINT) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             " " & lnChar &
                                             "	CREATE TABLE #PK (id BIGINT not null); " & lnChar &
                                             " " & lnChar &
                                             "    INSERT INTO Communication " & lnChar &
                                             "	(person_id, document_id, type, direction, send_received, from_to, subject, body, processed, user_id, parent_id, attempt_next_date, parent_object_id) " & lnChar &
                                             "	OUTPUT inserted.id into #PK(id) " & lnChar &
                                             "	VALUES " & lnChar &
                                             "	(@person_id, @document_id, 'SMS', 'OUT', GetDate(), @to, @subject, @message, 0, dbo.GetLoggedUser(), @parent_id, @attempt_next_date, @parent_object_id) " & lnChar &
                                             " " & lnChar &
                                             " " & lnChar &
                                             "	SELECT * FROM #PK; " & lnChar &
                                             "END "))

        ' Adds parent_object_id to vwCommunication. document_name is the document's
        ' person_name_preview, and every join is LEFT, so messages without a file, user or
        ' document still appear.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwCommunication] " & lnChar &
                                             "AS " & lnChar &
                                             "SELECT        c.id, c.time_stamp, c.document_id, c.type, c.direction, c.send_received, c.from_to, c.subject, c.body, c.processed, c.date_processed, c.guid, c.user_id, c.parent_id, u.display_name AS user_display_name, c.body_html,  " & lnChar &
                                             "                         d.person_name_preview AS document_name, d.case_number, c.person_id, c.document_person_id, c.start_time, c.end_time, c.duration, c.state, c.local_number, c.copy, c.file_id, f.file_name, f.file_type, c.unread, c.attempt, c.attempt_locked, c.parent_object_id " & lnChar &
                                             "FROM            dbo.Communication AS c LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.Files AS f ON c.file_id = f.id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.vwUsers AS u ON c.user_id = u.id LEFT OUTER JOIN " & lnChar &
                                             "                         dbo.[Document] AS d ON c.document_id = d.id "))
        ' Adds an optional phone_number_prefix to Project; existing projects get NULL.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Project ADD phone_number_prefix nvarchar(10) NULL"))

        ' Adds invoiced_amount and uninvoiced_amount to vwDocument through two OUTER APPLY sums of
        ' amount + tax_amount over the document's Document_Tariff lines. Lines whose
        ' invoice_head_id is neither NULL nor 0 count as invoiced; the rest count as uninvoiced.
        ' ISNULL returns 0 when a side has no lines. Invoiced lines of 100 + 25 and open lines of
        ' 40 + 10 give 125 and 50. The doc_tran aggregate and balance are the same as in group
        ' 097D2C93.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwDocument] AS   " & lnChar &
                                             "SELECT d.id, d.project_id, d.time_stamp, d.lock_start, d.lock_user, d.active, d.text1, d.text2, d.text3, d.text4, d.text5, d.text6, d.text7, d.text8, d.text9, d.text10, d.num1, d.num2, d.num3, d.num4, d.num5, d.num6, d.num7, d.num8, d.num9,  " & lnChar &
                                             "d.num10, d.date1, d.date2, d.date3, d.date4, d.date5, d.date6, d.date7, d.date8, d.date9, d.date10, d.bit1, d.bit2, d.bit3, d.bit4, d.bit5, d.bit6, d.bit7, d.bit8, d.bit9, d.bit10, d.source_id, p.name AS project_name,  " & lnChar &
                                             "a.name AS action_name, stat.name AS status_name, d.action_id, d.status_id, p.partner_id, e.name AS partner_name, d.internal_number, d.midfielder_number, d.case_number, d.interest_date, d.additional_earnings_preview,  " & lnChar &
                                             "d.real_estate_preview, d.movable_property_preview, d.leadership_preview, d.assets_preview, d.account_preview, d.legal_case_number, d.file_path, d.case_id, d.takeover_date, d.email_preview, d.phone_preview,  " & lnChar &
                                             "d.cell_phone_preview, d.fax_preview, d.print_date, d.status_date, doc_tran.debt_total, doc_tran.debt_interest, settlement.settlement_amount, doc_tran.debt_main, payment.amount AS payment_total, doc_tran.payment_main,  " & lnChar &
                                             "doc_tran.payment_interest, ISNULL(doc_tran.debt_total, 0) - ISNULL(payment.amount, 0) AS balance, d.workflow_item_id, d.minimum_payment, p.workflow_id, wi.name AS workflow_item_name, d.person_name_preview,  " & lnChar &
                                             "d.person_address_preview, d.person_city_preview, d.person_zip_preview, d.person_id_number_preview, d.person_id_number2_preview, d.responsible_preview, d.currency_id, d.contact_strategy_id, d.guid,    " & lnChar &
                                             "cs.name AS contact_strategy_name, d.implementation_activity_id, ia.name AS implementation_activity_name, p.call_center_survey_only, p.call_center_survey_person_data, p.survey_max_count, p.survey_finished_count,    " & lnChar &
                                             "d.survey_finished_preview, d.survey_canceled_preview, d.survey_contact_result_preview_id, scr.name AS survey_contact_result_name, d.last_action_date_preview, p.organization_id, org.name AS organization_name,   " & lnChar &
                                             "d.document_type_id, dt.name AS document_type_name, dt.code AS document_type_code, ISNULL(invoiced.total_amount,0) as invoiced_amount, ISNULL(uninvoiced.total_amount,0) as uninvoiced_amount " & lnChar &
                                             "FROM  dbo.Organization AS org RIGHT OUTER JOIN   " & lnChar &
                                             "dbo.Project AS p ON org.id = p.organization_id RIGHT OUTER JOIN   " & lnChar &
                                             "dbo.[Document] AS d LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Survey_contact_result AS scr ON d.survey_contact_result_preview_id = scr.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Implementation_activity AS ia ON d.implementation_activity_id = ia.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Document_type AS dt ON d.document_type_id = dt.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Contact_Strategy AS cs ON d.contact_strategy_id = cs.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Workflow_item AS wi ON d.workflow_item_id = wi.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Status AS stat ON d.status_id = stat.id LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Action AS a ON d.action_id = a.id ON p.id = d.project_id  " & lnChar &
                                             "OUTER APPLY (SELECT SUM(ISNULL(dt.amount,0) + ISNULL(dt.tax_amount,0)) as total_amount FROM Document_Tariff dt WHERE dt.document_id = d.id AND ISNULL(dt.invoice_head_id,0) != 0) invoiced " & lnChar &
                                             "OUTER APPLY (SELECT SUM(ISNULL(dt.amount,0) + ISNULL(dt.tax_amount,0)) as total_amount FROM Document_Tariff dt WHERE dt.document_id = d.id AND ISNULL(dt.invoice_head_id,0) = 0) uninvoiced " & lnChar &
                                             "LEFT OUTER JOIN   " & lnChar &
                                             "dbo.Entity AS e ON p.partner_id = e.id LEFT OUTER JOIN   " & lnChar &
                                             "    (SELECT SUM((1 - dt.dug_pot) * dt.amount)+ISNULL(tar.amount,0) As debt_total, SUM(Case When transaction_type = 'G' AND dug_pot = 0 THEN dt.amount ELSE 0 END)+ISNULL(tar.amount,0) AS debt_main,   " & lnChar &
                                             "	SUM(CASE WHEN dt.transaction_type = 'K' AND dt.dug_pot = 0 THEN dt.amount ELSE 0 END) AS debt_interest,   " & lnChar &
                                             "	SUM(dug_pot * dt.amount) AS payment_total, SUM(CASE WHEN dt.transaction_type = 'G' AND dt.dug_pot = 1 THEN dt.amount ELSE 0 END) AS payment_main,    " & lnChar &
                                             "    SUM(CASE WHEN transaction_type = 'K' AND dug_pot = 1 THEN dt.amount ELSE 0 END) AS payment_interest, document_id    " & lnChar &
                                             "	FROM dbo.Document_transaction dt  " & lnChar &
                                             "	OUTER APPLY (SELECT SUM(ISNULL(amount,0)+ISNULL(tax_amount,0)) AS amount FROM document_tariff WHERE document_id=dt.document_id AND ISNULL(for_calculation,0)=1) AS tar   " & lnChar &
                                             "	WHERE (ISNULL(dt.active, 0) = 1)   " & lnChar &
                                             "    GROUP BY dt.document_id, tar.amount) AS doc_tran ON doc_tran.document_id = d.id LEFT OUTER JOIN   " & lnChar &
                                             "    (SELECT SUM(amount) AS amount, document_id FROM dbo.Document_payment GROUP BY document_id) AS payment ON payment.document_id = d.id LEFT OUTER JOIN   " & lnChar &
                                             "    (SELECT SUM(settlement_amount) AS settlement_amount, document_id FROM dbo.Document_person WHERE (ISNULL(locked_debt, 0) = 1) GROUP BY document_id) AS settlement ON settlement.document_id = d.id   "))
        ' Config switches for showing the two new vwDocument amounts; both columns are added
        ' nullable in one statement.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Config ADD " & lnChar &
                                             "show_case_invoiced_amount bit NULL, " & lnChar &
                                             "show_case_uninvoiced_amount bit NULL "))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Config ADD CONSTRAINT DF_Config_show_case_invoiced_amount DEFAULT 0 FOR show_case_invoiced_amount"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Config ADD CONSTRAINT DF_Config_show_case_uninvoiced_amount DEFAULT 0 FOR show_case_uninvoiced_amount"))
        ' A default on a nullable column added to an existing table applies only to later inserts,
        ' so existing Config rows would hold NULL; this UPDATE sets them to 0 explicitly.
        updateGroup.Items.Add(New UpdateItem("UPDATE Config SET show_case_invoiced_amount = 0, show_case_uninvoiced_amount = 0"))

        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("8103AAD1-7553-4246-8231-3F61A0B36795")
        ' Adds five descriptive and minimum-charge columns to Document_transaction. The two
        ' minimum-charge defaults of 0 apply only to later inserts, so existing rows keep NULL in
        ' those columns.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD categorization nvarchar(200) NULL, minimum_charge_percent numeric(6, 2) NULL, minimum_charge_amount numeric(18, 2) NULL, description nvarchar(1000) NULL, debt_identification nvarchar(100)"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD CONSTRAINT DF_Document_transaction_minimum_charge_percent DEFAULT 0 FOR minimum_charge_percent"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD CONSTRAINT DF_Document_transaction_minimum_charge_amount DEFAULT 0 FOR minimum_charge_amount"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("DF6F5863-AB6D-4C6C-9801-F2072D382DAC")
        ' Redefines vwDocumentTransaction to expose payment_entity_id and the five columns from
        ' group 8103AAD1, which must run first.
        updateGroup.Items.Add(New UpdateItem("ALTER VIEW [dbo].[vwDocumentTransaction] AS " & lnChar &
                                             "SELECT dt.id, dt.time_stamp, dt.document_id, dt.transaction_date, dt.value_date, dt.interest_date, dt.interest_is_calculated, dt.amount, dt.document_transaction_id, dt.name, dt.dug_pot, dt.position, dt.transaction_type, dt.currency_id, " & lnChar &
                                             "dt.active, dt.guid, dt.external_import_head_id, dt.external_import_unique_id, dt.import_id, c.code AS currency_code, c.name AS currency_name, dt.payment_reference_number, dt.payment_model, dt.payment_iban, " & lnChar &
                                             "e.name AS payment_entity_name, dt.payment_entity_id, dt.categorization, dt.minimum_charge_percent, dt.minimum_charge_amount, dt.description, dt.debt_identification " & lnChar &
                                             "FROM dbo.Document_transaction AS dt LEFT OUTER JOIN dbo.Entity AS e ON dt.payment_entity_id = e.id LEFT OUTER JOIN dbo.Currency AS c ON dt.currency_id = c.id "))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("2B6C8DAA-9829-496C-A0A4-FEFA8F7A65AB")
        ' Adds the table_visible flag and a table_layout text to Bi_layout.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Bi_layout ADD table_visible bit NULL, table_layout nvarchar(MAX) NULL"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Bi_layout ADD CONSTRAINT DF_Bi_layout_table_visible DEFAULT 1 FOR table_visible"))
        ' New layouts get table_visible 1 from the default, while this UPDATE sets every existing
        ' layout to 0. It runs after the column exists and its default is attached.
        updateGroup.Items.Add(New UpdateItem("UPDATE bi_layout SET table_visible = 0"))

        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("9E6172AF-119C-4353-92E0-B3367345A238")
        ' Adds settlement_amount to Document_transaction. Its default of 0 covers later inserts
        ' only, so existing rows keep NULL.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD settlement_amount numeric(18, 2) NULL"))
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Document_transaction ADD CONSTRAINT DF_Document_transaction_settlement_amount DEFAULT 0 FOR settlement_amount"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("EDCED4BB-DFF2-4FD7-B5D4-E83DF92294DF")
        ' Widens Document_transaction.description from 1000 to 4000 characters; a widening ALTER
        ' COLUMN keeps existing values.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE Document_transaction ALTER COLUMN description NVARCHAR(4000);"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("328682E3-F6CF-4369-A777-C019CC2A64DE")
        ' Adds a persisted computed column, name_digits: for data_type 'F', 'C' or 'P' it holds
        ' dbo.GetNumericCharacters(name), and for other types NULL. PERSISTED stores the value in
        ' the row, which SQL Server allows only when the function is deterministic. The stored
        ' value is recomputed whenever name or data_type changes.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE person_data " & lnChar &
                                             "ADD name_digits AS  " & lnChar &
                                             "    CASE  " & lnChar &
                                             "        WHEN [data_type]='F' OR [data_type]='C' OR [data_type]='P' THEN dbo.GetNumericCharacters(name) " & lnChar &
                                             "        ELSE NULL " & lnChar &
                                             "    END " & lnChar &
                                             "PERSISTED; "))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("057CDA97-9678-4693-A193-23C84781B576")
        ' Indexes the computed column in its own group, after the column exists, so
        ' FindPersonByNumber's filters on name_digits can use the index.
        updateGroup.Items.Add(New UpdateItem("CREATE INDEX IX_person_data_name_digits ON person_data(name_digits);"))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("CEAC07D6-F47A-401A-9198-C623CD879EBD")
        ' Finds people by phone number in two passes over Person_data rows of type 'C' or 'P'.
        ' Step 1 compares name_digits with the converted input; with no '%' or '_' in that input,
        ' LIKE acts as equality. Only when that finds nothing does step 2 remove '+', spaces and
        ' leading zeros and accept a row when either string ends with the other. A converted input
        ' '0091234567' becomes '91234567', which matches stored '38591234567' and stored
        ' '1234567'. Empty stored values are excluded.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[FindPersonByNumber] (@PhoneNumber VARCHAR(100)) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "    SET NOCOUNT ON; " & lnChar &
                                             "    -- Temporary table for output " & lnChar &
                                             "    CREATE TABLE #tb " & lnChar &
                                             "    ( " & lnChar &
                                             "        id BIGINT, " & lnChar &
                                             "        name NVARCHAR(200), " & lnChar &
                                             "        [address] NVARCHAR(150), " & lnChar &
                                             "        phone_preview NVARCHAR(1000), " & lnChar &
                                             "        cell_phone_preview NVARCHAR(1000) " & lnChar &
                                             "    ); " & lnChar &
                                             " " & lnChar &
                                             "    -- Normalize the input phone number (keep digits only) " & lnChar &
                                             "    DECLARE @NormalizedPhone VARCHAR(100); " & lnChar &
                                             "    SET @NormalizedPhone = dbo.GetNumericCharacters(@PhoneNumber); " & lnChar &
                                             " " & lnChar &
                                             "    IF @NormalizedPhone IS NOT NULL AND @NormalizedPhone <> '' " & lnChar &
                                             "    BEGIN " & lnChar &
                                             "        -- Step 1: Direct match on the persisted numeric column " & lnChar &
                                             "        INSERT INTO #tb (id, name, [address], phone_preview, cell_phone_preview) " & lnChar &
                                             "        SELECT DISTINCT " & lnChar &
                                             "            p.id, p.name, p.address, p.phone_preview, p.cell_phone_preview " & lnChar &
                                             "        FROM person p " & lnChar &
                                             "        INNER JOIN person_data pd ON p.id = pd.person_id " & lnChar &
                                             "        WHERE pd.data_type IN ('C','P') " & lnChar &
                                             "          AND pd.name_digits LIKE @NormalizedPhone; " & lnChar &
                                             " " & lnChar &
                                             "        -- Step 2: Fallback if no match (strip '+', spaces, leading zeros) " & lnChar &
                                             "        IF NOT EXISTS (SELECT 1 FROM #tb) " & lnChar &
                                             "        BEGIN " & lnChar &
                                             "            DECLARE @CleanPhone VARCHAR(100); " & lnChar &
                                             "            SET @CleanPhone = REPLACE(@NormalizedPhone, '+', ''); " & lnChar &
                                             "            SET @CleanPhone = REPLACE(@CleanPhone, ' ', ''); " & lnChar &
                                             "            SET @CleanPhone = SUBSTRING(@CleanPhone, PATINDEX('%[^0]%', @CleanPhone), 100); " & lnChar &
                                             " " & lnChar &
                                             "            INSERT INTO #tb (id, name, [address], phone_preview, cell_phone_preview) " & lnChar &
                                             "            SELECT DISTINCT " & lnChar &
                                             "                p.id, p.name, p.address, p.phone_preview, p.cell_phone_preview " & lnChar &
                                             "            FROM person p " & lnChar &
                                             "            INNER JOIN person_data pd ON p.id = pd.person_id " & lnChar &
                                             "            WHERE pd.data_type IN ('C','P') " & lnChar &
                                             "              AND ( " & lnChar &
                                             "                    pd.name_digits LIKE '%' + @CleanPhone " & lnChar &
                                             "                    OR @CleanPhone LIKE '%' + pd.name_digits " & lnChar &
                                             "                  ) " & lnChar &
                                             "              AND pd.name_digits <> ''; " & lnChar &
                                             "        END " & lnChar &
                                             "    END " & lnChar &
                                             "    -- Return results " & lnChar &
                                             "    SELECT * FROM #tb; " & lnChar &
                                             "    DROP TABLE #tb; " & lnChar &
                                             "END; "))
        ' A NULL or empty converted input skips both steps and returns an empty result. An
        ' all-zero input survives the leading-zero strip unchanged: PATINDEX returns 0, and
        ' SUBSTRING from position 0 still starts at the first character.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("BE653A0B-3DB1-4D1E-9061-D764AF4F4BE6")
        ' Same procedure as in group CEAC07D6 except for the fallback's final filter: a stored
        ' number now needs more than six digits to take part in suffix matching. With the cleaned
        ' input '91234567', stored '1234567' (seven digits) still matches. Stored '4567' no longer
        ' does, although the previous version accepted it because it was non-empty.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[FindPersonByNumber] (@PhoneNumber VARCHAR(100)) AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "    SET NOCOUNT ON; " & lnChar &
                                             "    -- Temporary table for output " & lnChar &
                                             "    CREATE TABLE #tb " & lnChar &
                                             "    ( " & lnChar &
                                             "        id BIGINT, " & lnChar &
                                             "        name NVARCHAR(200), " & lnChar &
                                             "        [address] NVARCHAR(150), " & lnChar &
                                             "        phone_preview NVARCHAR(1000), " & lnChar &
                                             "        cell_phone_preview NVARCHAR(1000) " & lnChar &
                                             "    ); " & lnChar &
                                             " " & lnChar &
                                             "    -- Normalize the input phone number (keep digits only) " & lnChar &
                                             "    DECLARE @NormalizedPhone VARCHAR(100); " & lnChar &
                                             "    SET @NormalizedPhone = dbo.GetNumericCharacters(@PhoneNumber); " & lnChar &
                                             " " & lnChar &
                                             "    IF @NormalizedPhone IS NOT NULL AND @NormalizedPhone <> '' " & lnChar &
                                             "    BEGIN " & lnChar &
                                             "        -- Step 1: Direct match on the persisted numeric column " & lnChar &
                                             "        INSERT INTO #tb (id, name, [address], phone_preview, cell_phone_preview) " & lnChar &
                                             "        SELECT DISTINCT " & lnChar &
                                             "            p.id, p.name, p.address, p.phone_preview, p.cell_phone_preview " & lnChar &
                                             "        FROM person p " & lnChar &
                                             "        INNER JOIN person_data pd ON p.id = pd.person_id " & lnChar &
                                             "        WHERE pd.data_type IN ('C','P') " & lnChar &
                                             "          AND pd.name_digits LIKE @NormalizedPhone; " & lnChar &
                                             " " & lnChar &
                                             "        -- Step 2: Fallback if no match (strip '+', spaces, leading zeros) " & lnChar &
                                             "        IF NOT EXISTS (SELECT 1 FROM #tb) " & lnChar &
                                             "        BEGIN " & lnChar &
                                             "            DECLARE @CleanPhone VARCHAR(100); " & lnChar &
                                             "            SET @CleanPhone = REPLACE(@NormalizedPhone, '+', ''); " & lnChar &
                                             "            SET @CleanPhone = REPLACE(@CleanPhone, ' ', ''); " & lnChar &
                                             "            SET @CleanPhone = SUBSTRING(@CleanPhone, PATINDEX('%[^0]%', @CleanPhone), 100); " & lnChar &
                                             " " & lnChar &
                                             "            INSERT INTO #tb (id, name, [address], phone_preview, cell_phone_preview) " & lnChar &
                                             "            SELECT DISTINCT " & lnChar &
                                             "                p.id, p.name, p.address, p.phone_preview, p.cell_phone_preview " & lnChar &
                                             "            FROM person p " & lnChar &
                                             "            INNER JOIN person_data pd ON p.id = pd.person_id " & lnChar &
                                             "            WHERE pd.data_type IN ('C','P') " & lnChar &
                                             "              AND ( " & lnChar &
                                             "                    pd.name_digits LIKE '%' + @CleanPhone " & lnChar &
                                             "                    OR @CleanPhone LIKE '%' + pd.name_digits " & lnChar &
                                             "                  ) " & lnChar &
                                             "              AND LEN(ISNULL(pd.name_digits,''))>6; " & lnChar &
                                             "        END " & lnChar &
                                             "    END " & lnChar &
                                             "    -- Return results " & lnChar &
                                             "    SELECT * FROM #tb; " & lnChar &
                                             "    DROP TABLE #tb; " & lnChar &
                                             "END; "))
        ' The exact-match step is unchanged, so a stored value of any length still matches when it
        ' equals the converted input.
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        '========================== 
        'NEW GROUP START
        updateGroup = New UpdateGroup("1431AA00-48A2-45D2-85B6-27A2A06699AD")
        ' Adds sound_file to Call_history. GetCallHistory, redefined in this group, returns that
        ' column, so the column must exist first.
        updateGroup.Items.Add(New UpdateItem("ALTER TABLE dbo.Call_history ADD sound_file nvarchar(500) NULL;"))
        ' Returns the logged user's most recent calls, newest time_stamp first. A NULL @TopN falls
        ' back to 100, and a NULL or '' @Direction returns every direction; any other value keeps
        ' only rows whose direction equals it.
        updateGroup.Items.Add(New UpdateItem("ALTER PROCEDURE [dbo].[GetCallHistory](@TopN INT = 100, @Direction VARCHAR(100) = '') AS " & lnChar &
                                             "BEGIN " & lnChar &
                                             "	SET NOCOUNT ON; " & lnChar &
                                             "	DECLARE @user_id BIGINT; " & lnChar &
                                             "	SELECT @user_id=dbo.GetLoggedUser(); " & lnChar &
                                             " " & lnChar &
                                             "	SET @topN = ISNULL(@topN,100); " & lnChar &
                                             "	SET @Direction = ISNULL(@Direction,''); " & lnChar &
                                             " " & lnChar &
                                             "	SELECT TOP (@TopN) id, time_stamp, direction, from_to, user_id, start_time, end_time, duration, state, local_number, sound_file " & lnChar &
                                             "	FROM Call_history  " & lnChar &
                                             "	WHERE user_id = @user_id AND (@Direction='' OR direction = @Direction) " & lnChar &
                                             "	ORDER BY time_stamp DESC; " & lnChar &
                                             "END "))
        fullUpdateList.Add(updateGroup)
        'NEW GROUP END

        Dim sqlGroups As String = String.Join(";", fullUpdateList)
        ' VB array bounds are inclusive, so parameters(0) has exactly one slot, for the
        ' GroupIdList parameter filled on the next line.
        Dim parameters(0) As ObdaBex.Database.DatabaseLayerParameter
        ' GroupIdList carries the groups joined with ';', each one rendered by its ToString, so
        ' the text DatabaseVersionCheck receives is whatever UpdateGroup.ToString produces.
        AddDabaseLayerParameter(parameters, "GroupIdList", ObdaBex.Database.Types.DatabaseLayerDBType.String, sqlGroups)
        ' GroupsStillToRun reads the first column of each row of this table and matches it against
        ' the Id of the groups in fullUpdateList.
        Dim dt As DataTable = Common.ExecuteProc("DatabaseVersionCheck", parameters)

        ' Every call sends the whole list. Only the server's answer decides which groups come
        ' back, and they come back in the order of its rows, not in list order.
        Return GroupsStillToRun(fullUpdateList, dt)

    End Function

    ''' <summary>
    ''' The groups the server's DatabaseVersionCheck answered with (one group id per row, any
    ''' case), in the order of its rows; Nothing when it answered none.
    ''' </summary>
    Friend Shared Function GroupsStillToRun(fullUpdateList As List(Of UpdateGroup), dt As DataTable) As List(Of UpdateGroup)
        ' A Nothing table and a table without rows both mean there is nothing to run, and both
        ' lead to the Else branch.
        If Not dt Is Nothing AndAlso dt.Rows.Count > 0 Then
            Dim resultGroups As New List(Of UpdateGroup)
            Dim resultRow As DataRow
            Dim ResultId As String = ""
            For Each resultRow In dt.Rows
                ' The first column is converted with ToString and upper-cased, and the group Id is
                ' upper-cased as well, so 'ab12' and 'AB12' match the same group.
                ResultId = resultRow(0).ToString.ToUpper
                ' FirstOrDefault scans the full list once per row. An id that matches no group
                ' adds Nothing, and an id returned twice adds the same group twice, so the list
                ' length equals the row count.
                resultGroups.Add((From g In fullUpdateList Where g.Id.ToUpper = ResultId).FirstOrDefault)
            Next
            Return resultGroups
        Else
            ' Returning Nothing instead of an empty list is why CheckDatabaseUpgrade tests for
            ' Nothing before reading Count.
            Return Nothing
        End If

    End Function
#End Region
End Class
