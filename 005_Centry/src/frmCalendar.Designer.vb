<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class frmCalendar
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCalendar))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ElreVexMemoEdit1 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel2 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.LabelGroupStatus = New DevExpress.XtraEditors.LabelControl()
        Me.ElreVexCheckEdit1 = New ObdaBex.Workspace.ElreVexCheckEdit()
        Me.TM = New ObdaBex.Database.TransactionManager(Me.components)
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.pb_izlaz = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.pb_spremi = New ObdaBex.Workspace.ElreVexSimpleButton()
        Me.CalendarDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.ElreVexSpaceLabel6 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel8 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexSpaceLabel3 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.ElreVexMemoEdit2 = New ObdaBex.Workspace.ElreVexMemoEdit()
        Me.ElreVexSpaceLabel4 = New ObdaBex.Workspace.ElreVexSpaceLabel()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ElreVexLabelControl3 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl2 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ElreVexLabelControl1 = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.ReminderMinute = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ReminderHour = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.ReminderDay = New ObdaBex.Workspace.ElreVexCalcEdit()
        Me.Reminder = New DevExpress.XtraEditors.CheckEdit()
        Me.DocumentPerson = New ChooserControl()
        Me.CalendarAction = New ChooserControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblSolverList = New DevExpress.XtraEditors.LabelControl()
        Me.Grid = New DevExpress.XtraGrid.GridControl()
        Me.View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.ColChecked = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BandedGridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ActiveImageEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.pb_deselect_all = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_current_user = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_select_all = New DevExpress.XtraEditors.SimpleButton()
        Me.ReminderDate = New ObdaBex.Workspace.ElreVexDateEdit()
        Me.SpinParentId = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalendarDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalendarDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ElreVexMemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ReminderMinute.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderHour.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reminder.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveImageEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReminderDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinParentId.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ElreVexMemoEdit1
        '
        Me.ElreVexMemoEdit1.Location = New System.Drawing.Point(122, 127)
        Me.ElreVexMemoEdit1.Name = "ElreVexMemoEdit1"
        Me.ElreVexMemoEdit1.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit1.Size = New System.Drawing.Size(342, 96)
        Me.ElreVexMemoEdit1.TabIndex = 3
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit1, "description")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit1, True)
        '
        'ElreVexSpaceLabel2
        '
        Me.ElreVexSpaceLabel2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel2.FillEmptySpace = True
        Me.ElreVexSpaceLabel2.Location = New System.Drawing.Point(9, 130)
        Me.ElreVexSpaceLabel2.Name = "ElreVexSpaceLabel2"
        Me.ElreVexSpaceLabel2.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel2.TabIndex = 323
        Me.ElreVexSpaceLabel2.Text = "Opis"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel2, "")
        '
        'LabelGroupStatus
        '
        Me.LabelGroupStatus.Location = New System.Drawing.Point(404, 15)
        Me.LabelGroupStatus.Name = "LabelGroupStatus"
        Me.LabelGroupStatus.Size = New System.Drawing.Size(0, 13)
        Me.LabelGroupStatus.TabIndex = 321
        Me.TM.SettmBindableProperty(Me.LabelGroupStatus, "")
        Me.TM.SettmColumnName(Me.LabelGroupStatus, "")
        Me.TM.SettmDataFormatString(Me.LabelGroupStatus, "")
        Me.TM.SettmDefaultValue(Me.LabelGroupStatus, "")
        Me.TM.SettmGroupBy(Me.LabelGroupStatus, "")
        Me.TM.SettmHaving(Me.LabelGroupStatus, "")
        Me.TM.SettmNullValue(Me.LabelGroupStatus, "")
        Me.TM.SettmSelectExpression(Me.LabelGroupStatus, "")
        Me.LabelGroupStatus.Visible = False
        '
        'ElreVexCheckEdit1
        '
        Me.ElreVexCheckEdit1.EnterMoveNextControl = True
        Me.ElreVexCheckEdit1.Location = New System.Drawing.Point(9, 344)
        Me.ElreVexCheckEdit1.Name = "ElreVexCheckEdit1"
        Me.ElreVexCheckEdit1.Properties.Caption = "Riješen"
        Me.ElreVexCheckEdit1.Size = New System.Drawing.Size(92, 19)
        Me.ElreVexCheckEdit1.TabIndex = 5
        Me.TM.SettmBindableProperty(Me.ElreVexCheckEdit1, "EditValue")
        Me.TM.SettmColumnName(Me.ElreVexCheckEdit1, "solved")
        Me.TM.SettmDataFormatString(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexCheckEdit1, "0")
        Me.TM.SettmGroupBy(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmHaving(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmNullValue(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexCheckEdit1, "")
        Me.TM.SettmUseInInsert(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInSelect(Me.ElreVexCheckEdit1, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexCheckEdit1, True)
        '
        'TM
        '
        Me.TM.Common = Nothing
        Me.TM.DefaultValues = Nothing
        Me.TM.PrimaryKey = "id"
        Me.TM.PrimaryKeyFunction = Nothing
        Me.TM.PrimaryKeyType = ObdaBex.Database.Types.DatabaseLayerDBType.Number
        Me.TM.PrimaryKeyValue = Nothing
        Me.TM.Query = Nothing
        Me.TM.TableViewName = "calendar"
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.calendar_48
        Me.PictureEdit1.Location = New System.Drawing.Point(10, 10)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ReadOnly = True
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(49, 52)
        Me.PictureEdit1.TabIndex = 322
        Me.TM.SettmBindableProperty(Me.PictureEdit1, "")
        Me.TM.SettmColumnName(Me.PictureEdit1, "")
        Me.TM.SettmDataFormatString(Me.PictureEdit1, "")
        Me.TM.SettmDefaultValue(Me.PictureEdit1, "")
        Me.TM.SettmGroupBy(Me.PictureEdit1, "")
        Me.TM.SettmHaving(Me.PictureEdit1, "")
        Me.TM.SettmNullValue(Me.PictureEdit1, "")
        Me.TM.SettmSelectExpression(Me.PictureEdit1, "")
        '
        'pb_izlaz
        '
        Me.pb_izlaz.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_izlaz.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_izlaz.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.pb_izlaz.Image = My.Resources.Resources.exit_16
        Me.pb_izlaz.Location = New System.Drawing.Point(818, 359)
        Me.pb_izlaz.Name = "pb_izlaz"
        Me.pb_izlaz.Size = New System.Drawing.Size(75, 23)
        Me.pb_izlaz.TabIndex = 101
        Me.pb_izlaz.Text = "Izlaz"
        Me.TM.SettmBindableProperty(Me.pb_izlaz, "")
        Me.TM.SettmColumnName(Me.pb_izlaz, "")
        Me.TM.SettmDataFormatString(Me.pb_izlaz, "")
        Me.TM.SettmDefaultValue(Me.pb_izlaz, "")
        Me.TM.SettmGroupBy(Me.pb_izlaz, "")
        Me.TM.SettmHaving(Me.pb_izlaz, "")
        Me.TM.SettmNullValue(Me.pb_izlaz, "")
        Me.TM.SettmSelectExpression(Me.pb_izlaz, "")
        '
        'pb_spremi
        '
        Me.pb_spremi.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_spremi.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_spremi.Image = My.Resources.Resources.save_16
        Me.pb_spremi.Location = New System.Drawing.Point(737, 360)
        Me.pb_spremi.Name = "pb_spremi"
        Me.pb_spremi.Size = New System.Drawing.Size(75, 23)
        Me.pb_spremi.TabIndex = 100
        Me.pb_spremi.Text = "Spremi"
        Me.TM.SettmBindableProperty(Me.pb_spremi, "")
        Me.TM.SettmColumnName(Me.pb_spremi, "")
        Me.TM.SettmDataFormatString(Me.pb_spremi, "")
        Me.TM.SettmDefaultValue(Me.pb_spremi, "")
        Me.TM.SettmGroupBy(Me.pb_spremi, "")
        Me.TM.SettmHaving(Me.pb_spremi, "")
        Me.TM.SettmNullValue(Me.pb_spremi, "")
        Me.TM.SettmSelectExpression(Me.pb_spremi, "")
        '
        'CalendarDate
        '
        Me.CalendarDate.ElreVexDateType = ObdaBex.Workspace.Enumerators.ElreVexDateFormatType.DateAndShortTime
        Me.CalendarDate.EditValue = Nothing
        Me.CalendarDate.EnterMoveNextControl = True
        Me.CalendarDate.Location = New System.Drawing.Point(122, 25)
        Me.CalendarDate.Name = "CalendarDate"
        Me.CalendarDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CalendarDate.Properties.Appearance.Options.UseFont = True
        Me.CalendarDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalendarDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.CalendarDate.Properties.Mask.EditMask = "g"
        Me.CalendarDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.CalendarDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.CalendarDate.Size = New System.Drawing.Size(138, 20)
        Me.CalendarDate.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.CalendarDate, "EditValue")
        Me.TM.SettmColumnName(Me.CalendarDate, "calendar_date")
        Me.TM.SettmDataFormatString(Me.CalendarDate, "")
        Me.TM.SettmDataFormatting(Me.CalendarDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.CalendarDate, "")
        Me.TM.SettmGroupBy(Me.CalendarDate, "")
        Me.TM.SettmHaving(Me.CalendarDate, "")
        Me.TM.SettmNullValue(Me.CalendarDate, "")
        Me.TM.SettmSelectExpression(Me.CalendarDate, "")
        Me.TM.SettmUseInInsert(Me.CalendarDate, True)
        Me.TM.SettmUseInSelect(Me.CalendarDate, True)
        Me.TM.SettmUseInUpdate(Me.CalendarDate, True)
        '
        'ElreVexSpaceLabel6
        '
        Me.ElreVexSpaceLabel6.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel6.FillEmptySpace = True
        Me.ElreVexSpaceLabel6.Location = New System.Drawing.Point(9, 28)
        Me.ElreVexSpaceLabel6.Name = "ElreVexSpaceLabel6"
        Me.ElreVexSpaceLabel6.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel6.TabIndex = 326
        Me.ElreVexSpaceLabel6.Text = "Datum"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel6, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel6, "")
        '
        'ElreVexSpaceLabel8
        '
        Me.ElreVexSpaceLabel8.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel8.FillEmptySpace = True
        Me.ElreVexSpaceLabel8.Location = New System.Drawing.Point(9, 104)
        Me.ElreVexSpaceLabel8.Name = "ElreVexSpaceLabel8"
        Me.ElreVexSpaceLabel8.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel8.TabIndex = 330
        Me.ElreVexSpaceLabel8.Text = "Radnja"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel8, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel8, "")
        '
        'ElreVexSpaceLabel3
        '
        Me.ElreVexSpaceLabel3.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel3.FillEmptySpace = True
        Me.ElreVexSpaceLabel3.Location = New System.Drawing.Point(9, 232)
        Me.ElreVexSpaceLabel3.Name = "ElreVexSpaceLabel3"
        Me.ElreVexSpaceLabel3.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel3.TabIndex = 4
        Me.ElreVexSpaceLabel3.Text = "Rješenje"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel3, "")
        '
        'ElreVexMemoEdit2
        '
        Me.ElreVexMemoEdit2.Location = New System.Drawing.Point(122, 229)
        Me.ElreVexMemoEdit2.Name = "ElreVexMemoEdit2"
        Me.ElreVexMemoEdit2.Properties.MaxLength = 4000
        Me.ElreVexMemoEdit2.Size = New System.Drawing.Size(342, 110)
        Me.ElreVexMemoEdit2.TabIndex = 4
        Me.TM.SettmBindableProperty(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmColumnName(Me.ElreVexMemoEdit2, "solution")
        Me.TM.SettmDataFormatString(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmGroupBy(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmHaving(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmNullValue(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexMemoEdit2, "")
        Me.TM.SettmUseInInsert(Me.ElreVexMemoEdit2, True)
        Me.TM.SettmUseInSelect(Me.ElreVexMemoEdit2, True)
        Me.TM.SettmUseInUpdate(Me.ElreVexMemoEdit2, True)
        '
        'ElreVexSpaceLabel4
        '
        Me.ElreVexSpaceLabel4.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ElreVexSpaceLabel4.FillEmptySpace = True
        Me.ElreVexSpaceLabel4.Location = New System.Drawing.Point(9, 78)
        Me.ElreVexSpaceLabel4.Name = "ElreVexSpaceLabel4"
        Me.ElreVexSpaceLabel4.Size = New System.Drawing.Size(107, 13)
        Me.ElreVexSpaceLabel4.TabIndex = 330
        Me.ElreVexSpaceLabel4.Text = "Predmet i osoba"
        Me.TM.SettmBindableProperty(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmColumnName(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDataFormatString(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmDefaultValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmGroupBy(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmHaving(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmNullValue(Me.ElreVexSpaceLabel4, "")
        Me.TM.SettmSelectExpression(Me.ElreVexSpaceLabel4, "")
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ElreVexLabelControl3)
        Me.GroupControl1.Controls.Add(Me.ElreVexLabelControl2)
        Me.GroupControl1.Controls.Add(Me.ElreVexLabelControl1)
        Me.GroupControl1.Controls.Add(Me.ReminderMinute)
        Me.GroupControl1.Controls.Add(Me.ReminderHour)
        Me.GroupControl1.Controls.Add(Me.ReminderDay)
        Me.GroupControl1.Controls.Add(Me.Reminder)
        Me.GroupControl1.Controls.Add(Me.CalendarDate)
        Me.GroupControl1.Controls.Add(Me.ElreVexCheckEdit1)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel2)
        Me.GroupControl1.Controls.Add(Me.DocumentPerson)
        Me.GroupControl1.Controls.Add(Me.ElreVexMemoEdit1)
        Me.GroupControl1.Controls.Add(Me.CalendarAction)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel3)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel4)
        Me.GroupControl1.Controls.Add(Me.ElreVexMemoEdit2)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel6)
        Me.GroupControl1.Controls.Add(Me.ElreVexSpaceLabel8)
        Me.GroupControl1.Location = New System.Drawing.Point(67, 12)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(476, 370)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Osnovno"
        Me.TM.SettmBindableProperty(Me.GroupControl1, "")
        Me.TM.SettmColumnName(Me.GroupControl1, "")
        Me.TM.SettmDataFormatString(Me.GroupControl1, "")
        Me.TM.SettmDefaultValue(Me.GroupControl1, "")
        Me.TM.SettmGroupBy(Me.GroupControl1, "")
        Me.TM.SettmHaving(Me.GroupControl1, "")
        Me.TM.SettmNullValue(Me.GroupControl1, "")
        Me.TM.SettmSelectExpression(Me.GroupControl1, "")
        '
        'ElreVexLabelControl3
        '
        Me.ElreVexLabelControl3.Location = New System.Drawing.Point(348, 53)
        Me.ElreVexLabelControl3.Name = "ElreVexLabelControl3"
        Me.ElreVexLabelControl3.Size = New System.Drawing.Size(16, 13)
        Me.ElreVexLabelControl3.TabIndex = 333
        Me.ElreVexLabelControl3.Text = "min"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl3, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl3, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl3, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl3, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl3, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl3, "")
        '
        'ElreVexLabelControl2
        '
        Me.ElreVexLabelControl2.Location = New System.Drawing.Point(264, 52)
        Me.ElreVexLabelControl2.Name = "ElreVexLabelControl2"
        Me.ElreVexLabelControl2.Size = New System.Drawing.Size(15, 13)
        Me.ElreVexLabelControl2.TabIndex = 333
        Me.ElreVexLabelControl2.Text = "sat"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl2, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl2, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl2, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl2, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl2, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl2, "")
        '
        'ElreVexLabelControl1
        '
        Me.ElreVexLabelControl1.Location = New System.Drawing.Point(180, 53)
        Me.ElreVexLabelControl1.Name = "ElreVexLabelControl1"
        Me.ElreVexLabelControl1.Size = New System.Drawing.Size(18, 13)
        Me.ElreVexLabelControl1.TabIndex = 333
        Me.ElreVexLabelControl1.Text = "dan"
        Me.TM.SettmBindableProperty(Me.ElreVexLabelControl1, "")
        Me.TM.SettmColumnName(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDataFormatString(Me.ElreVexLabelControl1, "")
        Me.TM.SettmDefaultValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmGroupBy(Me.ElreVexLabelControl1, "")
        Me.TM.SettmHaving(Me.ElreVexLabelControl1, "")
        Me.TM.SettmNullValue(Me.ElreVexLabelControl1, "")
        Me.TM.SettmSelectExpression(Me.ElreVexLabelControl1, "")
        '
        'ReminderMinute
        '
        Me.ReminderMinute.Location = New System.Drawing.Point(290, 50)
        Me.ReminderMinute.Name = "ReminderMinute"
        Me.ReminderMinute.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReminderMinute.Properties.DisplayFormat.FormatString = "d0"
        Me.ReminderMinute.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderMinute.Properties.EditFormat.FormatString = "d0"
        Me.ReminderMinute.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderMinute.Properties.Mask.EditMask = "d0"
        Me.ReminderMinute.Properties.Precision = 0
        Me.ReminderMinute.Size = New System.Drawing.Size(52, 20)
        Me.ReminderMinute.TabIndex = 332
        Me.TM.SettmBindableProperty(Me.ReminderMinute, "EditValue")
        Me.TM.SettmColumnName(Me.ReminderMinute, "reminder_minute")
        Me.TM.SettmDataFormatString(Me.ReminderMinute, "")
        Me.TM.SettmDataFormatting(Me.ReminderMinute, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ReminderMinute, "15")
        Me.TM.SettmGroupBy(Me.ReminderMinute, "")
        Me.TM.SettmHaving(Me.ReminderMinute, "")
        Me.TM.SettmNullValue(Me.ReminderMinute, "")
        Me.TM.SettmSelectExpression(Me.ReminderMinute, "")
        Me.TM.SettmUseInInsert(Me.ReminderMinute, True)
        Me.TM.SettmUseInSelect(Me.ReminderMinute, True)
        Me.TM.SettmUseInUpdate(Me.ReminderMinute, True)
        '
        'ReminderHour
        '
        Me.ReminderHour.Location = New System.Drawing.Point(206, 49)
        Me.ReminderHour.Name = "ReminderHour"
        Me.ReminderHour.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReminderHour.Properties.DisplayFormat.FormatString = "d0"
        Me.ReminderHour.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderHour.Properties.EditFormat.FormatString = "d0"
        Me.ReminderHour.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderHour.Properties.Mask.EditMask = "d0"
        Me.ReminderHour.Properties.Precision = 0
        Me.ReminderHour.Size = New System.Drawing.Size(52, 20)
        Me.ReminderHour.TabIndex = 332
        Me.TM.SettmBindableProperty(Me.ReminderHour, "EditValue")
        Me.TM.SettmColumnName(Me.ReminderHour, "reminder_hour")
        Me.TM.SettmDataFormatString(Me.ReminderHour, "")
        Me.TM.SettmDataFormatting(Me.ReminderHour, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ReminderHour, "0")
        Me.TM.SettmGroupBy(Me.ReminderHour, "")
        Me.TM.SettmHaving(Me.ReminderHour, "")
        Me.TM.SettmNullValue(Me.ReminderHour, "")
        Me.TM.SettmSelectExpression(Me.ReminderHour, "")
        Me.TM.SettmUseInInsert(Me.ReminderHour, True)
        Me.TM.SettmUseInSelect(Me.ReminderHour, True)
        Me.TM.SettmUseInUpdate(Me.ReminderHour, True)
        '
        'ReminderDay
        '
        Me.ReminderDay.Location = New System.Drawing.Point(122, 50)
        Me.ReminderDay.Name = "ReminderDay"
        Me.ReminderDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReminderDay.Properties.DisplayFormat.FormatString = "d0"
        Me.ReminderDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderDay.Properties.EditFormat.FormatString = "d0"
        Me.ReminderDay.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ReminderDay.Properties.Mask.EditMask = "d0"
        Me.ReminderDay.Properties.Precision = 0
        Me.ReminderDay.Size = New System.Drawing.Size(52, 20)
        Me.ReminderDay.TabIndex = 332
        Me.TM.SettmBindableProperty(Me.ReminderDay, "EditValue")
        Me.TM.SettmColumnName(Me.ReminderDay, "reminder_day")
        Me.TM.SettmDataFormatString(Me.ReminderDay, "")
        Me.TM.SettmDataFormatting(Me.ReminderDay, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.ReminderDay, "0")
        Me.TM.SettmGroupBy(Me.ReminderDay, "")
        Me.TM.SettmHaving(Me.ReminderDay, "")
        Me.TM.SettmNullValue(Me.ReminderDay, "")
        Me.TM.SettmSelectExpression(Me.ReminderDay, "")
        Me.TM.SettmUseInInsert(Me.ReminderDay, True)
        Me.TM.SettmUseInSelect(Me.ReminderDay, True)
        Me.TM.SettmUseInUpdate(Me.ReminderDay, True)
        '
        'Reminder
        '
        Me.Reminder.Location = New System.Drawing.Point(9, 50)
        Me.Reminder.Name = "Reminder"
        Me.Reminder.Properties.Caption = "Podsjetnik"
        Me.Reminder.Size = New System.Drawing.Size(92, 19)
        Me.Reminder.TabIndex = 331
        Me.TM.SettmBindableProperty(Me.Reminder, "Checked")
        Me.TM.SettmColumnName(Me.Reminder, "reminder")
        Me.TM.SettmDataFormatString(Me.Reminder, "")
        Me.TM.SettmDataFormatting(Me.Reminder, ObdaBex.Database.TransactionManager.DataFormatting.Boolean)
        Me.TM.SettmDefaultValue(Me.Reminder, "1")
        Me.TM.SettmGroupBy(Me.Reminder, "")
        Me.TM.SettmHaving(Me.Reminder, "")
        Me.TM.SettmNullValue(Me.Reminder, "")
        Me.TM.SettmSelectExpression(Me.Reminder, "")
        Me.TM.SettmUseInInsert(Me.Reminder, True)
        Me.TM.SettmUseInSelect(Me.Reminder, True)
        Me.TM.SettmUseInUpdate(Me.Reminder, True)
        '
        'DocumentPerson
        '
        Me.DocumentPerson.CentryAddNewAllowed = False
        Me.DocumentPerson.CentryAutoFetchDataOnPopup = True
        Me.DocumentPerson.CentryDataObjectType = mdlEnumerators.DataObjectType.DocumentPerson
        Me.DocumentPerson.CentryEnabledEntry = True
        Me.DocumentPerson.CentryEnabledFinder = True
        Me.DocumentPerson.CentryReadOnly = False
        Me.DocumentPerson.CentryReadOnlyShowLabel = True
        Me.DocumentPerson.CentryRemoveAllowed = True
        Me.DocumentPerson.CentryShowOnlyButton = False
        Me.DocumentPerson.CentryWhere = ""
        Me.DocumentPerson.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.DocumentPerson.ID = Nothing
        Me.DocumentPerson.IDArray = CType(resources.GetObject("DocumentPerson.IDArray"), System.Collections.Generic.List(Of Long))
        Me.DocumentPerson.Location = New System.Drawing.Point(122, 75)
        Me.DocumentPerson.MultiSelect = False
        Me.DocumentPerson.Name = "DocumentPerson"
        Me.DocumentPerson.Size = New System.Drawing.Size(342, 20)
        Me.DocumentPerson.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.DocumentPerson, "ID")
        Me.TM.SettmColumnName(Me.DocumentPerson, "document_person_id")
        Me.TM.SettmDataFormatString(Me.DocumentPerson, "")
        Me.TM.SettmDataFormatting(Me.DocumentPerson, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.DocumentPerson, "")
        Me.TM.SettmGroupBy(Me.DocumentPerson, "")
        Me.TM.SettmHaving(Me.DocumentPerson, "")
        Me.TM.SettmNullValue(Me.DocumentPerson, "")
        Me.TM.SettmSelectExpression(Me.DocumentPerson, "")
        Me.TM.SettmUseInInsert(Me.DocumentPerson, True)
        Me.TM.SettmUseInSelect(Me.DocumentPerson, True)
        Me.TM.SettmUseInUpdate(Me.DocumentPerson, True)
        '
        'CalendarAction
        '
        Me.CalendarAction.CentryAddNewAllowed = True
        Me.CalendarAction.CentryAutoFetchDataOnPopup = True
        Me.CalendarAction.CentryDataObjectType = mdlEnumerators.DataObjectType.CalendarAction
        Me.CalendarAction.CentryEnabledEntry = True
        Me.CalendarAction.CentryEnabledFinder = True
        Me.CalendarAction.CentryReadOnly = False
        Me.CalendarAction.CentryReadOnlyShowLabel = False
        Me.CalendarAction.CentryRemoveAllowed = True
        Me.CalendarAction.CentryShowOnlyButton = False
        Me.CalendarAction.CentryWhere = ""
        Me.CalendarAction.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.CalendarAction.ID = Nothing
        Me.CalendarAction.IDArray = CType(resources.GetObject("CalendarAction.IDArray"), System.Collections.Generic.List(Of Long))
        Me.CalendarAction.Location = New System.Drawing.Point(122, 101)
        Me.CalendarAction.MultiSelect = False
        Me.CalendarAction.Name = "CalendarAction"
        Me.CalendarAction.Size = New System.Drawing.Size(342, 20)
        Me.CalendarAction.TabIndex = 2
        Me.TM.SettmBindableProperty(Me.CalendarAction, "ID")
        Me.TM.SettmColumnName(Me.CalendarAction, "calendar_action_id")
        Me.TM.SettmDataFormatString(Me.CalendarAction, "")
        Me.TM.SettmDataFormatting(Me.CalendarAction, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.CalendarAction, "")
        Me.TM.SettmGroupBy(Me.CalendarAction, "")
        Me.TM.SettmHaving(Me.CalendarAction, "")
        Me.TM.SettmNullValue(Me.CalendarAction, "")
        Me.TM.SettmSelectExpression(Me.CalendarAction, "")
        Me.TM.SettmUseInInsert(Me.CalendarAction, True)
        Me.TM.SettmUseInSelect(Me.CalendarAction, True)
        Me.TM.SettmUseInUpdate(Me.CalendarAction, True)
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblSolverList)
        Me.GroupControl2.Controls.Add(Me.Grid)
        Me.GroupControl2.Controls.Add(Me.pb_deselect_all)
        Me.GroupControl2.Controls.Add(Me.pb_current_user)
        Me.GroupControl2.Controls.Add(Me.pb_select_all)
        Me.GroupControl2.Location = New System.Drawing.Point(549, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(343, 341)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Rješavatelji"
        Me.TM.SettmBindableProperty(Me.GroupControl2, "")
        Me.TM.SettmColumnName(Me.GroupControl2, "")
        Me.TM.SettmDataFormatString(Me.GroupControl2, "")
        Me.TM.SettmDefaultValue(Me.GroupControl2, "")
        Me.TM.SettmGroupBy(Me.GroupControl2, "")
        Me.TM.SettmHaving(Me.GroupControl2, "")
        Me.TM.SettmNullValue(Me.GroupControl2, "")
        Me.TM.SettmSelectExpression(Me.GroupControl2, "")
        '
        'lblSolverList
        '
        Me.lblSolverList.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblSolverList.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.lblSolverList.Location = New System.Drawing.Point(66, 283)
        Me.lblSolverList.Name = "lblSolverList"
        Me.lblSolverList.Size = New System.Drawing.Size(271, 13)
        Me.lblSolverList.TabIndex = 14
        Me.lblSolverList.Text = "Rjesavatelji"
        Me.TM.SettmBindableProperty(Me.lblSolverList, "")
        Me.TM.SettmColumnName(Me.lblSolverList, "")
        Me.TM.SettmDataFormatString(Me.lblSolverList, "")
        Me.TM.SettmDefaultValue(Me.lblSolverList, "")
        Me.TM.SettmGroupBy(Me.lblSolverList, "")
        Me.TM.SettmHaving(Me.lblSolverList, "")
        Me.TM.SettmNullValue(Me.lblSolverList, "")
        Me.TM.SettmSelectExpression(Me.lblSolverList, "")
        '
        'Grid
        '
        Me.Grid.Dock = System.Windows.Forms.DockStyle.Top
        Me.Grid.Location = New System.Drawing.Point(2, 20)
        Me.Grid.MainView = Me.View
        Me.Grid.Name = "Grid"
        Me.Grid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ActiveImageEdit, Me.CheckEdit})
        Me.Grid.Size = New System.Drawing.Size(339, 257)
        Me.Grid.TabIndex = 13
        Me.TM.SettmBindableProperty(Me.Grid, "")
        Me.TM.SettmColumnName(Me.Grid, "")
        Me.TM.SettmDataFormatString(Me.Grid, "")
        Me.TM.SettmDefaultValue(Me.Grid, "")
        Me.TM.SettmGroupBy(Me.Grid, "")
        Me.TM.SettmHaving(Me.Grid, "")
        Me.TM.SettmNullValue(Me.Grid, "")
        Me.TM.SettmSelectExpression(Me.Grid, "")
        Me.Grid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.View})
        '
        'View
        '
        Me.View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.ColChecked, Me.BandedGridColumn5, Me.BandedGridColumn2})
        Me.View.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.View.GridControl = Me.Grid
        Me.View.Name = "View"
        Me.View.OptionsCustomization.AllowFilter = False
        Me.View.OptionsFilter.AllowColumnMRUFilterList = False
        Me.View.OptionsFilter.AllowFilterEditor = False
        Me.View.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.View.OptionsFilter.AllowMRUFilterList = False
        Me.View.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.View.OptionsView.EnableAppearanceEvenRow = True
        Me.View.OptionsView.EnableAppearanceOddRow = True
        Me.View.OptionsView.ShowColumnHeaders = False
        Me.View.OptionsView.ShowGroupPanel = False
        Me.View.OptionsView.ShowIndicator = False
        '
        'ColChecked
        '
        Me.ColChecked.Caption = "Checked"
        Me.ColChecked.ColumnEdit = Me.CheckEdit
        Me.ColChecked.FieldName = "checked"
        Me.ColChecked.Name = "ColChecked"
        Me.ColChecked.OptionsColumn.AllowMove = False
        Me.ColChecked.OptionsColumn.AllowSize = False
        Me.ColChecked.OptionsColumn.ShowCaption = False
        Me.ColChecked.OptionsColumn.ShowInCustomizationForm = False
        Me.ColChecked.OptionsColumn.ShowInExpressionEditor = False
        Me.ColChecked.OptionsFilter.AllowAutoFilter = False
        Me.ColChecked.OptionsFilter.AllowFilter = False
        Me.ColChecked.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.ColChecked.Visible = True
        Me.ColChecked.VisibleIndex = 0
        Me.ColChecked.Width = 20
        '
        'CheckEdit
        '
        Me.CheckEdit.AutoHeight = False
        Me.CheckEdit.Name = "CheckEdit"
        '
        'BandedGridColumn5
        '
        Me.BandedGridColumn5.Caption = "image"
        Me.BandedGridColumn5.ColumnEdit = Me.ActiveImageEdit
        Me.BandedGridColumn5.FieldName = "image"
        Me.BandedGridColumn5.Name = "BandedGridColumn5"
        Me.BandedGridColumn5.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn5.OptionsColumn.AllowMove = False
        Me.BandedGridColumn5.OptionsColumn.AllowSize = False
        Me.BandedGridColumn5.OptionsColumn.FixedWidth = True
        Me.BandedGridColumn5.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn5.OptionsColumn.ShowCaption = False
        Me.BandedGridColumn5.OptionsColumn.ShowInCustomizationForm = False
        Me.BandedGridColumn5.OptionsColumn.ShowInExpressionEditor = False
        Me.BandedGridColumn5.OptionsFilter.AllowAutoFilter = False
        Me.BandedGridColumn5.OptionsFilter.AllowFilter = False
        Me.BandedGridColumn5.OptionsFilter.ImmediateUpdateAutoFilter = False
        Me.BandedGridColumn5.Visible = True
        Me.BandedGridColumn5.VisibleIndex = 1
        Me.BandedGridColumn5.Width = 30
        '
        'ActiveImageEdit
        '
        Me.ActiveImageEdit.AllowFocused = False
        Me.ActiveImageEdit.ErrorImage = Nothing
        Me.ActiveImageEdit.InitialImage = Nothing
        Me.ActiveImageEdit.Name = "ActiveImageEdit"
        Me.ActiveImageEdit.ReadOnly = True
        Me.ActiveImageEdit.ShowMenu = False
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Naziv"
        Me.BandedGridColumn2.FieldName = "name"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.OptionsColumn.AllowEdit = False
        Me.BandedGridColumn2.OptionsColumn.ReadOnly = True
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.VisibleIndex = 2
        Me.BandedGridColumn2.Width = 246
        '
        'pb_deselect_all
        '
        Me.pb_deselect_all.AllowFocus = False
        Me.pb_deselect_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_deselect_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_deselect_all.Location = New System.Drawing.Point(33, 283)
        Me.pb_deselect_all.Name = "pb_deselect_all"
        Me.pb_deselect_all.Size = New System.Drawing.Size(26, 23)
        Me.pb_deselect_all.TabIndex = 1
        Me.pb_deselect_all.Text = "-"
        Me.TM.SettmBindableProperty(Me.pb_deselect_all, "")
        Me.TM.SettmColumnName(Me.pb_deselect_all, "")
        Me.TM.SettmDataFormatString(Me.pb_deselect_all, "")
        Me.TM.SettmDefaultValue(Me.pb_deselect_all, "")
        Me.TM.SettmGroupBy(Me.pb_deselect_all, "")
        Me.TM.SettmHaving(Me.pb_deselect_all, "")
        Me.TM.SettmNullValue(Me.pb_deselect_all, "")
        Me.TM.SettmSelectExpression(Me.pb_deselect_all, "")
        '
        'pb_current_user
        '
        Me.pb_current_user.AllowFocus = False
        Me.pb_current_user.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_current_user.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_current_user.Image = My.Resources.Resources.user_16
        Me.pb_current_user.Location = New System.Drawing.Point(5, 312)
        Me.pb_current_user.Name = "pb_current_user"
        Me.pb_current_user.Size = New System.Drawing.Size(26, 23)
        ToolTipItem1.Text = "Postavi mene kao rješavatelja"
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.pb_current_user.SuperTip = SuperToolTip1
        Me.pb_current_user.TabIndex = 1
        Me.TM.SettmBindableProperty(Me.pb_current_user, "")
        Me.TM.SettmColumnName(Me.pb_current_user, "")
        Me.TM.SettmDataFormatString(Me.pb_current_user, "")
        Me.TM.SettmDefaultValue(Me.pb_current_user, "")
        Me.TM.SettmGroupBy(Me.pb_current_user, "")
        Me.TM.SettmHaving(Me.pb_current_user, "")
        Me.TM.SettmNullValue(Me.pb_current_user, "")
        Me.TM.SettmSelectExpression(Me.pb_current_user, "")
        '
        'pb_select_all
        '
        Me.pb_select_all.AllowFocus = False
        Me.pb_select_all.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_select_all.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_select_all.Location = New System.Drawing.Point(4, 283)
        Me.pb_select_all.Name = "pb_select_all"
        Me.pb_select_all.Size = New System.Drawing.Size(26, 23)
        Me.pb_select_all.TabIndex = 1
        Me.pb_select_all.Text = "+"
        Me.TM.SettmBindableProperty(Me.pb_select_all, "")
        Me.TM.SettmColumnName(Me.pb_select_all, "")
        Me.TM.SettmDataFormatString(Me.pb_select_all, "")
        Me.TM.SettmDefaultValue(Me.pb_select_all, "")
        Me.TM.SettmGroupBy(Me.pb_select_all, "")
        Me.TM.SettmHaving(Me.pb_select_all, "")
        Me.TM.SettmNullValue(Me.pb_select_all, "")
        Me.TM.SettmSelectExpression(Me.pb_select_all, "")
        '
        'ReminderDate
        '
        Me.ReminderDate.ElreVexDateType = ObdaBex.Workspace.Enumerators.ElreVexDateFormatType.DateAndShortTime
        Me.ReminderDate.EditValue = Nothing
        Me.ReminderDate.EnterMoveNextControl = True
        Me.ReminderDate.Location = New System.Drawing.Point(554, 362)
        Me.ReminderDate.Name = "ReminderDate"
        Me.ReminderDate.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ReminderDate.Properties.Appearance.Options.UseFont = True
        Me.ReminderDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReminderDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ReminderDate.Properties.Mask.EditMask = "g"
        Me.ReminderDate.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTimeAdvancingCaret
        Me.ReminderDate.Properties.Mask.UseMaskAsDisplayFormat = True
        Me.ReminderDate.Size = New System.Drawing.Size(67, 20)
        Me.ReminderDate.TabIndex = 0
        Me.TM.SettmBindableProperty(Me.ReminderDate, "EditValue")
        Me.TM.SettmColumnName(Me.ReminderDate, "reminder_date")
        Me.TM.SettmDataFormatString(Me.ReminderDate, "")
        Me.TM.SettmDataFormatting(Me.ReminderDate, ObdaBex.Database.TransactionManager.DataFormatting.DateTime)
        Me.TM.SettmDefaultValue(Me.ReminderDate, "")
        Me.TM.SettmGroupBy(Me.ReminderDate, "")
        Me.TM.SettmHaving(Me.ReminderDate, "")
        Me.TM.SettmNullValue(Me.ReminderDate, "")
        Me.TM.SettmSelectExpression(Me.ReminderDate, "")
        Me.TM.SettmUseInInsert(Me.ReminderDate, True)
        Me.TM.SettmUseInSelect(Me.ReminderDate, True)
        Me.TM.SettmUseInUpdate(Me.ReminderDate, True)
        '
        'SpinParentId
        '
        Me.SpinParentId.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.SpinParentId.Location = New System.Drawing.Point(627, 363)
        Me.SpinParentId.Name = "SpinParentId"
        Me.SpinParentId.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SpinParentId.Properties.DisplayFormat.FormatString = "f0"
        Me.SpinParentId.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinParentId.Properties.EditFormat.FormatString = "f0"
        Me.SpinParentId.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinParentId.Size = New System.Drawing.Size(69, 20)
        Me.SpinParentId.TabIndex = 323
        Me.TM.SettmBindableProperty(Me.SpinParentId, "EditValue")
        Me.TM.SettmColumnName(Me.SpinParentId, "parent_id")
        Me.TM.SettmDataFormatString(Me.SpinParentId, "")
        Me.TM.SettmDataFormatting(Me.SpinParentId, ObdaBex.Database.TransactionManager.DataFormatting.Number)
        Me.TM.SettmDefaultValue(Me.SpinParentId, "")
        Me.TM.SettmGroupBy(Me.SpinParentId, "")
        Me.TM.SettmHaving(Me.SpinParentId, "")
        Me.TM.SettmNullValue(Me.SpinParentId, "")
        Me.TM.SettmSelectExpression(Me.SpinParentId, "")
        Me.TM.SettmUseInInsert(Me.SpinParentId, True)
        Me.TM.SettmUseInSelect(Me.SpinParentId, True)
        Me.TM.SettmUseInUpdate(Me.SpinParentId, True)
        '
        'frmCalendar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.pb_izlaz
        Me.ClientSize = New System.Drawing.Size(905, 394)
        Me.Controls.Add(Me.SpinParentId)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelGroupStatus)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.pb_izlaz)
        Me.Controls.Add(Me.pb_spremi)
        Me.Controls.Add(Me.ReminderDate)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmCalendar"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kalendar"
        Me.TM.SettmBindableProperty(Me, "")
        Me.TM.SettmColumnName(Me, "")
        Me.TM.SettmDataFormatString(Me, "")
        Me.TM.SettmDefaultValue(Me, "")
        Me.TM.SettmGroupBy(Me, "")
        Me.TM.SettmHaving(Me, "")
        Me.TM.SettmNullValue(Me, "")
        Me.TM.SettmSelectExpression(Me, "")
        CType(Me.ElreVexMemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexCheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalendarDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CalendarDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ElreVexMemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ReminderMinute.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderHour.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reminder.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.Grid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveImageEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReminderDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinParentId.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ElreVexMemoEdit1 As ObdaBex.Workspace.ElreVexMemoEdit
    Public WithEvents TM As ObdaBex.Database.TransactionManager
    Friend WithEvents ElreVexSpaceLabel2 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents LabelGroupStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ElreVexCheckEdit1 As ObdaBex.Workspace.ElreVexCheckEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents pb_izlaz As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents pb_spremi As ObdaBex.Workspace.ElreVexSimpleButton
    Friend WithEvents CalendarDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents ElreVexSpaceLabel6 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents CalendarAction As ChooserControl
    Friend WithEvents ElreVexSpaceLabel8 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexSpaceLabel3 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents ElreVexMemoEdit2 As ObdaBex.Workspace.ElreVexMemoEdit
    Friend WithEvents ElreVexSpaceLabel4 As ObdaBex.Workspace.ElreVexSpaceLabel
    Friend WithEvents DocumentPerson As ChooserControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents pb_deselect_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_select_all As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Grid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ActiveImageEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColChecked As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BandedGridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BandedGridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lblSolverList As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Reminder As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ElreVexLabelControl1 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ReminderDay As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ElreVexLabelControl3 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ElreVexLabelControl2 As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents ReminderMinute As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ReminderHour As ObdaBex.Workspace.ElreVexCalcEdit
    Friend WithEvents ReminderDate As ObdaBex.Workspace.ElreVexDateEdit
    Friend WithEvents pb_current_user As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SpinParentId As DevExpress.XtraEditors.SpinEdit
End Class
