<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class WorkflowDocumentItem
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.WorkflowItemName = New ObdaBex.Workspace.ElreVexDropDownButton()
        Me.popupContainerHistory = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn76 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn77 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BM = New DevExpress.XtraBars.BarManager(Me.components)
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.menu_add = New DevExpress.XtraBars.BarSubItem()
        Me.menu_add_phone_call = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_email = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_sms = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_voice = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_refresh = New DevExpress.XtraBars.BarButtonItem()
        Me.menu_add_email_resend = New DevExpress.XtraBars.BarButtonItem()
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pb_next = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_previous = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.PanelItem = New DevExpress.XtraEditors.PanelControl()
        Me.PopupMenuPrevious = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.PopupMenuNext = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.popupContainerHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.popupContainerHistory.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelItem, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelItem.SuspendLayout()
        CType(Me.PopupMenuPrevious, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenuNext, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.LabelControl1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LabelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelControl1.LineLocation = DevExpress.XtraEditors.LineLocation.Far
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Horizontal
        Me.LabelControl1.LineVisible = True
        Me.LabelControl1.Location = New System.Drawing.Point(0, 0)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(416, 18)
        Me.LabelControl1.TabIndex = 326
        Me.LabelControl1.Text = "Kretanje predmeta kroz dijagram"
        '
        'WorkflowItemName
        '
        Me.WorkflowItemName.AllowFocus = False
        Me.WorkflowItemName.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.WorkflowItemName.Appearance.Options.UseFont = True
        Me.WorkflowItemName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.WorkflowItemName.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WorkflowItemName.DropDownArrowStyle = DevExpress.XtraEditors.DropDownArrowStyle.Hide
        Me.WorkflowItemName.DropDownControl = Me.popupContainerHistory
        Me.WorkflowItemName.Location = New System.Drawing.Point(35, 0)
        Me.WorkflowItemName.Name = "WorkflowItemName"
        Me.WorkflowItemName.Size = New System.Drawing.Size(343, 29)
        Me.WorkflowItemName.TabIndex = 59
        '
        'popupContainerHistory
        '
        Me.popupContainerHistory.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.popupContainerHistory.Controls.Add(Me.Grid)
        Me.popupContainerHistory.Controls.Add(Me.LabelControl1)
        Me.popupContainerHistory.Cursor = System.Windows.Forms.Cursors.Default
        Me.popupContainerHistory.FormMinimumSize = New System.Drawing.Size(429, 50)
        Me.popupContainerHistory.Location = New System.Drawing.Point(3, 46)
        Me.popupContainerHistory.Manager = Me.BM
        Me.popupContainerHistory.Name = "popupContainerHistory"
        Me.popupContainerHistory.ShowSizeGrip = True
        Me.popupContainerHistory.Size = New System.Drawing.Size(416, 265)
        Me.popupContainerHistory.TabIndex = 122
        Me.popupContainerHistory.Visible = False
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Grid.Location = New System.Drawing.Point(0, 18)
        Me.Grid.MainView = Me.View
        Me.Grid.MenuManager = Me.BM
        Me.Grid.Name = "Grid"
        Me.Grid.Size = New System.Drawing.Size(416, 247)
        Me.Grid.TabIndex = 327
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View, Me.GridView18})
        '
        'View
        '
        Me.View.ActiveFilterEnabled = False
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn76, Me.GridColumn77, Me.GridColumn1})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFullFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsBehavior.Editable = False
        Me.View.OptionsBehavior.ReadOnly = True
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        Me.View.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.GridColumn76, DevExpress.Data.ColumnSortOrder.Descending)})
        '
        'GridColumn76
        '
        Me.GridColumn76.Caption = "Datum"
        Me.GridColumn76.DisplayFormat.FormatString = "dd.MM.yyyy HH:mm:ss"
        Me.GridColumn76.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn76.FieldName = "time_stamp"
        Me.GridColumn76.Name = "GridColumn76"
        Me.GridColumn76.OptionsColumn.AllowEdit = False
        Me.GridColumn76.OptionsColumn.FixedWidth = True
        Me.GridColumn76.OptionsColumn.ReadOnly = True
        Me.GridColumn76.Visible = True
        Me.GridColumn76.VisibleIndex = 0
        Me.GridColumn76.Width = 120
        '
        'GridColumn77
        '
        Me.GridColumn77.Caption = "Pozicija u dijagramu"
        Me.GridColumn77.FieldName = "workflow_item_name"
        Me.GridColumn77.MinWidth = 100
        Me.GridColumn77.Name = "GridColumn77"
        Me.GridColumn77.Visible = True
        Me.GridColumn77.VisibleIndex = 1
        Me.GridColumn77.Width = 100
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Postavio"
        Me.GridColumn1.FieldName = "user_display_name"
        Me.GridColumn1.MinWidth = 100
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 2
        Me.GridColumn1.Width = 100
        '
        'BM
        '
        Me.BM.AllowCustomization = False
        Me.BM.DockControls.Add(Me.BarDockControl1)
        Me.BM.DockControls.Add(Me.BarDockControl2)
        Me.BM.DockControls.Add(Me.BarDockControl3)
        Me.BM.DockControls.Add(Me.BarDockControl4)
        Me.BM.Form = Me
        Me.BM.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.menu_add, Me.menu_add_email, Me.menu_add_sms, Me.menu_add_voice, Me.menu_refresh, Me.menu_add_email_resend, Me.menu_add_phone_call})
        Me.BM.MaxItemId = 7
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.BarDockControl1.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(430, 0)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 325)
        Me.BarDockControl2.Size = New System.Drawing.Size(430, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Left
        Me.BarDockControl3.Location = New System.Drawing.Point(0, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 325)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl4.Location = New System.Drawing.Point(430, 0)
        Me.BarDockControl4.Size = New System.Drawing.Size(0, 325)
        '
        'menu_add
        '
        Me.menu_add.Caption = "Dodaj poruku"
        Me.menu_add.Glyph = My.Resources.Resources.add_16
        Me.menu_add.Id = 0
        Me.menu_add.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_phone_call), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_email), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_sms), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_voice)})
        Me.menu_add.Name = "menu_add"
        Me.menu_add.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_phone_call
        '
        Me.menu_add_phone_call.Caption = "Nazovi"
        Me.menu_add_phone_call.Glyph = My.Resources.Resources.ios_call_centar_16
        Me.menu_add_phone_call.Id = 6
        Me.menu_add_phone_call.Name = "menu_add_phone_call"
        Me.menu_add_phone_call.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_email
        '
        Me.menu_add_email.Caption = "E-mail"
        Me.menu_add_email.Glyph = My.Resources.Resources.ios_mail_16
        Me.menu_add_email.Id = 1
        Me.menu_add_email.Name = "menu_add_email"
        Me.menu_add_email.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_sms
        '
        Me.menu_add_sms.Caption = "SMS"
        Me.menu_add_sms.Glyph = My.Resources.Resources.ios_sms_16
        Me.menu_add_sms.Id = 2
        Me.menu_add_sms.Name = "menu_add_sms"
        Me.menu_add_sms.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_voice
        '
        Me.menu_add_voice.Caption = "Glasovna poruka"
        Me.menu_add_voice.Glyph = My.Resources.Resources.ios_voice_16
        Me.menu_add_voice.Id = 3
        Me.menu_add_voice.Name = "menu_add_voice"
        Me.menu_add_voice.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_refresh
        '
        Me.menu_refresh.Caption = "Osvježi"
        Me.menu_refresh.Glyph = My.Resources.Resources.refresh_16
        Me.menu_refresh.Id = 4
        Me.menu_refresh.Name = "menu_refresh"
        Me.menu_refresh.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'menu_add_email_resend
        '
        Me.menu_add_email_resend.Caption = "Pošalji ponovo"
        Me.menu_add_email_resend.Id = 5
        Me.menu_add_email_resend.Name = "menu_add_email_resend"
        Me.menu_add_email_resend.PaintStyle = DevExpress.XtraBars.BarItemPaintStyle.CaptionGlyph
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.Grid
        Me.GridView18.Name = "GridView18"
        '
        'pb_next
        '
        Me.pb_next.AllowFocus = False
        Me.pb_next.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_next.Dock = System.Windows.Forms.DockStyle.Right
        Me.pb_next.Enabled = False
        Me.pb_next.Image = My.Resources.Resources.navigate_right_red_24
        Me.pb_next.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pb_next.Location = New System.Drawing.Point(378, 0)
        Me.pb_next.Name = "pb_next"
        Me.pb_next.Size = New System.Drawing.Size(35, 29)
        Me.pb_next.TabIndex = 123
        '
        'pb_previous
        '
        Me.pb_previous.AllowFocus = False
        Me.pb_previous.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_previous.Dock = System.Windows.Forms.DockStyle.Left
        Me.pb_previous.Enabled = False
        Me.pb_previous.Image = My.Resources.Resources.navigate_left_blue_24
        Me.pb_previous.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.pb_previous.Location = New System.Drawing.Point(0, 0)
        Me.pb_previous.Name = "pb_previous"
        Me.pb_previous.Size = New System.Drawing.Size(35, 29)
        Me.pb_previous.TabIndex = 123
        '
        'PanelItem
        '
        Me.PanelItem.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelItem.Controls.Add(Me.WorkflowItemName)
        Me.PanelItem.Controls.Add(Me.pb_next)
        Me.PanelItem.Controls.Add(Me.pb_previous)
        Me.PanelItem.Location = New System.Drawing.Point(6, 3)
        Me.PanelItem.Name = "PanelItem"
        Me.PanelItem.Size = New System.Drawing.Size(413, 29)
        Me.PanelItem.TabIndex = 128
        '
        'PopupMenuPrevious
        '
        Me.PopupMenuPrevious.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add), New DevExpress.XtraBars.LinkPersistInfo(Me.menu_add_email_resend)})
        Me.PopupMenuPrevious.Manager = Me.BM
        Me.PopupMenuPrevious.Name = "PopupMenuPrevious"
        '
        'PopupMenuNext
        '
        Me.PopupMenuNext.Name = "PopupMenuNext"
        '
        'WorkflowDocumentItem
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelItem)
        Me.Controls.Add(Me.popupContainerHistory)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Name = "WorkflowDocumentItem"
        Me.Size = New System.Drawing.Size(430, 325)
        CType(Me.popupContainerHistory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.popupContainerHistory.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelItem, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelItem.ResumeLayout(False)
        CType(Me.PopupMenuPrevious, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenuNext, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WorkflowItemName As ObdaBex.Workspace.ElreVexDropDownButton
    Friend WithEvents popupContainerHistory As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents pb_next As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_previous As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents PanelItem As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PopupMenuPrevious As DevExpress.XtraBars.PopupMenu
    Friend WithEvents menu_add As DevExpress.XtraBars.BarSubItem
    Friend WithEvents menu_add_phone_call As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_email As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_sms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_voice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menu_add_email_resend As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BM As DevExpress.XtraBars.BarManager
    Friend WithEvents menu_refresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenuNext As DevExpress.XtraBars.PopupMenu
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
End Class
