<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportEditor
    Inherits ObdaBex.Workspace.ElreVexEditForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MDIController = New DevExpress.XtraReports.UserDesigner.XRDesignMdiController()
        Me.MDIManager = New DevExpress.XtraReports.UserDesigner.XRTabbedMdiManager(Me.components)
        Me.XrDesignDockManager1 = New DevExpress.XtraReports.UserDesigner.XRDesignDockManager(Me.components)
        Me.ReportExplorerDockPanel1 = New DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel()
        Me.DataDockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DataDockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.DataDefinitionPanel = New ObdaBex.Workspace.ElreVexGroupControl()
        Me.DataDefinitionInfo = New ObdaBex.Workspace.ElreVexLabelControl()
        Me.pb_data_definition = New ObdaBex.Workspace.ElreVexSimpleButton()
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataDockPanel1.SuspendLayout()
        Me.DataDockPanel1_Container.SuspendLayout()
        CType(Me.DataDefinitionPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DataDefinitionPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'MDIController
        '
        Me.MDIController.DesignDockManager = Me.XrDesignDockManager1
        Me.MDIController.XtraTabbedMdiManager = Me.MDIManager
        '
        'MDIManager
        '
        Me.MDIManager.MdiParent = Me
        '
        'XrDesignDockManager1
        '
        Me.XrDesignDockManager1.Form = Me
        Me.XrDesignDockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.ReportExplorerDockPanel1, Me.DataDockPanel1})
        '
        'ReportExplorerDockPanel1
        '
        Me.ReportExplorerDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        Me.ReportExplorerDockPanel1.ID = New System.Guid("fb3ec6cc-3b9b-4b9c-91cf-cff78c1edbf1")
        Me.ReportExplorerDockPanel1.Name = "ReportExplorerDockPanel1"
        Me.ReportExplorerDockPanel1.OriginalSize = New System.Drawing.Size(250, 200)
        Me.ReportExplorerDockPanel1.Size = New System.Drawing.Size(250, 600)
        Me.ReportExplorerDockPanel1.Text = "Report Explorer"
        '
        'DataDockPanel1
        '
        Me.DataDockPanel1.Controls.Add(Me.DataDockPanel1_Container)
        Me.DataDockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        Me.DataDockPanel1.ID = New System.Guid("2d1a7a1c-4f3e-4a56-9d55-7a7e3c9d2e10")
        Me.DataDockPanel1.Name = "DataDockPanel1"
        Me.DataDockPanel1.OriginalSize = New System.Drawing.Size(200, 90)
        Me.DataDockPanel1.Size = New System.Drawing.Size(1000, 90)
        Me.DataDockPanel1.Text = "Data"
        '
        'DataDockPanel1_Container
        '
        Me.DataDockPanel1_Container.Controls.Add(Me.DataDefinitionPanel)
        Me.DataDockPanel1_Container.Name = "DataDockPanel1_Container"
        '
        'DataDefinitionPanel
        '
        Me.DataDefinitionPanel.Controls.Add(Me.DataDefinitionInfo)
        Me.DataDefinitionPanel.Controls.Add(Me.pb_data_definition)
        Me.DataDefinitionPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataDefinitionPanel.Name = "DataDefinitionPanel"
        Me.DataDefinitionPanel.Text = "Data definition"
        '
        'pb_data_definition
        '
        Me.pb_data_definition.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_data_definition.Location = New System.Drawing.Point(5, 26)
        Me.pb_data_definition.Name = "pb_data_definition"
        Me.pb_data_definition.Size = New System.Drawing.Size(140, 23)
        Me.pb_data_definition.TabIndex = 0
        Me.pb_data_definition.Text = "SQL data definition..."
        '
        'DataDefinitionInfo
        '
        Me.DataDefinitionInfo.Location = New System.Drawing.Point(155, 31)
        Me.DataDefinitionInfo.Name = "DataDefinitionInfo"
        Me.DataDefinitionInfo.Size = New System.Drawing.Size(200, 13)
        Me.DataDefinitionInfo.TabIndex = 1
        '
        'frmReportEditor
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.ReportExplorerDockPanel1)
        Me.Controls.Add(Me.DataDockPanel1)
        Me.IsMdiContainer = True
        Me.Name = "frmReportEditor"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Report designer"
        Me.MDIController.Form = Me
        CType(Me.XrDesignDockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataDockPanel1.ResumeLayout(False)
        Me.DataDockPanel1_Container.ResumeLayout(False)
        CType(Me.DataDefinitionPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DataDefinitionPanel.ResumeLayout(False)
        Me.DataDefinitionPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MDIController As DevExpress.XtraReports.UserDesigner.XRDesignMdiController
    Friend WithEvents MDIManager As DevExpress.XtraReports.UserDesigner.XRTabbedMdiManager
    Friend WithEvents XrDesignDockManager1 As DevExpress.XtraReports.UserDesigner.XRDesignDockManager
    Friend WithEvents ReportExplorerDockPanel1 As DevExpress.XtraReports.UserDesigner.ReportExplorerDockPanel
    Friend WithEvents DataDockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DataDockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataDefinitionPanel As ObdaBex.Workspace.ElreVexGroupControl
    Friend WithEvents DataDefinitionInfo As ObdaBex.Workspace.ElreVexLabelControl
    Friend WithEvents pb_data_definition As ObdaBex.Workspace.ElreVexSimpleButton
End Class
