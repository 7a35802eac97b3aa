Imports System.Globalization
Imports System.IO
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Web

''' <summary>
''' One e-mail as the clients, Helpers and EMailCommunicator read and write it. A received mail
''' comes in as SourceCode (the message as the server sends it) and DecodeMail fills the fields
''' from it; a mail to send is written into SourceCode by EncodeMail. Address lists (To, Cc, Bcc)
''' are separated by ";".
''' </summary>
Public Class EMail

    Public Enum MailContentType
        UnknownOrDefault
        TextPlain
        TextHTML
        MultipartMixed
        MultipartAlternative
        MultipartRelated
        ''' <summary>The name Centry's mail module uses for an HTML body.</summary>
        html = TextHTML
    End Enum

    Friend m_SourceCode As String = ""
    Friend m_UniqueID As String

    Public Property From As String = ""
    Public Property [To] As String = ""
    Public Property Cc As String = ""
    Public Property Bcc As String = ""
    Public Property ReplyTo As String = ""
    Public Property InReplyTo As String = ""
    Public Property MessageID As String = ""
    Public Property Subject As String = ""
    Public Property [Date] As Date

    ''' <summary>
    ''' The text body; for a mail whose ContentType is TextHTML the HTML to send.
    ''' </summary>
    Public Property Body As String = ""
    Public Property BodyHTML As String = ""
    ''' <summary>
    ''' The body as the user wrote it, stored by Helpers in place of Body when set.
    ''' </summary>
    Public Property BodyOriginal As String = ""
    Public Property ContentType As MailContentType = MailContentType.UnknownOrDefault
    Public Property AltView As AlternateView
    Public Property Attachments As New List(Of MailAttachment)
    ''' <summary>
    ''' "IN" or "OUT" when the caller fixes it; empty lets Helpers tell it by UniqueID.
    ''' </summary>
    Public Property Direction As String

    ''' <summary>
    ''' The header lines, as SplitHeader reads them.
    ''' </summary>
    Public Property Header As String = ""

    Private m_CustomHeaders As New List(Of KeyValuePair(Of String, String))

    ''' <summary>
    ''' The server's name of a received mail (IMAP UID, POP3 UIDL); Nothing for a mail made here.
    ''' </summary>
    Public Property UniqueID As String
        Get
            Return m_UniqueID
        End Get
        Set(value As String)
            m_UniqueID = value
        End Set
    End Property

    Public ReadOnly Property SourceCode As String
        Get
            Return m_SourceCode
        End Get
    End Property

    ''' <summary>
    ''' A header line EncodeMail writes after the standard ones.
    ''' </summary>
    Public Sub AddCustomHeaderField(Name As String, Value As String)
        m_CustomHeaders.Add(New KeyValuePair(Of String, String)(Name, Value))
    End Sub

#Region "Content types"

    Public Function ConvertContentTypeToString(Type As MailContentType) As String
        Select Case Type
            Case MailContentType.TextPlain : Return "text/plain"
            Case MailContentType.TextHTML : Return "text/html"
            Case MailContentType.MultipartMixed : Return "multipart/mixed"
            Case MailContentType.MultipartAlternative : Return "multipart/alternative"
            Case MailContentType.MultipartRelated : Return "multipart/related"
            Case Else : Return ""
        End Select
    End Function

    ''' <summary>
    ''' The MIME type of a file by its extension, "application/octet-stream" when unknown.
    ''' </summary>
    Public Function ConvertContentTypeToString(FileName As String) As String
        Return MimeMapping.GetMimeMapping(FileName)
    End Function

    ''' <summary>
    ''' Reads a Content-Type value; parameters after ";" and the case are ignored, so
    ''' "Text/HTML; charset=utf-8" gives TextHTML. Anything else is UnknownOrDefault.
    ''' </summary>
    Public Function GetContentTypeFromString(Value As String) As MailContentType
        Dim MediaType As String = If(Value, "").Split(";"c)(0).Trim.ToLowerInvariant
        For Each Type As MailContentType In [Enum].GetValues(GetType(MailContentType))
            If Type <> MailContentType.UnknownOrDefault AndAlso ConvertContentTypeToString(Type) = MediaType Then Return Type
        Next
        Return MailContentType.UnknownOrDefault
    End Function

