<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportPreview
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.PrintBarManager1 = New DevExpress.XtraPrinting.Preview.PrintBarManager(Me.components)
        Me.PreviewBar1 = New DevExpress.XtraPrinting.Preview.PreviewBar()
        Me.pb_print = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_export_pdf = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_export_xls = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_export_xlsx = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_zoom_in = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_zoom_out = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.pb_close = New DevExpress.XtraPrinting.Preview.PrintPreviewBarItem()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.PControl = New DevExpress.XtraPrinting.Control.PrintControl()
        Me.SuspendLayout()
        '
        'PrintBarManager1
        '
        Me.PrintBarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.PreviewBar1})
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlTop)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.PrintBarManager1.DockControls.Add(Me.barDockControlRight)
        Me.PrintBarManager1.Form = Me
        Me.PrintBarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.pb_print, Me.pb_export_pdf, Me.pb_export_xls, Me.pb_export_xlsx, Me.pb_zoom_in, Me.pb_zoom_out, Me.pb_close})
        Me.PrintBarManager1.MaxItemId = 7
        Me.PrintBarManager1.PreviewBar = Me.PreviewBar1
        '
        'PreviewBar1
        '
        Me.PreviewBar1.BarName = "Toolbar"
        Me.PreviewBar1.DockCol = 0
        Me.PreviewBar1.DockRow = 0
        Me.PreviewBar1.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.PreviewBar1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.pb_print), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_export_pdf, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_export_xls), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_export_xlsx), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_zoom_in, True), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_zoom_out), New DevExpress.XtraBars.LinkPersistInfo(Me.pb_close, True)})
        Me.PreviewBar1.Text = "Toolbar"
        '
        'pb_print
        '
        Me.pb_print.Caption = "Ispis"
        Me.pb_print.Command = DevExpress.XtraPrinting.PrintingSystemCommand.Print
        Me.pb_print.Id = 0
        Me.pb_print.Name = "pb_print"
        '
        'pb_export_pdf
        '
        Me.pb_export_pdf.Caption = "PDF"
        Me.pb_export_pdf.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportPdf
        Me.pb_export_pdf.Id = 1
        Me.pb_export_pdf.Name = "pb_export_pdf"
        '
        'pb_export_xls
        '
        Me.pb_export_xls.Caption = "XLS"
        Me.pb_export_xls.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXls
        Me.pb_export_xls.Id = 2
        Me.pb_export_xls.Name = "pb_export_xls"
        '
        'pb_export_xlsx
        '
        Me.pb_export_xlsx.Caption = "XLSX"
        Me.pb_export_xlsx.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ExportXlsx
        Me.pb_export_xlsx.Id = 3
        Me.pb_export_xlsx.Name = "pb_export_xlsx"
        '
        'pb_zoom_in
        '
        Me.pb_zoom_in.Caption = "Povećaj"
        Me.pb_zoom_in.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomIn
        Me.pb_zoom_in.Id = 4
        Me.pb_zoom_in.Name = "pb_zoom_in"
        '
        'pb_zoom_out
        '
        Me.pb_zoom_out.Caption = "Smanji"
        Me.pb_zoom_out.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ZoomOut
        Me.pb_zoom_out.Id = 5
        Me.pb_zoom_out.Name = "pb_zoom_out"
        '
        'pb_close
        '
        Me.pb_close.Caption = "Zatvori"
        Me.pb_close.Command = DevExpress.XtraPrinting.PrintingSystemCommand.ClosePreview
        Me.pb_close.Id = 6
        Me.pb_close.Name = "pb_close"
        '
        'PControl
        '
        Me.PControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PControl.IsMetric = True
        Me.PControl.Location = New System.Drawing.Point(0, 0)
        Me.PControl.Name = "PControl"
        Me.PControl.Size = New System.Drawing.Size(900, 600)
        Me.PControl.TabIndex = 0
        '
        'frmReportPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 640)
        Me.Controls.Add(Me.PControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "frmReportPreview"
        Me.Text = "Izvještaj"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PrintBarManager1 As DevExpress.XtraPrinting.Preview.PrintBarManager
    Friend WithEvents PreviewBar1 As DevExpress.XtraPrinting.Preview.PreviewBar
    Friend WithEvents pb_print As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_export_pdf As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_export_xls As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_export_xlsx As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_zoom_in As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_zoom_out As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents pb_close As DevExpress.XtraPrinting.Preview.PrintPreviewBarItem
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PControl As DevExpress.XtraPrinting.Control.PrintControl
End Class
