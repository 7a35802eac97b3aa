' Small stand-in for the DevExpress.LookAndFeel namespace, written from the callers in this repository.
' Skins and paint styles are stored and change nothing.
Namespace DevExpress.LookAndFeel
    Public Enum LookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum
    Public Class UserLookAndFeel
        Public Sub New()
        End Sub
        Public Sub New(ByVal owner As Object)
            Me.Owner = owner
        End Sub
        Public Shared ReadOnly Property [Default] As New UserLookAndFeel
        Public ReadOnly Property Owner As Object
        Public Property SkinName As String = "DevExpress Style"
        Public Property Style As LookAndFeelStyle = LookAndFeelStyle.Skin
        Public Property UseDefaultLookAndFeel As Boolean = True
        Public Property UseWindowsXPTheme As Boolean
        Public Property SkinMaskColor As Color
        Public Property SkinMaskColor2 As Color
        Public ReadOnly Property ActiveSkinName As String
            Get
                Return If(UseDefaultLookAndFeel AndAlso Me IsNot [Default], [Default].SkinName, SkinName)
            End Get
        End Property
        Public ReadOnly Property ActiveStyle As ActiveLookAndFeelStyle
            Get
                Return CType(If(UseDefaultLookAndFeel AndAlso Me IsNot [Default], [Default].Style, Style), ActiveLookAndFeelStyle)
            End Get
        End Property
        ''' <summary>
        ''' Only SetSkinStyle and SetStyle raise this here; setting the properties directly,
        ''' SetDefaultStyle and Assign raise nothing, and changes to Default are not passed on to
        ''' instances that use it, whereas DevExpress raises StyleChanged on each of these.
        ''' </summary>
        Public Event StyleChanged As EventHandler
        Public Sub SetSkinStyle(ByVal skinName As String)
            Me.SkinName = skinName : Style = LookAndFeelStyle.Skin : UseDefaultLookAndFeel = False : RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub SetStyle(ByVal style As LookAndFeelStyle, ByVal useWindowsXPTheme As Boolean, ByVal useDefaultLookAndFeel As Boolean)
            Me.Style = style : Me.UseWindowsXPTheme = useWindowsXPTheme : Me.UseDefaultLookAndFeel = useDefaultLookAndFeel : RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
        Public Sub SetFlatStyle()
            SetStyle(LookAndFeelStyle.Flat, False, False)
        End Sub
        Public Sub SetDefaultStyle()
            UseDefaultLookAndFeel = True
        End Sub
        Public Sub Assign(ByVal source As UserLookAndFeel)
            SkinName = source.SkinName : Style = source.Style : UseDefaultLookAndFeel = source.UseDefaultLookAndFeel : UseWindowsXPTheme = source.UseWindowsXPTheme
        End Sub
        Public Function GetMaskColor() As Color
            Return SkinMaskColor
        End Function
    End Class
    Public Enum ActiveLookAndFeelStyle
        Flat = 0
        UltraFlat = 1
        Style3D = 2
        Office2003 = 3
        Skin = 4
    End Enum
    ''' The application-wide look and feel component of a form.
    Public Class DefaultLookAndFeel
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(ByVal container As System.ComponentModel.IContainer)
            container.Add(Me)
        End Sub
        Public ReadOnly Property LookAndFeel As UserLookAndFeel
            Get
                Return UserLookAndFeel.Default
            End Get
        End Property
    End Class
End Namespace
