<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustomReminderForm
    Inherits DevExpress.XtraEditors.XtraForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCustomReminderForm))
        Me.L1 = New DevExpress.XtraEditors.ListBoxControl()
        Me.Title1 = New DevExpress.XtraEditors.LabelControl()
        Me.Title2 = New DevExpress.XtraEditors.LabelControl()
        Me.pb_otkazi_sve = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_otvori = New DevExpress.XtraEditors.SimpleButton()
        Me.pb_otkazi_podsjetnik = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.Podsjetnik = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.pb_podsjeti = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.L1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Podsjetnik.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'L1
        '
        Me.L1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.L1.Location = New System.Drawing.Point(12, 50)
        Me.L1.Name = "L1"
        Me.L1.Size = New System.Drawing.Size(381, 285)
        Me.L1.TabIndex = 0
        '
        'Title1
        '
        Me.Title1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title1.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Title1.Location = New System.Drawing.Point(12, 12)
        Me.Title1.Name = "Title1"
        Me.Title1.Size = New System.Drawing.Size(381, 13)
        Me.Title1.TabIndex = 1
        '
        'Title2
        '
        Me.Title2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Title2.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.Title2.Location = New System.Drawing.Point(12, 31)
        Me.Title2.Name = "Title2"
        Me.Title2.Size = New System.Drawing.Size(381, 13)
        Me.Title2.TabIndex = 2
        '
        'pb_otkazi_sve
        '
        Me.pb_otkazi_sve.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.pb_otkazi_sve.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_otkazi_sve.Location = New System.Drawing.Point(12, 341)
        Me.pb_otkazi_sve.Name = "pb_otkazi_sve"
        Me.pb_otkazi_sve.Size = New System.Drawing.Size(120, 23)
        Me.pb_otkazi_sve.TabIndex = 3
        Me.pb_otkazi_sve.Text = "Otkaži sve podsjetnike"
        '
        'pb_otvori
        '
        Me.pb_otvori.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_otvori.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_otvori.Location = New System.Drawing.Point(173, 341)
        Me.pb_otvori.Name = "pb_otvori"
        Me.pb_otvori.Size = New System.Drawing.Size(107, 23)
        Me.pb_otvori.TabIndex = 3
        Me.pb_otvori.Text = "Otvori zadatak"
        '
        'pb_otkazi_podsjetnik
        '
        Me.pb_otkazi_podsjetnik.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_otkazi_podsjetnik.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_otkazi_podsjetnik.Location = New System.Drawing.Point(286, 341)
        Me.pb_otkazi_podsjetnik.Name = "pb_otkazi_podsjetnik"
        Me.pb_otkazi_podsjetnik.Size = New System.Drawing.Size(107, 23)
        Me.pb_otkazi_podsjetnik.TabIndex = 3
        Me.pb_otkazi_podsjetnik.Text = "Otkaži podsjetnik"
        '
        'LabelControl1
        '
        Me.LabelControl1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LabelControl1.Location = New System.Drawing.Point(12, 370)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(189, 13)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Kliknite ""Podsjeti"" za ponovni podsjetnik"
        '
        'Podsjetnik
        '
        Me.Podsjetnik.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Podsjetnik.Location = New System.Drawing.Point(13, 390)
        Me.Podsjetnik.Name = "Podsjetnik"
        Me.Podsjetnik.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.Podsjetnik.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.Podsjetnik.Size = New System.Drawing.Size(255, 20)
        Me.Podsjetnik.TabIndex = 5
        '
        'pb_podsjeti
        '
        Me.pb_podsjeti.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_podsjeti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pb_podsjeti.Location = New System.Drawing.Point(273, 388)
        Me.pb_podsjeti.Name = "pb_podsjeti"
        Me.pb_podsjeti.Size = New System.Drawing.Size(120, 23)
        Me.pb_podsjeti.TabIndex = 3
        Me.pb_podsjeti.Text = "Podsjeti"
        '
        'frmCustomReminderForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(405, 423)
        Me.Controls.Add(Me.Podsjetnik)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.pb_otkazi_podsjetnik)
        Me.Controls.Add(Me.pb_podsjeti)
        Me.Controls.Add(Me.pb_otvori)
        Me.Controls.Add(Me.pb_otkazi_sve)
        Me.Controls.Add(Me.Title2)
        Me.Controls.Add(Me.Title1)
        Me.Controls.Add(Me.L1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCustomReminderForm"
        Me.Text = "Podsjetnik"
        CType(Me.L1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Podsjetnik.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents L1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents Title1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Title2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents pb_otkazi_sve As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_otvori As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pb_otkazi_podsjetnik As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Podsjetnik As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents pb_podsjeti As DevExpress.XtraEditors.SimpleButton
End Class
