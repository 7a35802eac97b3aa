' Loads localized strings from an XML resource embedded in the assembly into a shared DataTable,
' then looks them up by numeric id and culture code through a chain of fallbacks that ends in
' English. LoadLanguageStringTable has to run before Translate, because Translate returns an empty
' string while the table is Nothing. TranslateWithFormat builds on Translate, and ShowMessage
' shows text in a modal frmMessage. CurrentCultureCode is the default culture for every lookup
' that passes no code.
Imports System.Xml
Imports System.IO
Imports DevExpress.XtraEditors

Module Functions

    Friend AppName As String = "License manager"
    Public CurrentCultureCode As String = "hr-HR"

    ''' <summary>
    ''' Holds one row per non-empty child element: id comes from the parent's id attribute, cp from
    ''' the child element's name and text from its content.
    ''' </summary>
    Friend LanguageStringTable As DataTable
    Friend Sub LoadLanguageStringTable()
        'Sve stringove KNOW-HOW ucitaj u posebni data table
        Dim XmlStrings As New XmlDocument
        Dim StringFileResource As String = System.Reflection.Assembly.GetExecutingAssembly.GetName().Name & ".Strings.xml"

        Using XmlStream As Stream = System.Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream(StringFileResource)
            XmlStrings.Load(XmlStream)
        End Using

        ' Each call builds a new table that replaces the old one, so reloading does not duplicate
        ' rows.
        LanguageStringTable = New DataTable
        Dim drLanguage As DataRow = Nothing
        Dim StringID As Integer = 0
        With LanguageStringTable.Columns
            .Add("id", GetType(Integer))
            .Add("cp")
            .Add("text")
        End With

        For Each XmlStringNode As XmlNode In XmlStrings.SelectNodes("strings/s")
            If XmlStringNode.Attributes("id").InnerText = "" Then Continue For
            ' A non-numeric id makes CInt throw, which ends the load.
            StringID = CInt(Trim(XmlStringNode.Attributes("id").InnerText))

            'Prolazi kroz childove i vraca djecu koja imaju poznate nazive.
            For Each child As XmlNode In XmlStringNode.ChildNodes
                ' Empty translations get no row, so lookups fall through to the next fallback.
                If child.InnerText = "" Then Continue For
                drLanguage = LanguageStringTable.NewRow
                drLanguage("id") = StringID
                drLanguage("cp") = child.Name
                drLanguage("text") = child.InnerText
                LanguageStringTable.Rows.Add(drLanguage)
            Next
        Next
    End Sub

    Friend Function Translate(ByVal StringID As Integer, Optional CP As String = "") As String
        If LanguageStringTable Is Nothing Then Return String.Empty

        If CP = "" Then CP = CurrentCultureCode
        Dim drs() As DataRow
        ' Every code is reduced to one of two values. For example, "sl-SI" starts with SL and
        ' becomes "hr-HR", while "de-DE" or an empty code becomes "en-EN".
        Select Case UCase(Mid(CP, 1, 2))
            Case "HR", "SR", "SL"
                CP = "hr-HR"
            Case Else
                CP = "en-EN"
        End Select

        drs = LanguageStringTable.Select("id=" & StringID.ToString & " AND cp='" & CP & "'")
        If Not drs Is Nothing AndAlso drs.Length > 0 Then
            Return CStr(drs(0)("text"))
        Else
            ' Here cpPre is "hr" or "en". Example: id 8 is stored only as "en-US". The lookups for
            ' "en-EN" and "en" find nothing, and then the Like loop matches "en-US".
            Dim cpPre As String = CP.Split("-"c)(0)
            drs = LanguageStringTable.Select("id=" & StringID.ToString & " AND cp='" & cpPre & "'")
            If Not drs Is Nothing AndAlso drs.Length > 0 Then
                Return CStr(drs(0)("text"))
            Else
                'Dodatno prolazi kroz sve ID-ove s cp=vrijednost '*'
                drs = LanguageStringTable.Select("id=" & StringID.ToString)
                ' If several codes match the prefix, the first row in table order wins.
                For Each dr As DataRow In drs
                    If dr("cp") Like cpPre & "*" Then
                        Return CStr(dr("text"))
                    End If
                Next

                'default uzmi engleski
                drs = LanguageStringTable.Select("id=" & StringID.ToString & " AND cp='en'")
                If Not drs Is Nothing AndAlso drs.Length > 0 Then
                    Return CStr(drs(0)("text"))
                Else
                    Return String.Empty
                End If
            End If
        End If
    End Function

    Friend Function TranslateWithFormat(ByVal StringID As Integer, ByVal CP As String, ByVal ParamArray FormatString() As String) As String
        ' Placeholders {0}, {1} in the translated text are filled from FormatString in order.
        Return String.Format(Functions.Translate(StringID, CP), FormatString)
    End Function

    Friend Function ShowMessage(ByVal MessageText As String, Optional ByVal Title As String = "") As DialogResult
        Using fMsg As New frmMessage

            Dim txtTitle As String = Trim(Title)
            ' A blank or whitespace-only title is replaced by AppName.
            If txtTitle = "" Then txtTitle = AppName
            fMsg.Title = txtTitle
            fMsg.MessageText = MessageText

            Return fMsg.ShowDialog()
        End Using
    End Function

End Module
