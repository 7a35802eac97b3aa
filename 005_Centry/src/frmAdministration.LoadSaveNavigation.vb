' Runs the administration form's section switching, the setup done on open, and the save. Load
' places every section panel in MainPanel and opens the main section through SelectedItemType,
' whose setter hides all panels and shows the chosen one, syncing the nav bar and header label.
' The link handlers only assign that property. Load also rebuilds the person-check lists from the
' stored semicolon string, fills mail and invoice-counter choices, and loads holidays. Save runs
' one transaction: TM saves the bound record, then an UPDATE writes the person-check string from
' CreatePersonCheckValue, and the four extended-field grids are written; any failure rolls back.
Imports ObdaBex.Database
Imports ObdaBex.Functions

Partial Public Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    ''' <summary>
    ''' Switching sections goes through this setter, which keeps panel visibility, the nav bar
    ''' selection and LabelItemType consistent with the stored value.
    ''' </summary>
    Private Property SelectedItemType As ItemType
        Get
            Return _SelectedItemType
        End Get
        Set(ByVal value As ItemType)
            _SelectedItemType = value
            ' strType stays empty when the value matches no case, so the header label is cleared.
            Dim strType As String = ""

            'skrivanje panela
            PanelMain.Visible = False
            PanelCallingCentar.Visible = False
            PanelProject.Visible = False
            PanelFinance.Visible = False
            PanelCommunication.Visible = False
            PanelReport.Visible = False
            PanelUpdate.Visible = False
            PanelNautilus.Visible = False
            PanelDocument.Visible = False
            PanelHistory.Visible = False
            PanelCalendar.Visible = False

            ' Only the matching case shows a panel again. A value not listed here leaves every
            ' panel hidden and the nav bar selection unchanged.
            Select Case _SelectedItemType
                Case ItemType.Main
                    PanelMain.Visible = True
                    ' Selecting the group's first link keeps the nav bar in step when the section
                    ' is set from code, as Load does. Each group needs at least one link, or
                    ' Links(0) fails.
                    NC.SelectedLink = ItemMain.Links(0)
                    strType = "Osnovni podaci"
                Case ItemType.CallingCentar
                    PanelCallingCentar.Visible = True
                    NC.SelectedLink = ItemCallingCentar.Links(0)
                    strType = "Pozivni centar"
                Case ItemType.Project
                    PanelProject.Visible = True
                    NC.SelectedLink = ItemProject.Links(0)
                    strType = "Projekti"
                Case ItemType.Finance
                    PanelFinance.Visible = True
                    NC.SelectedLink = ItemFinance.Links(0)
                    strType = "Financije"
                Case ItemType.Communication
                    PanelCommunication.Visible = True
                    NC.SelectedLink = ItemCommunication.Links(0)
                    strType = "Komunikacija"
                Case ItemType.Report
                    PanelReport.Visible = True
                    NC.SelectedLink = ItemReports.Links(0)
                    strType = "Izvještaji"
                Case ItemType.Update
                    PanelUpdate.Visible = True
                    NC.SelectedLink = ItemUpdate.Links(0)
                    strType = "Nove verzije"
                Case ItemType.Nautilus
                    PanelNautilus.Visible = True
                    NC.SelectedLink = ItemNautilus.Links(0)
                    strType = "Nautilus"
                Case ItemType.Document
                    PanelDocument.Visible = True
                    NC.SelectedLink = ItemDocument.Links(0)
                    strType = "Dokumenti"
                Case ItemType.History
                    PanelHistory.Visible = True
                    NC.SelectedLink = ItemHistory.Links(0)
                    strType = "Povjesnost"
                Case ItemType.Calendar
                    PanelCalendar.Visible = True
                    NC.SelectedLink = ItemCalendar.Links(0)
                    strType = "Kalendar"
            End Select

            ' The label is set after the Select so it always reflects the latest assignment,
            ' including the empty case.
            LabelItemType.Text = strType

        End Set
    End Property

    Private Sub frmAdministration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'dodavanje panela na main panel
        MainPanel.Controls.Add(PanelMain)
        ' The setter only toggles Visible, so every panel must already be in MainPanel before
        ' SelectedItemType is first assigned below.
        MainPanel.Controls.Add(PanelCallingCentar)
        MainPanel.Controls.Add(PanelProject)
        MainPanel.Controls.Add(PanelFinance)
        MainPanel.Controls.Add(PanelCommunication)
        MainPanel.Controls.Add(PanelReport)
        MainPanel.Controls.Add(PanelUpdate)
        MainPanel.Controls.Add(PanelNautilus)
        MainPanel.Controls.Add(PanelDocument)
        MainPanel.Controls.Add(PanelHistory)
        MainPanel.Controls.Add(PanelCalendar)

        'Postavljanje primarnog panela
        SelectedItemType = ItemType.Main

        'Provjera postoje li novi parametri u osobama (OIB, HPB)
        NewPersonCheckDataList = New DataTable
        ' The full list has an id column holding the field key and a name column holding its
        ' display label. It is the source for NewPersonCheckL2.
        NewPersonCheckDataList.Columns.Add("id")
        NewPersonCheckDataList.Columns.Add("name")
        Functions.AddDataRow(NewPersonCheckDataList, "name", "Naziv osobe")
        Functions.AddDataRow(NewPersonCheckDataList, "id_number", "OIB")
        Functions.AddDataRow(NewPersonCheckDataList, "id_number2", "MBG")
        NewPersonCheckL2.DataSource = NewPersonCheckDataList

        ' Clone copies only the columns, so NewPersonCheckData starts empty and is filled with
        ' just the stored selections.
        NewPersonCheckData = NewPersonCheckDataList.Clone

        ' The stored value is split on ';' and each trimmed token is looked up by id. For example,
        ' "name; id_number" yields the rows for Naziv osobe and OIB in that order. Blank or
        ' unknown tokens add nothing, and a repeated token adds its row again.
        For Each Pom As String In TM.GetCurrentValue(NewPersonCheck).ToString.Split(";"c)
            Pom = Trim(Pom)
            If Pom <> "" Then
                For Each Red As DataRow In NewPersonCheckDataList.Rows
                    If Red("id") = Pom Then
                        Functions.AddDataRow(NewPersonCheckData, Red("id"), Red("name"))
                        ' Ids are unique in the full list, so the search stops at the first match.
                        Exit For
                    End If
                Next
            End If
        Next

        ' L1 shows the chosen fields and L2 all available ones. CreatePersonCheckValue later reads
        ' L1 back when saving.
        NewPersonCheckL1.DataSource = NewPersonCheckData

        'Mailovi
        'Postavljanje vrijednosti
        combo_mail_incoming_encryption.Properties.Items.Add("Bez enkripcije")
        combo_mail_incoming_encryption.Properties.Items.Add("SSL")
        combo_mail_incoming_encryption.Properties.Items.Add("TLS")
        ' The default is applied only when EditValue is DBNull, meaning no stored value. A saved
        ' choice is kept.
        If combo_mail_incoming_encryption.EditValue Is DBNull.Value Then combo_mail_incoming_encryption.EditValue = "Bez enkripcije"

        combo_mail_outgoing_encryption.Properties.Items.Add("Bez enkripcije")
        combo_mail_outgoing_encryption.Properties.Items.Add("SSL")
        combo_mail_outgoing_encryption.Properties.Items.Add("TLS")
        If combo_mail_outgoing_encryption.EditValue Is DBNull.Value Then combo_mail_outgoing_encryption.EditValue = "Bez enkripcije"

        combo_mail_incoming_protocol.Properties.Items.Add("POP3")
        combo_mail_incoming_protocol.Properties.Items.Add("IMAP")
        If combo_mail_incoming_protocol.EditValue Is DBNull.Value Then combo_mail_incoming_protocol.EditValue = "POP3"


        'NAUTILUS
        'Brojača za FINA racune
        Dim _InvoiceCounterDataList As New DataTable
        ' Lookup source for the invoice counter type, offering two modes with codes NU and PP.
        _InvoiceCounterDataList.Columns.Add("code")
        _InvoiceCounterDataList.Columns.Add("name")
        'tip brojača
        Dim naplatniuredjaj As DataRow = _InvoiceCounterDataList.NewRow
        naplatniuredjaj("code") = "NU"
        naplatniuredjaj("name") = "Brojeve određuj prema naplatnom uređaju"
        _InvoiceCounterDataList.Rows.Add(naplatniuredjaj)
        Dim poslovniprostor As DataRow = _InvoiceCounterDataList.NewRow
        poslovniprostor("code") = "PP"
        poslovniprostor("name") = "Brojeve određuj prema poslovnom prostoru"
        _InvoiceCounterDataList.Rows.Add(poslovniprostor)
        InvoiceCounterType.Properties.DataSource = _InvoiceCounterDataList

        'Učitavanje državnih praznika
        LoadHolidays()

        ' Records that the configuration record, identified by TM's primary key, was opened.
        CreateEventLog(DataObjectType.Config, eActionMode.OPEN, TM.PrimaryKeyValue, 0, "")

        ' PanelDMS is placed at the same vertical position as PanelDocumentSaveFolder.
        PanelDMS.Top = PanelDocumentSaveFolder.Top

    End Sub
    Private Sub chkProjectAllowDelete_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProjectAllowDelete.CheckedChanged
        ' Both checkboxes re-run Visibility so controls that depend on them update immediately.
        Visibility()
    End Sub
    Private Sub chkProjectUserPass_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkProjectUserPass.CheckedChanged
        Visibility()
    End Sub
    Private Sub barBtnClose_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnClose.ItemClick
        ' Cancel tells the caller nothing was saved.
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub
    Private Sub barBtnSave_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles barBtnSave.ItemClick
        Try
            ' Every write below runs in this transaction, so the record save, the UPDATE and the
            ' grid writes commit or roll back together.
            Common.BeginTransaction()

            ' Values below 1 are raised to 1 before saving, so a zero or negative lock time is
            ' never stored.
            If LockMinutes.Value < 1 Then LockMinutes.Value = 1

            'ubacen poziv na funkciju za snimanje podataka u bazu
            If TM.Command(TransactionManager.CommandType.Save) < 0 Then
                Common.RollbackTransaction()
                Exit Sub
            End If

            Dim Parameters As DatabaseLayerParameter() = Nothing
            Dim SQL As String

            'Izmjena vrijednosti zbog provjere novih parametara osobe
            AddDabaseLayerParameter(Parameters, "new_person_check", Types.DatabaseLayerDBType.String, CreatePersonCheckValue)

            'Izmjena ostalih vrijednosti
            AddDabaseLayerParameter(Parameters, "id", Types.DatabaseLayerDBType.Number, CInt(TM.PrimaryKeyValue))

            ' new_person_check is written by a separate parameterised UPDATE on the same config
            ' row, keyed by TM's primary key.
            SQL = "UPDATE config SET new_person_check=@new_person_check WHERE id=@id"
            Common.ExecuteSQL(SQL, Parameters)

            'Proširena polja
            'Textualna
            Dim dat As DataTable = CType(gcTextual.DataSource, DataTable)
            Common.UpdateDataTable("person_extended_fields", dat, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)

            'Numerirča
            dat = CType(gcNumeric.DataSource, DataTable)
            Common.UpdateDataTable("person_extended_fields", dat, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)

            'Datumska
            dat = CType(gcDate.DataSource, DataTable)
            Common.UpdateDataTable("person_extended_fields", dat, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)

            'Compo
            dat = CType(gcBit.DataSource, DataTable)
            Common.UpdateDataTable("person_extended_fields", dat, "", Nothing, Nothing, False, Types.DatabaseLayerDBType.Number)

            ' The commit comes only after every write has succeeded.
            Common.CommitTransaction()

            ' Configuration is re-read after the commit, so the application and its caption use
            ' the new values.
            GetSystemConfiguration()

            ShowApplicationCaption()

            ' Logs the update only after a successful commit.
            CreateEventLog(DataObjectType.Config, eActionMode.UPDATE, TM.PrimaryKeyValue, 0, "")

            Me.DialogResult = DialogResult.OK
            Me.Close()
        Catch ex As Exception
            ' Any exception undoes all writes made so far and reports the error. The form stays
            ' open for another attempt.
            Common.RollbackTransaction()
            Errors.Message(ex, True)
        End Try
    End Sub
    Private Function CreatePersonCheckValue() As String
        Dim vrijednost As String = ""
        ' Each value in L1 is appended followed by ';'. For example, name and id_number give
        ' "name;id_number;".
        For i As Integer = 0 To NewPersonCheckL1.ItemCount - 1
            vrijednost &= NewPersonCheckL1.GetItemValue(i) & ";"
        Next

        ' A non-empty result always ends in ';', and Mid drops that last character, turning
        ' "name;id_number;" into "name;id_number". An empty L1 returns "".
        vrijednost = Trim(vrijednost)
        If vrijednost <> "" Then vrijednost = Mid(vrijednost, 1, Len(vrijednost) - 1)

        Return vrijednost
    End Function
    Private Sub ItemCallingCentar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemCallingCentar.LinkClicked
        ' Each link handler only sets SelectedItemType. The setter does all panel switching and
        ' nav bar syncing.
        SelectedItemType = ItemType.CallingCentar
    End Sub
    Private Sub ItemMain_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemMain.LinkClicked
        SelectedItemType = ItemType.Main
    End Sub
    Private Sub ItemNautilus_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemNautilus.LinkClicked
        SelectedItemType = ItemType.Nautilus
    End Sub
    Private Sub ItemProject_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemProject.LinkClicked
        SelectedItemType = ItemType.Project
    End Sub
    Private Sub ItemReports_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemReports.LinkClicked
        SelectedItemType = ItemType.Report
    End Sub
    Private Sub ItemUpdate_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemUpdate.LinkClicked
        SelectedItemType = ItemType.Update
    End Sub
    Private Sub ItemCommunication_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemCommunication.LinkClicked
        SelectedItemType = ItemType.Communication
    End Sub
    Private Sub ItemFinance_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemFinance.LinkClicked
        SelectedItemType = ItemType.Finance
    End Sub
    Private Sub ItemDocument_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemDocument.LinkClicked
        SelectedItemType = ItemType.Document
    End Sub
    Private Sub ItemHistory_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles ItemHistory.LinkClicked
        SelectedItemType = ItemType.History
    End Sub
End Class
