' Keeps a list of server connection definitions in a grid, where each row holds a guid, a name and
' the XML of one connection element. ServerTB is filled and bound to the grid on load. Adding,
' editing and importing change that table and then call SaveSrv, which wraps every row's XML in a
' connections root and passes it to SaveServers. Editing goes through frmServer, whose
' XMLDefinition is parsed to refresh the guid and name columns. Export writes only the selected
' rows in the same wrapped form.
Imports System.Xml
Imports DevExpress.XtraGrid.Views.Grid

Imports DevExpress.XtraBars

Public Class frmServerList

  ''' <summary>
  ''' Built once per form instance and later bound as the grid's data source, so SaveSrv reading
  ''' Grid.DataSource sees the same rows.
  ''' </summary>
  Dim ServerTB As DataTable = CreateServersDataTable()

#Region "FORM"

  Private Sub frmServerList_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
      If e.KeyCode = Keys.Escape Then
          Me.DialogResult = System.Windows.Forms.DialogResult.OK
      End If
  End Sub

  Private Sub frmServerList_Load(sender As Object, e As EventArgs) Handles Me.Load
    Try
      LoadServers(ServerTB)
      Grid.DataSource = ServerTB
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub
#End Region

#Region "FUNCTIONS"

  Public Function NewItem() As Boolean
    If ServerTB IsNot Nothing Then
      ' An empty table is reloaded and rebound first, so the new row joins the stored servers
      ' instead of being saved alone.
      If ServerTB.Rows.Count <= 0 Then
        LoadServers(ServerTB)
        Grid.DataSource = ServerTB
      End If
    End If

    Dim I As New frmServer
    If I.ShowDialog(AppMainForm) = DialogResult.OK Then
      Dim R As DataRow = ServerTB.NewRow
      Dim Doc As New XmlDocument
      ' The definition must have a connection root with guid and name children, since InnerText is
      ' read straight from both nodes.
      Doc.LoadXml(I.XMLDefinition)

      R.Item("guid") = Doc.SelectSingleNode("connection/guid").InnerText
      R.Item("name") = Doc.SelectSingleNode("connection/name").InnerText
      R.Item("xml") = I.XMLDefinition
      ServerTB.Rows.Add(R)
      SaveSrv()
      Return True
    End If

    Return False
  End Function

  Private Sub OpenItem()
    If View.SelectedRowsCount > 0 Then
      ' Only the first selected row is opened, even when several are selected.
      Dim R As DataRow = View.GetDataRow(View.GetSelectedRows(0))
      Dim I As New frmServer
      I.XMLDefinition = CType(R.Item("xml"), String)
      If I.ShowDialog(Me) = DialogResult.OK Then
        Dim Doc As New XmlDocument
        Doc.LoadXml(I.XMLDefinition)

        R.Item("guid") = Doc.SelectSingleNode("connection/guid").InnerText
        R.Item("name") = Doc.SelectSingleNode("connection/name").InnerText
        R.Item("xml") = I.XMLDefinition

        ' R belongs to the bound table, so the grid shows the new values and the whole list is
        ' written again.
        SaveSrv()
      End If
    End If
  End Sub

  Private Sub DeleteItem()
    If View.SelectedRowsCount > 0 Then
      If MsgBox("OBRISATI OZNAČENE SERVERE?", MsgBoxStyle.Question + vbYesNo) = vbYes Then
        View.DeleteSelectedRows()
      End If
      SaveSrv()
    End If
  End Sub

  Private Sub View_KeyDown(sender As Object, e As KeyEventArgs) Handles View.KeyDown
    If e.KeyCode = Keys.Enter Then OpenItem()
    If e.KeyCode = Keys.Delete Then DeleteItem()
  End Sub

  Private Sub View_MouseDown(sender As Object, e As MouseEventArgs) Handles View.MouseDown
    If e.Button = Windows.Forms.MouseButtons.Left AndAlso e.Clicks = 2 Then OpenItem()
  End Sub

  Private Sub SaveSrv()
    Dim XMLDef As String = ""

    ' Row XML is joined in table order, so two rows give
    ' <connections><connection>…</connection><connection>…</connection></connections>.
    For Each R As DataRow In CType(Grid.DataSource, DataTable).Rows
      XMLDef &= R.Item("xml")
    Next

    XMLDef = "<connections>" & XMLDef & "</connections>"

    SaveServers(XMLDef)
  End Sub

  Private Sub TestItem()
    If View.SelectedRowsCount > 0 Then
      TestConnection(CType(View.GetDataRow(View.GetSelectedRows(0)).Item("xml"), String))
    End If
  End Sub

  Private Sub menu_new_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_new.ItemClick, contextMenuNewServer.ItemClick
    NewItem()
  End Sub

  Private Sub menu_edit_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_edit.ItemClick, contextMenuUpdateServer.ItemClick
    OpenItem()
  End Sub

  Private Sub menu_delete_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_delete.ItemClick
    DeleteItem()
  End Sub

  Private Sub menu_test_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_test.ItemClick, contextMenuTestServer.ItemClick
    TestItem()
  End Sub

  Private Sub Export()
    Try
      If SFD.ShowDialog(Me) = DialogResult.OK Then
        Dim XMLDef As String = ""
        Dim R As DataRow = Nothing

        ' GetSelectedRows returns row handles, so only the selected servers are exported; with
        ' none selected the file holds an empty connections element.
        For Each I As Integer In View.GetSelectedRows
          R = View.GetDataRow(I)
          XMLDef &= R.Item("xml")
        Next

        XMLDef = "<connections>" & XMLDef & "</connections>"

        SaveConnectionsToFile(SFD.FileName, XMLDef)
      End If
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  Private Sub menu_export_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_export.ItemClick, contextMenuExportServer.ItemClick
    Export()
  End Sub

  Private Sub Import()
    Try
      ' AndAlso skips reading when the dialog is cancelled, and saving happens only when
      ' ReadConnectionsFromFile returns True.
      If OFD.ShowDialog(Me) = DialogResult.OK AndAlso ReadConnectionsFromFile(OFD.FileName, ServerTB) Then
        SaveSrv()
      End If
    Catch ex As Exception
      Errors.Message(ex, True)
    End Try
  End Sub

  Private Sub menu_import_ItemClick(sender As Object, e As ItemClickEventArgs) Handles menu_import.ItemClick, contextMenuImportServer.ItemClick
    Import()
  End Sub
#End Region

  Private Sub View_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles View.PopupMenuShowing
    ' Items that need a row are disabled when the right-click is outside a row, while new and
    ' import stay enabled.
    Dim I As Boolean = e.HitInfo.InRow

    contextMenuUpdateServer.Enabled = I
    contextMenuTestServer.Enabled = I
    contextMenuExportServer.Enabled = I

    viewPopUpMenu.ShowPopup(Control.MousePosition)
  End Sub

  Private Sub barBtnClose_ItemClick(sender As Object, e As ItemClickEventArgs) Handles barBtnClose.ItemClick
    ' The close button returns Cancel, whereas Escape in the form's KeyDown handler returns OK.
    Me.DialogResult = Windows.Forms.DialogResult.Cancel
    Me.Close()
  End Sub

End Class
