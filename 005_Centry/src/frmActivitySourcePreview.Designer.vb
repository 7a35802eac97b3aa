<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivitySourcePreview
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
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
        Me.grdActivitySource = New DevExpress.XtraGrid.GridControl()
        Me.viewActivitySource = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.pb_cancel = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.grdActivitySource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.viewActivitySource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdActivitySource
        '
        Me.grdActivitySource.Dock = System.Windows.Forms.DockStyle.Top
        Me.grdActivitySource.Location = New System.Drawing.Point(0, 0)
        Me.grdActivitySource.MainView = Me.viewActivitySource
        Me.grdActivitySource.Name = "grdActivitySource"
        Me.grdActivitySource.Size = New System.Drawing.Size(784, 129)
        Me.grdActivitySource.TabIndex = 0
        Me.grdActivitySource.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.viewActivitySource})
        '
        'viewActivitySource
        '
        Me.viewActivitySource.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.viewActivitySource.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.None
        Me.viewActivitySource.GridControl = Me.grdActivitySource
        Me.viewActivitySource.Name = "viewActivitySource"
        Me.viewActivitySource.OptionsBehavior.Editable = False
        Me.viewActivitySource.OptionsBehavior.ReadOnly = True
        Me.viewActivitySource.OptionsCustomization.AllowFilter = False
        Me.viewActivitySource.OptionsFilter.AllowColumnMRUFilterList = False
        Me.viewActivitySource.OptionsFilter.AllowFilterEditor = False
        Me.viewActivitySource.OptionsFilter.AllowFilterIncrementalSearch = False
        Me.viewActivitySource.OptionsFilter.AllowMRUFilterList = False
        Me.viewActivitySource.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.viewActivitySource.OptionsView.ColumnAutoWidth = False
        Me.viewActivitySource.OptionsView.EnableAppearanceEvenRow = True
        Me.viewActivitySource.OptionsView.EnableAppearanceOddRow = True
        Me.viewActivitySource.OptionsView.ShowGroupPanel = False
        '
        'pb_cancel
        '
        Me.pb_cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_cancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_cancel.Image = Global.Centry.My.Resources.Resources.exit_16
        Me.pb_cancel.Location = New System.Drawing.Point(703, 135)
        Me.pb_cancel.Name = "pb_cancel"
        Me.pb_cancel.Size = New System.Drawing.Size(75, 23)
        Me.pb_cancel.TabIndex = 103
        Me.pb_cancel.Text = "Izlaz"
        '
        'frmActivitySourcePreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 161)
        Me.Controls.Add(Me.pb_cancel)
        Me.Controls.Add(Me.grdActivitySource)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmActivitySourcePreview"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Pregled podataka"
        CType(Me.grdActivitySource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.viewActivitySource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents grdActivitySource As DevExpress.XtraGrid.GridControl
    Friend WithEvents viewActivitySource As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents pb_cancel As DevExpress.XtraEditors.SimpleButton
End Class
