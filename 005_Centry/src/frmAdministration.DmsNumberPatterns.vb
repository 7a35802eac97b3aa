' Runs DMS connection checks and builds number patterns on the administration form. Each DMS
' button creates a new DMSManager from the four connection text boxes, initializes it and reports
' the outcome; any exception goes to Errors.Message. The three pattern choosers open the same
' popup menu and record themselves in InvoicePatternChooserMenuActivator. A menu item click then
' appends its tag to the text box that matches that activator. Both the click and the menu closing
' clear the activator, and a click with no recorded activator appends nothing.
Imports ObdaBex.Database
Imports ObdaBex.Functions
Imports ObdaBex.Licensing
Imports ObdaBex.Reporting
Imports ObdaBex.Utilities
Imports ObdaBex.VoIP
Imports ObdaBex.Workspace
Imports CentryInterface
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Net.Mail
Imports DevExpress.XtraBars

Partial Public Class frmAdministration
    Inherits ObdaBex.Workspace.ElreVexEditForm

    ''' <summary>
    ''' Explicit values from None = 0 to Calendar = 11 mean each member keeps its integer if the
    ''' members are reordered.
    ''' </summary>
    Private Enum ItemType
        None = 0
        Main = 1
        CallingCentar = 2
        Project = 3
        Finance = 4
        Communication = 5
        Report = 6
        Update = 7
        Nautilus = 8
        Document = 9
        History = 10
        Calendar = 11
    End Enum
    Private Sub pb_DMS_Ping_Click(sender As Object, e As EventArgs) Handles pb_DMS_Ping.Click
        Try
            Dim ds_manage As New DMSManager

            ds_manage.SetParameters(DMSServer.Text, DMSUsername.Text, DMSPassword.Text, DMSAppId.Text)

            ds_manage.Initialize()

            ' Ping counts as passed when it returns any non-empty string. An exception from
            ' Initialize or Ping goes to the Catch instead of either message.
            If ds_manage.Ping(True) <> "" Then
                MsgBox("Ping passed.")
            Else
                MsgBox("Ping not passed.")
            End If

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub pb_DMS_Test_Click(sender As Object, e As EventArgs) Handles pb_DMS_Test.Click
        Try
            ' Unlike the ping button, this stops when any of the four parameters is blank or holds
            ' only spaces.
            If Trim(DMSServer.Text) = "" OrElse Trim(DMSUsername.Text) = "" OrElse Trim(DMSPassword.Text) = "" OrElse Trim(DMSAppId.Text) = "" Then
                MsgBox("Odredite sve parametre za spajanje na DMS.", MsgBoxStyle.Critical)
                Exit Sub
            End If

            Dim ds_manage As New DMSManager

            ds_manage.SetParameters(DMSServer.Text, DMSUsername.Text, DMSPassword.Text, DMSAppId.Text)

            ds_manage.Initialize()

            ' Success means only that SetParameters and Initialize returned without throwing; no
            ' ping is made.
            MsgBox("Spajanje na DMS je uspješno.")

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    Private Sub InvoiceNumberPatternChooser_Click(sender As Object, e As EventArgs) Handles InvoiceNumberPatternChooser.Click
        ' Invoice number and reference choosers show all five tags, {nu} and {pp} included.
        ' Visibility is set on every open because the document chooser hides these items.
        Me.pb_menu_nu.Visibility = BarItemVisibility.Always
        Me.pb_menu_pp.Visibility = BarItemVisibility.Always
        Me.InvoiceNumberPatternMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
        ' Recorded so the item click handler knows which pattern box to extend.
        InvoicePatternChooserMenuActivator = InvoiceNumberPatternChooser
    End Sub

    Private Sub InvoiceReferenceNumberPatternChooser_Click(sender As Object, e As EventArgs) Handles InvoiceReferenceNumberPatternChooser.Click
        Me.pb_menu_nu.Visibility = BarItemVisibility.Always
        Me.pb_menu_pp.Visibility = BarItemVisibility.Always
        Me.InvoiceNumberPatternMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
        InvoicePatternChooserMenuActivator = InvoiceReferenceNumberPatternChooser
    End Sub

    Private Sub DocumentNumberPatternChooser_Click(sender As Object, e As EventArgs) Handles DocumentNumberPatternChooser.Click
        ' Document number patterns get only {br}, {yy} and {yyyy}.
        Me.pb_menu_nu.Visibility = BarItemVisibility.Never
        Me.pb_menu_pp.Visibility = BarItemVisibility.Never
        Me.InvoiceNumberPatternMenu.ShowPopup(System.Windows.Forms.Control.MousePosition)
        InvoicePatternChooserMenuActivator = DocumentNumberPatternChooser
    End Sub

    ''' <summary>
    ''' One handler serves all five items. For example, after the menu is opened from
    ''' DocumentNumberPatternChooser with the pattern "DOC-", clicking pb_menu_yy gives "DOC-{yy}".
    ''' </summary>
    Private Sub pb_menu_br_ItemClick(sender As Object, e As ItemClickEventArgs) Handles pb_menu_br.ItemClick, pb_menu_nu.ItemClick, pb_menu_pp.ItemClick, pb_menu_yy.ItemClick, pb_menu_yyyy.ItemClick
        Try
            If InvoicePatternChooserMenuActivator Is InvoiceNumberPatternChooser Then
                InvoiceNumberPattern.Text += GetInvoiceNumberTag(e.Item)
            ElseIf InvoicePatternChooserMenuActivator Is InvoiceReferenceNumberPatternChooser Then
                InvoiceReferenceNumberPattern.Text += GetInvoiceNumberTag(e.Item)
            ElseIf InvoicePatternChooserMenuActivator Is DocumentNumberPatternChooser Then
                DocumentNumberPattern.Text += GetInvoiceNumberTag(e.Item)
            End If

            ' Cleared so that a later click without reopening the menu appends nothing.
            InvoicePatternChooserMenuActivator = Nothing

        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Matches the item by reference. An unrecognized sender returns an empty string, so appending
    ''' it leaves the pattern unchanged.
    ''' </summary>
    Private Function GetInvoiceNumberTag(sender As Object) As String
        Dim tag As String = ""

        If sender Is pb_menu_br Then
            tag = "{br}"
        ElseIf sender Is pb_menu_nu Then
            tag = "{nu}"
        ElseIf sender Is pb_menu_pp Then
            tag = "{pp}"
        ElseIf sender Is pb_menu_yy Then
            tag = "{yy}"
        ElseIf sender Is pb_menu_yyyy Then
            tag = "{yyyy}"
        End If

        Return tag
    End Function

    Private Sub InvoiceNumberPatternMenu_CloseUp(sender As Object, e As EventArgs) Handles InvoiceNumberPatternMenu.CloseUp
        ' The activator is cleared whenever the popup closes, so dismissing the menu leaves no
        ' chooser recorded.
        InvoicePatternChooserMenuActivator = Nothing
    End Sub

End Class
