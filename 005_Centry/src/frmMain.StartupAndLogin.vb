' Runs the main window's startup and login flow. The constructor applies skins and starts a cache
' warm-up thread, and Load restores the saved layout, fills the server list, then logs in from
' command-line values or shows the login panel. Login reads the selected server row, calls
' UserLogin and assigns the result to UserLoggedIn. That setter drives everything else: panel and
' status visibility, the database upgrade check, the timers and event logging. Logoff closes every
' MDI child and sets UserLoggedIn to False, so the setter's logout branch runs.
Imports ObdaBex.Database
Imports System.Xml
Imports ObdaBex.Functions
Imports ObdaBex.Workspace
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraBars.Docking2010.Views
Imports DevExpress.XtraBars.Docking
Imports ObdaBex.VoIP
Imports DMS
Imports Centry.FileSystem
Imports DevExpress.XtraEditors.Controls
Imports ObdaBex.Licensing
Imports DevExpress.XtraRichEdit.Fields.Expression
Imports CentryInterface
Imports DevExpress.LookAndFeel

Partial Public Class frmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Public WithEvents ICentry As CentryInterface.ICentry

    ''' <summary>
    ''' Load treats Nothing or zero rows here as having no servers and then opens frmServerList.
    ''' </summary>
    Dim ServerTB As DataTable = mdlSecurity.CreateServersDataTable()
    Dim sLastServer As String = ""
    Private WithEvents VoIPPhone As VoIPSoftPhone = VoIPSoftPhone.GetInstance

    ''' <summary>
    ''' Login replaces this with an empty list after each accepted login, before LoadNotifications
    ''' and checkNotifications run.
    ''' </summary>
    Dim seenMessageIds As New List(Of Long)
    Dim unreadMessageIds As New List(Of Long)

    Dim timernotificationsFlashed As New System.Timers.Timer
    Dim notificationsFlashed As Boolean = False
    Dim lstStatuses As New List(Of DevExpress.XtraBars.BarButtonItem)

    Public Sub New()
        ' Skins are enabled before InitializeComponent so controls are created with the default
        ' style, and InitSkinGallery comes after because it needs GalleryPopUpMenu to exist.
        InitSkins()
        InitializeComponent()
        InitSkinGallery()
        InitApplicationCache()
    End Sub

    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
    End Sub

    Private Sub InitSkinGallery()
        SkinHelper.InitSkinPopupMenu(GalleryPopUpMenu)
    End Sub

    Private Sub InitApplicationCache()
        ' This is a foreground thread by default, so the process does not exit until it finishes.
        Dim thrCache As New System.Threading.Thread(AddressOf InitApplicationCacheThread)
        thrCache.Start()
    End Sub

    Private Sub InitApplicationCacheThread()

        ' The form is built and disposed only for the side effects of its construction, and any
        ' error along the way is ignored.
        On Error Resume Next

        Dim frm As New frmMediaMail
        frm.Dispose()

    End Sub

    Private _UserLoggedIn As Boolean = False
    Friend Property UserLoggedIn As Boolean
        Get
            Return _UserLoggedIn
        End Get
        Set(ByVal value As Boolean)

            ' CentryMenu is hidden on every assignment and shown again only in the login branch,
            ' and only for users who are not caller-only.
            _UserLoggedIn = value

            Me.CentryMenu.Visible = False
            Me.dw.Visible = _UserLoggedIn
            Me.LoginPanel.Visible = Not _UserLoggedIn
            Me.LoginInsidePanel.Visible = Not _UserLoggedIn
            Me.LoginWaitLabel.Visible = False
            mdlVariables.UserLoggedIn = _UserLoggedIn
            With AppConfig
                StatusLabelServer.Caption = IIf(_UserLoggedIn, .LastServerName, "-")
                StatusLabelUser.Caption = If(_UserLoggedIn, .LastUserName, "-")
            End With
            ' Status items show as Always when logged in and Never otherwise.
            StatusLabelServer.Visibility = IIf(Not _UserLoggedIn, BarItemVisibility.Never, BarItemVisibility.Always)
            StatusLabelUser.Visibility = IIf(Not _UserLoggedIn, BarItemVisibility.Never, BarItemVisibility.Always)
            pb_user_status.Visibility = IIf(Not _UserLoggedIn, BarItemVisibility.Never, BarItemVisibility.Always)

            pb_voip_status.Visibility = IIf(Not _UserLoggedIn, BarItemVisibility.Never, BarItemVisibility.Always)

            If _UserLoggedIn Then

                ' The upgrade check runs first in the login branch, ahead of loading functions,
                ' the call list and the timers.
                Dim dbUpdater As New DatabaseUpdater
                dbUpdater.CheckDatabaseUpgrade()
                LoadAppFunctions()
                ShowApplicationCaption()
                RefreshCallList()


                StartCalendarDataTimer()
                StartReminderDataTimer()


                Visibility()

                ' Caller-only users get the call center window, and CentryMenu stays hidden.
                If IsCallerOnly() Then
                    ShowWindow(New frmCallCenter, False)
                Else
                    Me.CentryMenu.Visible = _UserLoggedIn
                End If

                'Inicijalizacija DMS-a (dat. ćirilica)
                InitializeDMS()
                CreateEventLog(DataObjectType.User, eActionMode.LOGIN, LoggedUserID, 0L, "")

            Else
                'Logout
                CreateEventLog(DataObjectType.User, eActionMode.LOGOUT, LoggedUserID, 0L, "")
                StopCalendarDataTimer()
                StopReminderDataTimer()

            End If

            ' VoIP visibility is refreshed in both branches.
            VoIPVisibility()

        End Set

    End Property

    Private Property LoginError() As String
        Get
            Return lblLoginError.Text
        End Get
        Set(ByVal value As String)
            lblLoginError.Text = value
            ' A blank or whitespace-only value still replaces the text but hides the label and the
            ' panel.
            Me.LastErrorPanel.BringToFront()

            Me.lblLoginError.Visible = Trim(value) <> ""
            Me.LastErrorPanel.Visible = Trim(value) <> ""

        End Set
    End Property

    Private Sub Login()

        ' Without a selected server no login is attempted.
        If Me.Servers.GetSelectedDataRow() Is Nothing Then
            Me.LoginError = "Odaberite server na koji se spajate."
            Exit Sub
        End If

        Dim doc As New XmlDocument

        ' LoadXml throws if the row's xml column is not well-formed XML.
        doc.LoadXml(CStr(Me.Servers.GetColumnValue("xml")))
        Dim node As XmlNode = doc.SelectSingleNode("connection")

        ' The inputs are hidden and the wait label shown, and DoEvents repaints them before the
        ' blocking UserLogin call.
        Me.LoginInsidePanel.Visible = False
        Me.LoginWaitLabel.Visible = True
        Me.LoginError = ""
        Application.DoEvents()

        ' Passes a blank server name and the row's guid, the reverse of the command-line path in
        ' Load.
        Me.UserLoggedIn = UserLogin(username.Text, password.Text, "", Me.Servers.GetColumnValue("guid").ToString, Me.LoginError)

        ' Notifications are the logged user's: a refused login loads none.
        If Not Me.UserLoggedIn Then Exit Sub
        seenMessageIds = New List(Of Long)
        LoadNotifications()
        checkNotifications(Nothing)
    End Sub

    Public Sub Logoff()
        password.Text = ""
        Dim tab As DevExpress.XtraTabbedMdi.XtraMdiTabPage = Nothing

        ' Walks backwards because closing a child can remove its page from Pages.
        For R As Integer = MDI.Pages.Count - 1 To 0 Step -1
            tab = MDI.Pages(R)
            If Not tab.MdiChild Is Nothing Then
                tab.MdiChild.Close()
            End If
        Next R

        ' After the children close, the setter shows the login panel and logs the logout.
        Me.UserLoggedIn = False
        Me.password.Focus()
        Me.LoginError = ""
    End Sub

    Private Sub frmMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saved under the same key that Load restores.
        SaveLayoutToXML(DM, "MainLayout")
        CreateEventLog(DataObjectType.User, eActionMode.LOGOUT, LoggedUserID, 0L, "")
    End Sub

    Private Sub frmMain_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Me.picBackground.Dock = DockStyle.Fill
        Me.pictureBoxCentry.Parent = picBackground
        Me.pictureBoxCentry.Location = New Point(20, 130)
        Me.LoginError = ""
        Me.LoginInsidePanel.Visible = False
        Me.CentryMenu.Visible = False
        ' The minimum size keeps the whole login panel visible with 50 and 150 pixels to spare.
        Me.MinimumSize = New Size(Me.LoginPanel.Width + 50, Me.LoginPanel.Height + 150)

        Me.VoIPMediaPanel.Visibility = DockVisibility.Hidden
        Me.VoIPPanel.Visibility = DockVisibility.Hidden
        Me.StatusLabelServer.Visibility = BarItemVisibility.Never
        Me.StatusLabelUser.Visibility = BarItemVisibility.Never
        Me.pb_user_status.Visibility = BarItemVisibility.Never
        Me.pb_voip_status.Visibility = BarItemVisibility.Never

        Dim version As Version = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version
        Me.StatusVersion.Caption = "V" + version.ToString
        Me.lblVersion.Text = "V" + version.ToString

        RestoreLayoutFromXML(DM, "MainLayout")

        Me.Show()
        sLastServer = AppConfig.LastServer
        SetServerList()

        If AppConfig.LastUserName <> "" Then
            Me.username.Text = AppConfig.LastUserName
            Me.password.Focus()
        End If

        ' Puts the label's bottom at the panel's middle. For example, top 100, height 200 and
        ' label height 20 give 200 − 20 = 180.
        Me.LoginWaitLabel.Top = (Me.LoginInsidePanel.Top + (Me.LoginInsidePanel.Height / 2)) - Me.LoginWaitLabel.Height
        Application.DoEvents()

        If CommandLineLogin Then
            Me.LoginInsidePanel.Visible = False
            Me.LoginWaitLabel.Visible = True
            Application.DoEvents()

            Me.UserLoggedIn = UserLogin(CommandLineUsername, CommandLinePassword, CommandLineServer, "", Me.LoginError)

            ' Cleared so the command-line login happens only once.
            CommandLineLogin = False
        Else
            Me.LoginInsidePanel.Visible = True
        End If

        Visibility()
        BackgroundVisiblity()

        ' Checked after the login attempt. The list is reloaded only when frmServerList reports a
        ' new item.
        If ServerTB Is Nothing OrElse ServerTB.Rows.Count <= 0 Then
            Dim frm As New frmServerList
            If frm.NewItem Then
                SetServerList()
            End If
        End If

        VoIPVisibility()

        ' Notifications
        Me.SSReminder.RemindersCheckInterval = 15000
        AddHandler Me.SSReminder.ReminderAlert, New DevExpress.XtraScheduler.ReminderEventHandler(AddressOf OnReminderAlert)


        ' End Notifications
        If UserLoggedIn Then
            If My.Computer.Name.ToUpper = "DEVPC1" Then
            End If
        End If

        If UserLoggedIn Then
            If My.Computer.Name.ToUpper = "LAPTOP1" Then
            End If
        End If

        If UserLoggedIn Then
            If My.Computer.Name.ToUpper = "BRANCHPC1" Then
            End If
        End If

        ' Only the command-line path can be logged in here, because the interactive path loads
        ' notifications in Login.
        If UserLoggedIn Then
            LoadNotifications()
        End If

    End Sub

End Class
