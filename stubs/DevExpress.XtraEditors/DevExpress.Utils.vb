' Small stand-in for the DevExpress.Utils namespace, written from the callers in this repository.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace DevExpress.Utils
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum
    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum
    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum
    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum
    Public Enum HKeyPrefix
        [Default] = 0
        None = 1
        Show = 2
        Hide = 3
    End Enum
    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum
    Public Enum ToolTipIconType
        None = 0
        Application = 1
        Asterisk = 2
        [Error] = 3
        Exclamation = 4
        Hand = 5
        Information = 6
        Question = 7
        Warning = 8
        WindLogo = 9
    End Enum
    Public Enum ToolTipAnchor
        [Default] = 0
        Cursor = 1
        [Object] = 2
    End Enum
    Public Enum ToolTipLocation
        [Default] = 0
        BottomLeft = 1
        BottomCenter = 2
        BottomRight = 3
        TopLeft = 4
        TopCenter = 5
        TopRight = 6
        LeftTop = 7
        LeftCenter = 8
        LeftBottom = 9
        RightTop = 10
        RightCenter = 11
        RightBottom = 12
    End Enum
    Public Enum ToolTipType
        [Default] = 0
        Standard = 1
        SuperTip = 2
    End Enum
    Public Enum OptionsLayoutBase
        FullLayout = 0
    End Enum

    Public Class TextOptions
        Public Property HAlignment As HorzAlignment
        Public Property VAlignment As VertAlignment
        Public Property WordWrap As WordWrap
        Public Property Trimming As Trimming
        Public Property HotkeyPrefix As HKeyPrefix
        Public Sub Assign(ByVal source As TextOptions)
            HAlignment = source.HAlignment : VAlignment = source.VAlignment : WordWrap = source.WordWrap : Trimming = source.Trimming : HotkeyPrefix = source.HotkeyPrefix
        End Sub
        Public Function GetContentAlignment() As ContentAlignment
            Dim v As Integer = If(VAlignment = VertAlignment.Top, 0, If(VAlignment = VertAlignment.Bottom, 2, 1))
            Dim h As Integer = If(HAlignment = HorzAlignment.Center, 1, If(HAlignment = HorzAlignment.Far, 2, 0))
            Return CType(1 << (v * 4 + h), ContentAlignment)
        End Function
        Public Function GetHorizontalAlignment() As HorizontalAlignment
            Return If(HAlignment = HorzAlignment.Center, HorizontalAlignment.Center, If(HAlignment = HorzAlignment.Far, HorizontalAlignment.Right, HorizontalAlignment.Left))
        End Function
    End Class

    Public Class AppearanceOptions
        Public Property UseFont As Boolean
        Public Property UseBackColor As Boolean
        Public Property UseForeColor As Boolean
        Public Property UseBorderColor As Boolean
        Public Property UseTextOptions As Boolean
        Public Property UseImage As Boolean
        Public Property HighPriority As Boolean
    End Class

    Public Class AppearanceObject
        Implements ICloneable
        Private _font As Font, _back As Color, _fore As Color
        Public Event Changed As EventHandler
        Public Property Font As Font
            Get
                Return If(_font, Control.DefaultFont)
            End Get
            Set(value As Font)
                _font = value : Options.UseFont = value IsNot Nothing : OnChanged()
            End Set
        End Property
        Public Property BackColor As Color
            Get
                Return _back
            End Get
            Set(value As Color)
                _back = value : Options.UseBackColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property ForeColor As Color
            Get
                Return _fore
            End Get
            Set(value As Color)
                _fore = value : Options.UseForeColor = Not value.IsEmpty : OnChanged()
            End Set
        End Property
        Public Property BackColor2 As Color
        Public Property BorderColor As Color
        Public Property GradientMode As LinearGradientMode
        Public Property Image As Image
        Public Property FontStyleDelta As FontStyle
        Public Property FontSizeDelta As Integer
        Public ReadOnly Property TextOptions As New TextOptions
        Public ReadOnly Property Options As New AppearanceOptions
        Public Property Name As String
        Protected Overridable Sub OnChanged()
            RaiseEvent Changed(Me, EventArgs.Empty)
        End Sub
        Public Sub Assign(ByVal source As AppearanceObject)
            If source Is Nothing Then Return
            ' FontStyleDelta, FontSizeDelta and the UseImage and HighPriority flags are not
            ' copied, unlike the DevExpress Assign, which copies all of the appearance's options.
            _font = source._font : _back = source._back : _fore = source._fore : BackColor2 = source.BackColor2 : BorderColor = source.BorderColor
            GradientMode = source.GradientMode : Image = source.Image : TextOptions.Assign(source.TextOptions)
            Options.UseFont = source.Options.UseFont : Options.UseBackColor = source.Options.UseBackColor : Options.UseForeColor = source.Options.UseForeColor
            Options.UseTextOptions = source.Options.UseTextOptions : Options.UseBorderColor = source.Options.UseBorderColor : OnChanged()
        End Sub
        Public Sub Reset()
            Assign(New AppearanceObject)
        End Sub
        Public Function Clone() As Object Implements ICloneable.Clone
            Dim a As New AppearanceObject : a.Assign(Me) : Return a
        End Function
        Public Function GetFont() As Font
            Return Font
        End Function
        Public Function GetBackColor() As Color
            Return BackColor
        End Function
        Public Function GetForeColor() As Color
            Return ForeColor
        End Function
        ''' <summary>
        ''' BackColor2 and GradientMode are never used, so the background is always a flat fill,
        ''' whereas DevExpress paints a gradient when BackColor2 is set.
        ''' </summary>
        Public Sub DrawBackground(ByVal cache As Drawing.GraphicsCache, ByVal bounds As Rectangle)
            If Not BackColor.IsEmpty Then cache.FillRectangle(BackColor, bounds)
        End Sub
        Public Sub DrawString(ByVal cache As Drawing.GraphicsCache, ByVal text As String, ByVal bounds As Rectangle)
            cache.DrawString(text, Font, If(ForeColor.IsEmpty, SystemColors.ControlText, ForeColor), bounds, TextOptions)
        End Sub
        ''' Applies the stored colours and font to a Windows Forms control.
        Friend Sub ApplyTo(ByVal c As Control)
            If c Is Nothing Then Return
            If Options.UseFont AndAlso _font IsNot Nothing Then c.Font = _font
            If Options.UseBackColor AndAlso Not _back.IsEmpty Then
                Try
                    c.BackColor = _back
                Catch ex As ArgumentException
                    c.BackColor = If(c.Parent IsNot Nothing AndAlso c.Parent.BackColor.A = 255, c.Parent.BackColor, SystemColors.Control)
                End Try
            End If
            If Options.UseForeColor AndAlso Not _fore.IsEmpty Then c.ForeColor = _fore
        End Sub
    End Class

    Public Class AppearanceObjectEx
        Inherits AppearanceObject
    End Class

    Public Class SerializableAppearanceObject
        Inherits AppearanceObject
    End Class

    Public Class AppearanceDefault
        Inherits AppearanceObject
    End Class

    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider
        Public Function GetDisplayText(ByVal value As Object) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            If FormatType <> FormatType.None AndAlso Not String.IsNullOrEmpty(FormatString) AndAlso TypeOf value Is IFormattable Then
                Dim f As String = FormatString
                If f.Contains("{") Then Return String.Format(Format, f, value)
                ' A format the value's type does not take (an integer "d0" on a Decimal) shows the plain value.
                Try : Return DirectCast(value, IFormattable).ToString(f, Format) : Catch ex As FormatException : End Try
            End If
            Return Convert.ToString(value)
        End Function
        Public Sub Assign(ByVal source As FormatInfo)
            FormatType = source.FormatType : FormatString = source.FormatString : Format = source.Format
        End Sub
    End Class

    Public Class KeyShortcut
        Public Sub New()
        End Sub
        Public Sub New(ByVal key As Keys)
            Me.Key = key
        End Sub
        Public ReadOnly Property Key As Keys
        Public Shared ReadOnly Property Empty As New KeyShortcut(Keys.None)
        Public ReadOnly Property IsExist As Boolean
            Get
                Return Key <> Keys.None
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return If(Key = Keys.None, "", New KeysConverter().ConvertToString(Key))
        End Function
    End Class

    <Serializable>
    Public Class ImageCollectionStreamer
        Implements Runtime.Serialization.ISerializable
        Public ReadOnly Property Images As New List(Of Image)
        Public Sub New()
        End Sub
        ''' A stream from a .resx keeps how many images the collection held (Count); each comes back as a blank placeholder.
        Protected Sub New(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext)
            For Each entry As Runtime.Serialization.SerializationEntry In info
                If entry.Name = "Count" Then For i As Integer = 1 To CInt(entry.Value) : Images.Add(New Bitmap(16, 16)) : Next
            Next
        End Sub
        ''' <summary>
        ''' Only the count is written, not the pictures, so a round trip through serialization keeps
        ''' no image data, whereas the DevExpress streamer stores the images themselves.
        ''' </summary>
        Public Sub GetObjectData(ByVal info As Runtime.Serialization.SerializationInfo, ByVal context As Runtime.Serialization.StreamingContext) Implements Runtime.Serialization.ISerializable.GetObjectData
            info.AddValue("Count", Images.Count)
        End Sub
    End Class

    Public Class ImageCollection
        Inherits Component
        Implements ISupportInitialize
        Private ReadOnly _list As New ImageList With {.ColorDepth = ColorDepth.Depth32Bit}
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property Images As ImageList.ImageCollection
            Get
                Return _list.Images
            End Get
        End Property
        Public Property ImageSize As Size
            Get
                Return _list.ImageSize
            End Get
            Set(value As Size)
                _list.ImageSize = value
            End Set
        End Property
        Public Property TransparentColor As Color
            Get
                Return _list.TransparentColor
            End Get
            Set(value As Color)
                _list.TransparentColor = value
            End Set
        End Property
        Public Property ImageStream As ImageCollectionStreamer
            Get
                Dim s As New ImageCollectionStreamer : For Each i As Image In _list.Images : s.Images.Add(i) : Next : Return s
            End Get
            Set(value As ImageCollectionStreamer)
                If value IsNot Nothing Then For Each i As Image In value.Images : _list.Images.Add(i) : Next
            End Set
        End Property
        Public ReadOnly Property ImageList As ImageList
            Get
                Return _list
            End Get
        End Property
        Public Sub AddImage(ByVal image As Image)
            _list.Images.Add(image)
        End Sub
        Public Sub AddImage(ByVal image As Image, ByVal name As String)
            _list.Images.Add(name, image)
        End Sub
        ''' Puts a named image at a place of the list (resource type is where the designer found it).
        Public Sub InsertImage(ByVal image As Image, ByVal name As String, ByVal resourceType As Type, ByVal index As Integer)
            Dim all = _list.Images.Cast(Of Image)().ToList()
            Dim keys = _list.Images.Keys.Cast(Of String)().ToList()
            index = Math.Max(0, Math.Min(index, all.Count))
            all.Insert(index, image) : keys.Insert(index, name)
            _list.Images.Clear()
            For i As Integer = 0 To all.Count - 1 : _list.Images.Add(If(keys(i), ""), all(i)) : Next
        End Sub
        Public Shared Function ImageFromFile(ByVal fileName As String) As Image
            Using s As New IO.FileStream(fileName, IO.FileMode.Open, IO.FileAccess.Read)
                Return New Bitmap(Image.FromStream(s))
            End Using
        End Function
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class ToolTipItemBase
        Public Property Text As String
        Public Property Image As Image
        Public Property Appearance As New AppearanceObject
        Public Property AllowHtmlText As DefaultBoolean
        Public Property LeftIndent As Integer
    End Class
    Public Class ToolTipItem
        Inherits ToolTipItemBase
        Public Property Icon As Icon
    End Class
    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class
    Public Class ToolTipSeparatorItem
        Inherits ToolTipItemBase
    End Class
    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of ToolTipItemBase)
        Public Overloads Function Add(ByVal text As String) As ToolTipItem
            Dim i As New ToolTipItem With {.Text = text} : Add(i) : Return i
        End Function
        Public Function AddSeparator() As ToolTipSeparatorItem
            Dim i As New ToolTipSeparatorItem : Add(i) : Return i
        End Function
    End Class

    Public Class SuperToolTip
        Public ReadOnly Property Items As New ToolTipItemCollection
        Public Property AllowHtmlText As DefaultBoolean
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer
        Public ReadOnly Property IsEmpty As Boolean
            Get
                Return Items.Count = 0
            End Get
        End Property
        Public Overrides Function ToString() As String
            Return String.Join(vbCrLf, Items.Where(Function(i) Not String.IsNullOrEmpty(i.Text)).Select(Function(i) i.Text))
        End Function
        ''' <summary>
        ''' Only the title and contents texts become items, and the footer and images are dropped,
        ''' whereas the DevExpress Setup also adds the footer.
        ''' </summary>
        Public Sub Setup(ByVal args As SuperToolTipSetupArgs)
            Items.Clear()
            If Not String.IsNullOrEmpty(args.Title.Text) Then Items.Add(New ToolTipTitleItem With {.Text = args.Title.Text})
            If Not String.IsNullOrEmpty(args.Contents.Text) Then Items.Add(New ToolTipItem With {.Text = args.Contents.Text})
        End Sub
    End Class
    Public Class SuperToolTipSetupArgs
        Public ReadOnly Property Title As New ToolTipItem
        Public ReadOnly Property Contents As New ToolTipItem
        Public ReadOnly Property Footer As New ToolTipItem
    End Class

    Public Class ToolTipControllerShowEventArgs
        Inherits EventArgs
        Public Property ToolTip As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property ToolTipType As ToolTipType
        Public Property IconType As ToolTipIconType
        Public Property ShowBeak As Boolean
        Public Property ToolTipLocation As ToolTipLocation
        Public Property SelectedControl As Control
        Public Property SelectedObject As Object
        Public Property AutoHide As Boolean = True
    End Class
    Public Class ToolTipControlInfo
        Public Sub New()
        End Sub
        Public Sub New(ByVal [object] As Object, ByVal text As String)
            Me.Object = [object] : Me.Text = text
        End Sub
        Public Sub New(ByVal [object] As Object, ByVal text As String, ByVal title As String)
            Me.New([object], text) : Me.Title = title
        End Sub
        Public Property [Object] As Object
        Public Property Text As String
        Public Property Title As String
        Public Property SuperTip As SuperToolTip
        Public Property IconType As ToolTipIconType
        Public Property ToolTipType As ToolTipType
        Public Property ToolTipPosition As Point
        Public Property ToolTipLocation As ToolTipLocation
    End Class
    Public Class ToolTipControllerGetActiveObjectInfoEventArgs
        Inherits EventArgs
        Public Sub New(ByVal control As Control, ByVal point As Point)
            SelectedControl = control : ControlMousePosition = point
        End Sub
        Public ReadOnly Property SelectedControl As Control
        Public ReadOnly Property ControlMousePosition As Point
        Public Property Info As ToolTipControlInfo
    End Class
    Public Delegate Sub ToolTipControllerGetActiveObjectInfoEventHandler(ByVal sender As Object, ByVal e As ToolTipControllerGetActiveObjectInfoEventArgs)

    ''' Hands its tips to a Windows Forms ToolTip.
    Public Class ToolTipController
        Inherits Component
        Private ReadOnly _tip As New ToolTip
        Private ReadOnly _titles As New Dictionary(Of Control, String)
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub
        Public Shared ReadOnly Property DefaultController As New ToolTipController
        Public Property Appearance As New AppearanceObject
        Public Property AppearanceTitle As New AppearanceObject
        ''' <summary>
        ''' Rounded, ShowBeak, ToolTipType, ToolTipLocation, IconType, ImageList and AllowHtmlText
        ''' are only stored and change nothing about how tips look here, whereas DevExpress draws
        ''' its tips by them.
        ''' </summary>
        Public Property Rounded As Boolean
        Public Property ShowBeak As Boolean
        Public Property ToolTipType As ToolTipType
        Public Property ToolTipLocation As ToolTipLocation
        Public Property IconType As ToolTipIconType
        Public Property ImageList As Object
        Public Property AllowHtmlText As Boolean
        Public Property Active As Boolean
            Get
                Return _tip.Active
            End Get
            Set(value As Boolean)
                _tip.Active = value
            End Set
        End Property
        Public Property AutoPopDelay As Integer
            Get
                Return _tip.AutoPopDelay
            End Get
            Set(value As Integer)
                _tip.AutoPopDelay = value
            End Set
        End Property
        Public Property InitialDelay As Integer
            Get
                Return _tip.InitialDelay
            End Get
            Set(value As Integer)
                _tip.InitialDelay = value
            End Set
        End Property
        Public Property ReshowDelay As Integer
            Get
                Return _tip.ReshowDelay
            End Get
            Set(value As Integer)
                _tip.ReshowDelay = value
            End Set
        End Property
        ''' <summary>
        ''' Neither event is ever raised here, so handlers of GetActiveObjectInfo and BeforeShow
        ''' never run, whereas DevExpress raises them as the pointer moves over controls and before
        ''' each tip shows.
        ''' </summary>
        Public Event GetActiveObjectInfo As ToolTipControllerGetActiveObjectInfoEventHandler
        Public Event BeforeShow As EventHandler(Of ToolTipControllerShowEventArgs)
        Public Sub SetToolTip(ByVal control As Control, ByVal text As String)
            _tip.SetToolTip(control, text)
        End Sub
        Public Function GetToolTip(ByVal control As Control) As String
            Return _tip.GetToolTip(control)
        End Function
        ''' <summary>
        ''' Titles are only stored: the Windows Forms tip set for the control never shows them,
        ''' whereas DevExpress shows the title above the control's tip text.
        ''' </summary>
        Public Sub SetTitle(ByVal control As Control, ByVal title As String)
            _titles(control) = title
        End Sub
        Public Function GetTitle(ByVal control As Control) As String
            Return If(_titles.ContainsKey(control), _titles(control), Nothing)
        End Function
        Public Sub SetSuperTip(ByVal control As Control, ByVal tip As SuperToolTip)
            ' The super tip is flattened to its item texts joined by line breaks and shown as a
            ' plain tip, whereas DevExpress draws each item with its own formatting and images.
            _tip.SetToolTip(control, If(tip Is Nothing, Nothing, tip.ToString()))
        End Sub
        ''' <summary>
        ''' The arguments are ignored here, whereas the DevExpress controller keeps the icon type
        ''' for that control's tip.
        ''' </summary>
        Public Sub SetToolTipIconType(ByVal control As Control, ByVal type As ToolTipIconType)
        End Sub
        ''' <summary>
        ''' The arguments are ignored here, whereas the DevExpress controller keeps the HTML setting
        ''' for that control's tip.
        ''' </summary>
        Public Sub SetAllowHtmlText(ByVal control As Control, ByVal value As DefaultBoolean)
        End Sub
        Public Sub ShowHint(ByVal info As ToolTipControlInfo)
            ShowHint(If(info.SuperTip IsNot Nothing, info.SuperTip.ToString(), info.Text), Control.MousePosition)
        End Sub
        Public Sub ShowHint(ByVal text As String)
            ShowHint(text, Control.MousePosition)
        End Sub
        Public Sub ShowHint(ByVal text As String, ByVal title As String)
            ' The title is joined above the text with a line break inside one plain tip, whereas
            ' DevExpress draws the title as its own part of the tip.
            ShowHint(If(String.IsNullOrEmpty(title), text, title & vbCrLf & text), Control.MousePosition)
        End Sub
        ''' <summary>
        ''' The tip is placed on the active form, 12 by 16 pixels past the point, and nothing shows
        ''' when no form is active, whereas DevExpress shows the hint at the screen point whether or
        ''' not a form is active.
        ''' </summary>
        Public Sub ShowHint(ByVal text As String, ByVal screenPoint As Point)
            Dim f As Form = Form.ActiveForm
            If f Is Nothing OrElse String.IsNullOrEmpty(text) Then Return
            _tip.Show(text, f, f.PointToClient(screenPoint + New Size(12, 16)), If(AutoPopDelay > 0, AutoPopDelay, 5000))
        End Sub
        ''' <summary>
        ''' The location argument is ignored and the tip always opens below the control's left edge,
        ''' whereas DevExpress places the hint by the location it is given.
        ''' </summary>
        Public Sub ShowHint(ByVal text As String, ByVal title As String, ByVal control As Control, ByVal location As ToolTipLocation)
            If control Is Nothing OrElse String.IsNullOrEmpty(text) Then Return
            _tip.Show(If(String.IsNullOrEmpty(title), text, title & vbCrLf & text), control, New Point(0, control.Height), If(AutoPopDelay > 0, AutoPopDelay, 5000))
        End Sub
        Public Sub HideHint()
            Dim f As Form = Form.ActiveForm
            If f IsNot Nothing Then _tip.Hide(f)
        End Sub
        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
    ''' Mouse arguments with a Handled flag a handler sets.
    Public Class DXMouseEventArgs
        Inherits MouseEventArgs
        Public Sub New(ByVal e As MouseEventArgs)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
        End Sub
        Public Property Handled As Boolean
        Public Shared Function GetMouseArgs(ByVal e As MouseEventArgs) As DXMouseEventArgs
            Return If(TryCast(e, DXMouseEventArgs), New DXMouseEventArgs(e))
        End Function
    End Class
End Namespace

