' Small stand-in for the DevExpress.XtraRichEdit namespace, written from the callers in this repository.
' RichEditControl hands its work to a RichTextBox: Text and RtfText are the box's, HtmlText and the Document
' (ranges, images, tables) go through the document of DevExpress.XtraRichEdit.API.Native. Views, rulers,
' capabilities and export options are stored; only the view's back colour, read-only and vertical auto-size act.
Imports DevExpress.Utils.Menu

Namespace DevExpress.XtraRichEdit
    Public Enum RichEditViewType : Simple : Draft : PrintLayout : End Enum
    Public Enum AutoSizeMode : None : Horizontal : Vertical : Both : End Enum
    Public Enum RichEditRulerVisibility : Auto : Visible : Hidden : End Enum
    Public Enum RichEditScrollbarVisibility : Auto : Visible : Hidden : End Enum
    Public Enum DocumentCapability : [Default] : Disabled : Enabled : Hidden : End Enum
    Public Enum DocumentFormat : Undefined : PlainText : Rtf : Html : OpenXml : Mht : End Enum

    Public Class RichEditControl : Inherits System.Windows.Forms.Control
        Friend ReadOnly Box As New RichTextBox With {.Dock = DockStyle.Fill, .BorderStyle = System.Windows.Forms.BorderStyle.None}
        Private _viewType As RichEditViewType = RichEditViewType.PrintLayout, _autoSize As AutoSizeMode
        Public ReadOnly Property Document As API.Native.Document
        Public ReadOnly Property Options As New RichEditControlOptions
        Public ReadOnly Property Views As RichEditViews
        Public Property EnableToolTips As Boolean
        Public Property MenuManager As IDXMenuManager
        Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
        Public Property Unit As DevExpress.Office.DocumentUnit
        Public Sub New()
            Document = New API.Native.Document(Me) : Views = New RichEditViews(Me)
            Controls.Add(Box)
            AddHandler Box.TextChanged, Sub() OnTextChanged(EventArgs.Empty)
            ' Only vertical growth is done here: in Both mode the height follows the content but
            ' the width stays as it is, and Horizontal changes nothing, whereas DevExpress also
            ' fits the width in those two modes.
            AddHandler Box.ContentsResized, Sub(s, e) If _autoSize = AutoSizeMode.Vertical OrElse _autoSize = AutoSizeMode.Both Then Height = e.NewRectangle.Height + 4
        End Sub
        Public Overrides Property Text As String
            Get
                Return Box.Text
            End Get
            Set(value As String)
                Document.Clear() : Box.Text = value
            End Set
        End Property
        Public Property RtfText As String
            Get
                Return Box.Rtf
            End Get
            Set(value As String)
                Document.Clear() : Box.Rtf = value
            End Set
        End Property
        Public Property HtmlText As String
            Get
                Return Document.GetHtmlText(Document.Range)
            End Get
            Set(value As String)
                Document.Clear() : Box.Clear() : Document.AppendHtmlText(value)
            End Set
        End Property
        Public Property [ReadOnly] As Boolean
            Get
                Return Box.ReadOnly
            End Get
            Set(value As Boolean)
                Box.ReadOnly = value
            End Set
        End Property
        Public Property ActiveViewType As RichEditViewType
            Get
                Return _viewType
            End Get
            Set(value As RichEditViewType)
                _viewType = value : ApplyView()
            End Set
        End Property
        Public Property AutoSizeMode As AutoSizeMode
            Get
                Return _autoSize
            End Get
            Set(value As AutoSizeMode)
                _autoSize = value
            End Set
        End Property
        ''' <summary>
        ''' A view switch only recolours the box in this stub; DevExpress also changes the layout,
        ''' for example into pages in print layout.
        ''' </summary>
        Friend Sub ApplyView()
            Box.BackColor = Views.Of(_viewType).BackColor
        End Sub
        Protected Overrides Sub OnGotFocus(e As EventArgs)
            MyBase.OnGotFocus(e) : Box.Focus()
        End Sub
    End Class

    Public Class RichEditView
        Private ReadOnly owner As RichEditControl
        Private _back As Color = SystemColors.Window
        Friend Sub New(owner As RichEditControl)
            Me.owner = owner
        End Sub
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : owner.ApplyView()
            End Set
        End Property
    End Class
    Public Class RichEditViews
        Public ReadOnly Property SimpleView As RichEditView
        Public ReadOnly Property DraftView As RichEditView
        Public ReadOnly Property PrintLayoutView As RichEditView
        Friend Sub New(owner As RichEditControl)
            SimpleView = New RichEditView(owner) : DraftView = New RichEditView(owner) : PrintLayoutView = New RichEditView(owner)
        End Sub
        Friend Function [Of](type As RichEditViewType) As RichEditView
            Return If(type = RichEditViewType.Simple, SimpleView, If(type = RichEditViewType.Draft, DraftView, PrintLayoutView))
        End Function
    End Class

    ''' <summary>
    ''' These options are only stored here, so rulers, scrollbars and document capabilities never
    ''' show or act; DevExpress applies them to the editor.
    ''' </summary>
    Public Class RichEditControlOptions
        Public ReadOnly Property DocumentCapabilities As New DocumentCapabilitiesOptions
        Public ReadOnly Property DocumentSaveOptions As New DocumentSaveOptions
        Public ReadOnly Property Export As New RichEditExportOptions
        Public ReadOnly Property Fields As New FieldOptions
        Public ReadOnly Property HorizontalRuler As New RulerOptions
        Public ReadOnly Property VerticalRuler As New RulerOptions
        Public ReadOnly Property HorizontalScrollbar As New ScrollbarOptions
        Public ReadOnly Property VerticalScrollbar As New ScrollbarOptions
    End Class
    Public Class DocumentCapabilitiesOptions
        Public Property Bookmarks As DocumentCapability
        Public Property HeadersFooters As DocumentCapability
        Public Property Sections As DocumentCapability
        Public Property Comments As DocumentCapability
    End Class
    Public Class DocumentSaveOptions
        Public Property DefaultFormat As DocumentFormat
    End Class
    Public Class RichEditExportOptions
        Public ReadOnly Property PlainText As New Export.PlainTextDocumentExporterOptions
    End Class
    Public Class FieldOptions
        Public Property UpdateFieldsInTextBoxes As Boolean = True
    End Class
    Public Class RulerOptions
        Public Property Visibility As RichEditRulerVisibility
    End Class
    Public Class ScrollbarOptions
        Public Property Visibility As RichEditScrollbarVisibility
    End Class
End Namespace
