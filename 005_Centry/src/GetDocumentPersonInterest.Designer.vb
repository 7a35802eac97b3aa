<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GetDocumentPersonInterest
    Inherits System.Windows.Forms.Form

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
        Me.btnGetInterest = New System.Windows.Forms.Button()
        Me.txtDocumentPersonId = New System.Windows.Forms.TextBox()
        Me.lblInterest = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnGetInterest
        '
        Me.btnGetInterest.Location = New System.Drawing.Point(12, 38)
        Me.btnGetInterest.Name = "btnGetInterest"
        Me.btnGetInterest.Size = New System.Drawing.Size(75, 23)
        Me.btnGetInterest.TabIndex = 0
        Me.btnGetInterest.Text = "Dohvati"
        Me.btnGetInterest.UseVisualStyleBackColor = True
        '
        'txtDocumentPersonId
        '
        Me.txtDocumentPersonId.Location = New System.Drawing.Point(12, 12)
        Me.txtDocumentPersonId.Name = "txtDocumentPersonId"
        Me.txtDocumentPersonId.Size = New System.Drawing.Size(100, 20)
        Me.txtDocumentPersonId.TabIndex = 1
        '
        'lblInterest
        '
        Me.lblInterest.AutoSize = True
        Me.lblInterest.Location = New System.Drawing.Point(118, 19)
        Me.lblInterest.Name = "lblInterest"
        Me.lblInterest.Size = New System.Drawing.Size(39, 13)
        Me.lblInterest.TabIndex = 2
        Me.lblInterest.Text = "Label1"
        '
        'GetDocumentPersonInterest
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 72)
        Me.Controls.Add(Me.lblInterest)
        Me.Controls.Add(Me.txtDocumentPersonId)
        Me.Controls.Add(Me.btnGetInterest)
        Me.Name = "GetDocumentPersonInterest"
        Me.Text = "GetDocumentPersonInterest"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents btnGetInterest As Button
    Friend WithEvents txtDocumentPersonId As TextBox
    Friend WithEvents lblInterest As Label
End Class