#End Region

#Region "Decoding"

    ''' <summary>
    ''' Fills the address, subject, date and id fields from Header. Folded lines are joined, encoded
    ''' words (=?charset?B|Q?...?=) decoded, and the "," between addresses becomes ";". Lines that
    ''' are no header field (such as an IMAP FETCH line before them) are passed over.
    ''' </summary>
    Public Sub SplitHeader()
        Dim Fields = ReadFields(Header)
        Dim Value As String = Nothing
        If Fields.TryGetValue("from", Value) Then From = DecodeWords(Value)
        If Fields.TryGetValue("to", Value) Then [To] = AddressList(DecodeWords(Value))
        If Fields.TryGetValue("cc", Value) Then Cc = AddressList(DecodeWords(Value))
        If Fields.TryGetValue("reply-to", Value) Then ReplyTo = DecodeWords(Value)
        If Fields.TryGetValue("in-reply-to", Value) Then InReplyTo = Value
        If Fields.TryGetValue("message-id", Value) Then MessageID = Value
        If Fields.TryGetValue("subject", Value) Then Subject = DecodeWords(Value)
        If Fields.TryGetValue("date", Value) Then [Date] = ParseDate(Value)
        If Fields.TryGetValue("content-type", Value) Then ContentType = GetContentTypeFromString(Value)
    End Sub

    ''' <summary>
    ''' Reads SourceCode: the header (SplitHeader) and, unless OnlyHeader, the text and HTML bodies
    ''' and the attachments of every MIME part. An IMAP FETCH line before the message is skipped.
    ''' </summary>
    Public Sub DecodeMail(Optional OnlyHeader As Boolean = False)
        Dim Source As String = If(m_SourceCode, "")
        Dim FetchLine As Match = Regex.Match(Source, "^\*[^\r\n]*FETCH[^\r\n]*\r?\n")
        If FetchLine.Success Then Source = Source.Substring(FetchLine.Length)

        Dim HeaderPart As String = "", BodyPart As String = ""
        SplitPart(Source, HeaderPart, BodyPart)
        Header = HeaderPart
        SplitHeader()
        If OnlyHeader Then Return

        Body = ""
        BodyHTML = ""
        Attachments.Clear()
        DecodePart(ReadFields(HeaderPart), BodyPart)
    End Sub

    Private Sub DecodePart(Fields As Dictionary(Of String, String), Text As String)
        Dim TypeValue As String = Nothing, Encoding As String = Nothing, Disposition As String = Nothing, ID As String = Nothing
        If Not Fields.TryGetValue("content-type", TypeValue) Then TypeValue = "text/plain"
        Fields.TryGetValue("content-transfer-encoding", Encoding)
        Fields.TryGetValue("content-disposition", Disposition)
        Fields.TryGetValue("content-id", ID)
        Dim MediaType As String = TypeValue.Split(";"c)(0).Trim.ToLowerInvariant

        If MediaType.StartsWith("multipart/") Then
            Dim Boundary As String = HeaderParameter(TypeValue, "boundary")
            If Boundary = "" Then Return
            ' Parts lie between the "--boundary" lines; the text before the first one and after
            ' "--boundary--" is no part.
            Dim Pieces As String() = Regex.Split(Text, "(?m)^--" & Regex.Escape(Boundary) & "(?:--)?[ \t]*\r?$\n?")
            For i As Integer = 1 To Pieces.Length - 2
                Dim PartHeader As String = "", PartBody As String = ""
                SplitPart(Pieces(i), PartHeader, PartBody)
                DecodePart(ReadFields(PartHeader), PartBody)
            Next
            Return
        End If

        Dim Bytes As Byte() = DecodeTransfer(Text, Encoding)
        Dim FileName As String = HeaderParameter(If(Disposition, ""), "filename")
        If FileName = "" Then FileName = HeaderParameter(TypeValue, "name")

        If FileName <> "" OrElse If(Disposition, "").Trim.ToLowerInvariant.StartsWith("attachment") OrElse
           Not MediaType.StartsWith("text/") Then
            Attachments.Add(New MailAttachment With {
                .FileName = DecodeWords(FileName),
                .Content = Convert.ToBase64String(Bytes),
                .ContentID = If(ID, "").Trim.Trim("<"c, ">"c),
                .ContentTransferEncoding = If(Encoding, "").Trim.ToLowerInvariant})
        ElseIf MediaType = "text/html" Then
            BodyHTML &= TextOf(Bytes, HeaderParameter(TypeValue, "charset"))
        Else
            Body &= TextOf(Bytes, HeaderParameter(TypeValue, "charset"))
        End If
    End Sub

    ''' <summary>
    ''' Cuts a message or part at its first empty line into header and body.
    ''' </summary>
    Private Shared Sub SplitPart(Text As String, ByRef HeaderPart As String, ByRef BodyPart As String)
        Dim Blank As Match = Regex.Match(Text, "\r?\n\r?\n")
        If Blank.Success Then
            HeaderPart = Text.Substring(0, Blank.Index)
            BodyPart = Text.Substring(Blank.Index + Blank.Length)
        Else
            HeaderPart = Text
            BodyPart = ""
        End If
    End Sub

    ''' <summary>
    ''' The header fields by lower case name, the first of each name, with folded lines joined.
    ''' </summary>
    Private Shared Function ReadFields(Text As String) As Dictionary(Of String, String)
        Dim Fields As New Dictionary(Of String, String)
        Dim Unfolded As String = Regex.Replace(If(Text, ""), "\r?\n[ \t]+", " ")
        For Each Line As String In Unfolded.Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim Field As Match = Regex.Match(Line, "^([!-9;-~]+):[ \t]*(.*)$")
            If Field.Success Then
                Dim Name As String = Field.Groups(1).Value.ToLowerInvariant
                If Not Fields.ContainsKey(Name) Then Fields.Add(Name, Field.Groups(2).Value.Trim)
            End If
        Next
        Return Fields
    End Function

    ''' <summary>
    ''' A parameter of a header value, e.g. "boundary" of a Content-Type, quoted or not.
    ''' </summary>
    Private Shared Function HeaderParameter(Value As String, Name As String) As String
        Dim Parameter As Match = Regex.Match(Value, ";\s*" & Name & "\s*=\s*(?:""([^""]*)""|([^;\s]+))", RegexOptions.IgnoreCase)
        If Not Parameter.Success Then Return ""
        Return Parameter.Groups(1).Value & Parameter.Groups(2).Value
    End Function

    ''' <summary>
    ''' "a@b.c, \"Doe, J\" &lt;j@b.c&gt;" gives "a@b.c;\"Doe, J\" &lt;j@b.c&gt;": commas inside quotes
    ''' stay.
    ''' </summary>
    Private Shared Function AddressList(Value As String) As String
        Dim Parts = Regex.Split(Value, ",(?=(?:[^""]*""[^""]*"")*[^""]*$)")
        Return String.Join(";", Parts.Select(Function(p) p.Trim).Where(Function(p) p <> ""))
    End Function

    ''' <summary>
    ''' Decodes RFC 2047 encoded words; the space between two of them goes.
    ''' </summary>
    Friend Shared Function DecodeWords(Value As String) As String
        If Value Is Nothing Then Return ""
        Value = Regex.Replace(Value, "(\?=)\s+(=\?)", "$1$2")
        Return Regex.Replace(Value, "=\?([^?]+)\?([BbQq])\?([^?]*)\?=",
            Function(Word As Match)
                Try
                    Dim Bytes As Byte()
                    If Word.Groups(2).Value.ToUpperInvariant = "B" Then
                        Bytes = Convert.FromBase64String(Word.Groups(3).Value)
                    Else
                        Bytes = DecodeQuotedPrintable(Word.Groups(3).Value.Replace("_", " "))
                    End If
                    Return TextOf(Bytes, Word.Groups(1).Value)
                Catch ex As Exception
                    Return Word.Value
                End Try
            End Function)
    End Function

    ''' <summary>
    ''' Reads an RFC 2822 date ("Tue, 15 Dec 2026 03:45:57 +0100 (CET)") as local time;
    ''' Date.MinValue when it can't be read.
    ''' </summary>
    Private Shared Function ParseDate(Value As String) As Date
        Dim Text As String = Regex.Replace(Value, "\([^)]*\)", "").Trim
        Text = Regex.Replace(Text, "^[A-Za-z]{3},\s*", "")
        Text = Regex.Replace(Text, "\s+(UT|GMT|Z)$", " +0000")
        Text = Regex.Replace(Text, "([+-]\d\d)(\d\d)$", "$1:$2")
        Dim Result As DateTimeOffset
        If DateTimeOffset.TryParseExact(Text, {"d MMM yyyy H:mm:ss zzz", "d MMM yyyy H:mm zzz"}, CultureInfo.InvariantCulture,
                                        DateTimeStyles.AllowInnerWhite, Result) Then
            Return Result.LocalDateTime
        End If
        Return Date.MinValue
    End Function

    Private Shared Function DecodeTransfer(Text As String, Encoding As String) As Byte()
        Select Case If(Encoding, "").Trim.ToLowerInvariant
            Case "base64"
                Return Convert.FromBase64String(Regex.Replace(Text, "[^A-Za-z0-9+/=]", ""))
            Case "quoted-printable"
                Return DecodeQuotedPrintable(Regex.Replace(Text, "=\r?\n", ""))
            Case Else
                Return Latin1.GetBytes(Text)
        End Select
    End Function

    Private Shared Function DecodeQuotedPrintable(Text As String) As Byte()
        Dim Bytes As New List(Of Byte)
        Dim i As Integer = 0
        While i < Text.Length
            If Text(i) = "="c AndAlso i + 2 < Text.Length AndAlso Uri.IsHexDigit(Text(i + 1)) AndAlso Uri.IsHexDigit(Text(i + 2)) Then
                Bytes.Add(Convert.ToByte(Text.Substring(i + 1, 2), 16))
                i += 3
            Else
                Bytes.Add(CByte(AscW(Text(i)) And &HFF))
                i += 1
            End If
        End While
        Return Bytes.ToArray
    End Function

    Friend Shared Function TextOf(Bytes As Byte(), Charset As String) As String
        Dim TextEncoding As Encoding = Encoding.UTF8
        Try
            If Charset <> "" Then TextEncoding = Encoding.GetEncoding(Charset)
        Catch ex As ArgumentException
        End Try
        Return TextEncoding.GetString(Bytes)
    End Function

    ''' <summary>
    ''' ISO-8859-1 keeps every byte of a message as one character and back.
    ''' </summary>
    Friend Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

