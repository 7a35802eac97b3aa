<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RegisterControl
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.LicensePanel = New DevExpress.XtraEditors.GroupControl()
        Me.LicenseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.LicenseInfo = New DevExpress.XtraEditors.LabelControl()
        Me.ApplicationImage = New DevExpress.XtraEditors.PictureEdit()
        Me.PurchasePanel = New DevExpress.XtraEditors.GroupControl()
        Me.PurchaseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PurchaseInfo = New DevExpress.XtraEditors.LabelControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.EvaluationPanel = New DevExpress.XtraEditors.PanelControl()
        Me.pb_close = New DevExpress.XtraEditors.SimpleButton()
        Me.EvaluationProgress = New DevExpress.XtraEditors.ProgressBarControl()
        Me.EvaluationInfo = New DevExpress.XtraEditors.LabelControl()
        CType(Me.LicensePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LicensePanel.SuspendLayout()
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PurchasePanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurchasePanel.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EvaluationPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.EvaluationPanel.SuspendLayout()
        CType(Me.EvaluationProgress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LicensePanel
        '
        Me.LicensePanel.Controls.Add(Me.LicenseButton)
        Me.LicensePanel.Controls.Add(Me.LicenseInfo)
        Me.LicensePanel.Controls.Add(Me.ApplicationImage)
        Me.LicensePanel.Location = New System.Drawing.Point(0, 0)
        Me.LicensePanel.Name = "LicensePanel"
        Me.LicensePanel.Size = New System.Drawing.Size(242, 137)
        Me.LicensePanel.TabIndex = 0
        Me.LicensePanel.Text = "Unos licence"
        '
        'LicenseButton
        '
        Me.LicenseButton.AllowFocus = False
        Me.LicenseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LicenseButton.Location = New System.Drawing.Point(30, 99)
        Me.LicenseButton.Name = "LicenseButton"
        Me.LicenseButton.Size = New System.Drawing.Size(184, 23)
        Me.LicenseButton.TabIndex = 3
        Me.LicenseButton.Text = "Unos licence"
        '
        'LicenseInfo
        '
        Me.LicenseInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LicenseInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.LicenseInfo.Location = New System.Drawing.Point(53, 24)
        Me.LicenseInfo.Name = "LicenseInfo"
        Me.LicenseInfo.Size = New System.Drawing.Size(184, 39)
        Me.LicenseInfo.TabIndex = 2
        Me.LicenseInfo.Text = "Ako imate licencu za {0}, kliknite na ""Unos Licence"" da bi otključali program."
        '
        'ApplicationImage
        '
        Me.ApplicationImage.EditValue = My.Resources.Resources.key
        Me.ApplicationImage.Location = New System.Drawing.Point(5, 23)
        Me.ApplicationImage.Name = "ApplicationImage"
        Me.ApplicationImage.Properties.AllowFocused = False
        Me.ApplicationImage.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ApplicationImage.Properties.Appearance.Options.UseBackColor = True
        Me.ApplicationImage.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ApplicationImage.Properties.ShowMenu = False
        Me.ApplicationImage.Size = New System.Drawing.Size(42, 42)
        Me.ApplicationImage.TabIndex = 1
        '
        'PurchasePanel
        '
        Me.PurchasePanel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PurchasePanel.Controls.Add(Me.PurchaseButton)
        Me.PurchasePanel.Controls.Add(Me.PurchaseInfo)
        Me.PurchasePanel.Controls.Add(Me.PictureEdit1)
        Me.PurchasePanel.Location = New System.Drawing.Point(249, 0)
        Me.PurchasePanel.Name = "PurchasePanel"
        Me.PurchasePanel.Size = New System.Drawing.Size(237, 137)
        Me.PurchasePanel.TabIndex = 0
        Me.PurchasePanel.Text = "Kupnja licence"
        '
        'PurchaseButton
        '
        Me.PurchaseButton.AllowFocus = False
        Me.PurchaseButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PurchaseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PurchaseButton.Location = New System.Drawing.Point(26, 99)
        Me.PurchaseButton.Name = "PurchaseButton"
        Me.PurchaseButton.Size = New System.Drawing.Size(184, 23)
        Me.PurchaseButton.TabIndex = 3
        Me.PurchaseButton.Text = "Kupnja licence"
        '
        'PurchaseInfo
        '
        Me.PurchaseInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PurchaseInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.PurchaseInfo.Location = New System.Drawing.Point(53, 23)
        Me.PurchaseInfo.Name = "PurchaseInfo"
        Me.PurchaseInfo.Size = New System.Drawing.Size(181, 26)
        Me.PurchaseInfo.TabIndex = 2
        Me.PurchaseInfo.Text = "Za kupnju licence za {0}, kliknite na ""Kupnja Licence""."
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.creditcards
        Me.PictureEdit1.Location = New System.Drawing.Point(5, 23)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.AllowFocused = False
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.ShowMenu = False
        Me.PictureEdit1.Size = New System.Drawing.Size(42, 42)
        Me.PictureEdit1.TabIndex = 2
        '
        'EvaluationPanel
        '
        Me.EvaluationPanel.Controls.Add(Me.pb_close)
        Me.EvaluationPanel.Controls.Add(Me.EvaluationProgress)
        Me.EvaluationPanel.Controls.Add(Me.EvaluationInfo)
        Me.EvaluationPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.EvaluationPanel.Location = New System.Drawing.Point(0, 142)
        Me.EvaluationPanel.Name = "EvaluationPanel"
        Me.EvaluationPanel.Size = New System.Drawing.Size(486, 49)
        Me.EvaluationPanel.TabIndex = 1
        '
        'pb_close
        '
        Me.pb_close.AllowFocus = False
        Me.pb_close.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_close.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_close.Location = New System.Drawing.Point(391, 21)
        Me.pb_close.Name = "pb_close"
        Me.pb_close.Size = New System.Drawing.Size(90, 23)
        Me.pb_close.TabIndex = 3
        Me.pb_close.Text = "Nastavi"
        '
        'EvaluationProgress
        '
        Me.EvaluationProgress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EvaluationProgress.Location = New System.Drawing.Point(5, 24)
        Me.EvaluationProgress.Name = "EvaluationProgress"
        Me.EvaluationProgress.Properties.AllowFocused = False
        Me.EvaluationProgress.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.EvaluationProgress.Properties.Maximum = 50
        Me.EvaluationProgress.Properties.PercentView = False
        Me.EvaluationProgress.Size = New System.Drawing.Size(380, 18)
        Me.EvaluationProgress.TabIndex = 3
        '
        'EvaluationInfo
        '
        Me.EvaluationInfo.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.EvaluationInfo.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.EvaluationInfo.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.EvaluationInfo.Location = New System.Drawing.Point(5, 5)
        Me.EvaluationInfo.Name = "EvaluationInfo"
        Me.EvaluationInfo.Size = New System.Drawing.Size(476, 13)
        Me.EvaluationInfo.TabIndex = 2
        Me.EvaluationInfo.Text = "Preostalo je {0} od {1} dana."
        '
        'RegisterControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.EvaluationPanel)
        Me.Controls.Add(Me.PurchasePanel)
        Me.Controls.Add(Me.LicensePanel)
        Me.Name = "RegisterControl"
        Me.Size = New System.Drawing.Size(486, 191)
        CType(Me.LicensePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LicensePanel.ResumeLayout(False)
        CType(Me.ApplicationImage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PurchasePanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PurchasePanel.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EvaluationPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.EvaluationPanel.ResumeLayout(False)
        CType(Me.EvaluationProgress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LicensePanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PurchasePanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents EvaluationPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ApplicationImage As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LicenseInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LicenseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PurchaseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PurchaseInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EvaluationInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EvaluationProgress As DevExpress.XtraEditors.ProgressBarControl
    Friend WithEvents pb_close As DevExpress.XtraEditors.SimpleButton
End Class
