' Provides a dialog for entering one date or date-time. Each property setter pushes its value
' straight onto a control (`DatumVrijeme`, `lblDescription` or the window title). A caller sets
' these, optionally calls `SetDate`, shows the form, and reads `EnteredDate` after the OK button
' has set `DialogResult`.
Imports ObdaBex.Functions
Imports ObdaBex.Functions.Functions

Public Class frmDateEnter

#Region " PROPERTYS "

    ''' <summary>
    ''' These defaults only reach the controls once the matching property setter is called.
    ''' </summary>
    Dim _DateTimeOption As DateTimeOptionType = DateTimeOptionType.OnlyDate
    Dim _Caption As String = ""
    Dim _Description As String = ""
    Dim _Format As String = "dd.MM.yyyy"

    Friend Property DateTimeOption() As DateTimeOptionType
        Get
            Return (_DateTimeOption)
        End Get
        Set(ByVal value As DateTimeOptionType)
            _DateTimeOption = value
            ' Passes the date editor and the chosen option to `SetDateEditRegex`, so the editor's
            ' input rules follow the option.
            SetDateEditRegex(DatumVrijeme, value)
        End Set
    End Property

    Friend Property Caption() As String
        Get
            Return (_Caption)
        End Get
        Set(ByVal value As String)
            ' An empty caption falls back to "Odredite datum...", so the title bar is never left
            ' blank through this property.
            If value = "" Then
                _Caption = "Odredite datum..."
            Else
                _Caption = value
            End If
            Me.Text = _Caption
        End Set
    End Property

    Friend Property Description() As String
        Get
            Return (_Description)
        End Get
        Set(ByVal value As String)
            _Description = value
            lblDescription.Text = value
        End Set
    End Property

    Friend ReadOnly Property EnteredDate() As Date
        Get
            Return (DatumVrijeme.DateTime)
        End Get
    End Property

    Friend Property Format() As String
        Get
            Return _Format
        End Get
        Set(ByVal value As String)
            _Format = value
            ' Changing the format changes the editor's edit mask, which governs how the date is
            ' typed and displayed.
            DatumVrijeme.Properties.EditMask = Format
        End Set
    End Property

#End Region

#Region " FUNCTIONs "

    Friend Sub SetDate(ByVal DateTime As Date)
        ' When `Is_Nothing` reports the date as nothing, the editor starts at the current date and
        ' time instead.
        If Is_Nothing(DateTime) Then
            DatumVrijeme.DateTime = Now
        Else
            DatumVrijeme.DateTime = DateTime
        End If

    End Sub

#End Region

    Private Sub pb_spremi_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pb_spremi.Click
        ' Setting `DialogResult` closes a form shown with `ShowDialog` and returns OK to the
        ' caller.
        Me.DialogResult = DialogResult.OK
    End Sub

   
End Class
