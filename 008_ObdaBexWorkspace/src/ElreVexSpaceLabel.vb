' Draws the label's text followed by a run of dots that fills the measured free width, and falls
' back to the base painting when filling is off or the text does not fit. The constructor forces
' vertical auto-size. A right-click with the copy flag set builds a new one-item menu each time
' and disposes it after it closes; its item copies Text to the clipboard.
Imports System.Drawing.Drawing2D
Imports System.Windows.Forms
''' <summary>
''' While FillEmptySpace is True, this label pads its text with dots. A right-click offers Copy when
''' ElreVexCopyMenuVisible is set.
''' </summary>
Public Class ElreVexSpaceLabel
    Inherits DevExpress.XtraEditors.LabelControl

#Region " Funzioni "
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        If _FillEmptySpace = False Then
            MyBase.OnPaint(e)
            Return
        End If

        Dim g As Graphics = e.Graphics
        Dim rClip As Rectangle = ClientRectangle
        ' The space to fill is twice the label width. For example, a 100 px label gives 200, and 80
        ' px of text leaves 120.
        Dim iMaxWidth As Integer = rClip.Width * 2
        Dim iTextWidth As Integer = CInt(g.MeasureString(Text, Font, iMaxWidth).Width)
        Dim iDiff As Integer = iMaxWidth - iTextWidth

        ' Text wider than twice the label leaves nothing to pad, so the base painting is used.
        If iDiff < 0 Then
            MyBase.OnPaint(e)
            Return
        End If

        Dim b As SolidBrush = New SolidBrush(ForeColor)
        Dim iPointWidth As Integer = CInt(g.MeasureString(".", Font, iMaxWidth).Width)
        ' The free width is divided by one dot's width and rounded down: 120 px free with a 6 px
        ' dot gives 20.
        Dim iNumPoint As Integer = CInt(Math.Floor(iDiff / iPointWidth))

        If iNumPoint < 0 Then
            b.Dispose()
            MyBase.OnPaint(e)
            Return
        End If

        ' Each pair of spaces becomes " .", so n spaces yield n \ 2 dots: 20 gives ten " ." pairs,
        ' and an odd count leaves a trailing space.
        g.DrawString(Text & Space(iNumPoint).Replace("  ", " ."), Font, b, 0, 0)
        b.Dispose()

    End Sub
#End Region

#Region " Proprietà "
    Dim _FillEmptySpace As Boolean = True
    Public Property FillEmptySpace As Boolean
        Get
            Return _FillEmptySpace
        End Get
        Set(ByVal value As Boolean)
            _FillEmptySpace = value
            ' Repaints so the control switches between padded and plain drawing at once.
            Invalidate()
        End Set
    End Property

    Private _ElreVexCopyMenuVisible As Boolean = False
    <System.ComponentModel.DefaultValue(False)>
    Public Property ElreVexCopyMenuVisible As Boolean
        Get
            Return _ElreVexCopyMenuVisible
        End Get
        Set(value As Boolean)
            _ElreVexCopyMenuVisible = value
        End Set
    End Property
#End Region

#Region " Costruttore "
    Public Sub New()
        MyBase.New()

        ' Vertical auto-size lets only the height follow the text, so the width that the dot count
        ' depends on is not changed by auto-sizing.
        If AutoSizeMode <> DevExpress.XtraEditors.LabelAutoSizeMode.Vertical Then
            AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        End If

    End Sub
#End Region

#Region " Eventi "
    Private Sub ElreVexSpaceLabel_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        If ElreVexCopyMenuVisible = True AndAlso e.Button = Windows.Forms.MouseButtons.Right Then
            Dim oMenu As ContextMenuStrip = New ContextMenuStrip
            Dim oItem As ToolStripButton = New ToolStripButton
            oItem.Text = "Copy"

            AddHandler oItem.MouseDown, AddressOf ItemMouseDown
            oMenu.Items.Add(oItem)
            ' BeginInvoke delays Dispose until the Closed handler has returned.
            AddHandler oMenu.Closed, Sub() BeginInvoke(New MethodInvoker(AddressOf oMenu.Dispose))

            oMenu.Show(Me, e.Location)
        End If
    End Sub

    Private Sub ItemMouseDown(sender As Object, e As EventArgs)
        ' Clipboard.SetText throws on a null or empty string, so nothing is copied then.
        If Not String.IsNullOrEmpty(Text) Then
            Clipboard.SetText(Text)
        End If
    End Sub
#End Region

End Class