#End Region

#Region "Encoding"

    ''' <summary>
    ''' Writes the mail into SourceCode as MIME with CRLF lines: the header fields, the custom ones,
    ''' and the body (HTML when ContentType is TextHTML) in UTF-8 Base64; with attachments a
    ''' multipart/mixed message with one Base64 part per file. Bcc is left out of the header. Base64
    ''' lines never start with ".", so the text can go after SMTP's DATA as it is.
    ''' </summary>
    Public Sub EncodeMail()
        Dim Source As New StringBuilder
        Dim AddField = Sub(Name As String, Value As String)
                           If Not String.IsNullOrEmpty(Value) Then Source.Append(Name).Append(": ").Append(Value).Append(vbCrLf)
                       End Sub
        AddField("From", EncodeAddresses(From))
        AddField("To", EncodeAddresses([To]))
        AddField("Cc", EncodeAddresses(Cc))
        AddField("Reply-To", EncodeAddresses(ReplyTo))
        AddField("In-Reply-To", InReplyTo)
        AddField("Message-ID", MessageID)
        AddField("Subject", EncodeWords(Subject))
        AddField("Date", FormatDate(If([Date] = Date.MinValue, Now, [Date])))
        AddField("MIME-Version", "1.0")
        For Each Custom In m_CustomHeaders
            AddField(Custom.Key, Custom.Value)
        Next

        Dim TextType As String = If(ContentType = MailContentType.TextHTML, "text/html", "text/plain") & "; charset=utf-8"
        Dim TextBody As String = Base64Lines(Encoding.UTF8.GetBytes(If(Body, "")))
        If Attachments.Count = 0 Then
            AddField("Content-Type", TextType)
            AddField("Content-Transfer-Encoding", "base64")
            Source.Append(vbCrLf).Append(TextBody)
        Else
            Dim Boundary As String = "----=_Part_" & Guid.NewGuid.ToString("N")
            AddField("Content-Type", "multipart/mixed; boundary=""" & Boundary & """")
            Source.Append(vbCrLf).Append("This is a multi-part message in MIME format.").Append(vbCrLf)
            Source.Append("--").Append(Boundary).Append(vbCrLf)
            AddField("Content-Type", TextType)
            AddField("Content-Transfer-Encoding", "base64")
            Source.Append(vbCrLf).Append(TextBody)
            For Each Att As MailAttachment In Attachments
                Dim Name As String = EncodeWords(Path.GetFileName(Att.FileName))
                Source.Append("--").Append(Boundary).Append(vbCrLf)
                AddField("Content-Type", ConvertContentTypeToString(Att.FileName) & "; name=""" & Name & """")
                AddField("Content-Transfer-Encoding", "base64")
                AddField("Content-Disposition", "attachment; filename=""" & Name & """")
                If Not String.IsNullOrEmpty(Att.ContentID) Then AddField("Content-ID", "<" & Att.ContentID & ">")
                Source.Append(vbCrLf).Append(Base64Lines(Convert.FromBase64String(If(Att.Content, ""))))
            Next
            Source.Append("--").Append(Boundary).Append("--").Append(vbCrLf)
        End If
        m_SourceCode = Source.ToString
    End Sub

    ''' <summary>
    ''' Text with any non-ASCII character goes as one UTF-8 Base64 encoded word.
    ''' </summary>
    Private Shared Function EncodeWords(Value As String) As String
        If String.IsNullOrEmpty(Value) OrElse Not Regex.IsMatch(Value, "[^\x20-\x7E]") Then Return Value
        Return "=?utf-8?B?" & Convert.ToBase64String(Encoding.UTF8.GetBytes(Value)) & "?="
    End Function

    ''' <summary>
    ''' "Ana Čar &lt;a@b.c&gt;;d@b.c" gives "=?utf-8?B?...?= &lt;a@b.c&gt;, d@b.c": only the names are
    ''' encoded.
    ''' </summary>
    Private Shared Function EncodeAddresses(Value As String) As String
        If String.IsNullOrEmpty(Value) Then Return Value
        Dim Addresses = Value.Split(";"c).Select(Function(a) a.Trim).Where(Function(a) a <> "").Select(
            Function(a) If(a.Contains("<"), EncodeWords(a.Substring(0, a.IndexOf("<")).Trim) & " " & a.Substring(a.IndexOf("<")), a))
        Return String.Join(", ", Addresses)
    End Function

    Private Shared Function Base64Lines(Bytes As Byte()) As String
        Dim Text As String = Convert.ToBase64String(Bytes)
        Dim Lines As New StringBuilder
        For i As Integer = 0 To Text.Length - 1 Step 76
            Lines.Append(Text, i, Math.Min(76, Text.Length - i)).Append(vbCrLf)
        Next
        Return Lines.ToString
    End Function

    ''' <summary>
    ''' "Tue, 15 Dec 2026 03:45:57 +0100".
    ''' </summary>
    Private Shared Function FormatDate(Value As Date) As String
        Dim Offset As TimeSpan = New DateTimeOffset(Value).Offset
        Return Value.ToString("ddd, d MMM yyyy HH:mm:ss ", CultureInfo.InvariantCulture) &
               If(Offset < TimeSpan.Zero, "-", "+") & Offset.Duration.ToString("hhmm")
    End Function

#End Region

End Class
