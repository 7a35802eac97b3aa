' Plain stand-in for Microsoft Word, the host program Centry starts with CreateObject("Word.Application") to
' open, create, fill, save and print documents; Word cannot be had here. It keeps the documents as files:
' opening or adding one from a template remembers its file, SaveAs writes that file's bytes (a blank
' document writes an empty file); there is no window to show. It reads no document content, so a document
' shows no bookmarks, tables or fields and the filling code finds nothing to fill; printing has no printer.
Imports System.IO
Imports System.Reflection

Namespace Word

    ''' <summary>A 1-based list found by number or by name, as Word's collections are.</summary>
    <DefaultMember("Item")>
    Public Class Collection(Of T)
        Implements IEnumerable
        Protected ReadOnly List As New List(Of T)
        Default Public ReadOnly Property Item(index As Object) As T
            Get
                If TypeOf index Is String Then Return List.First(Function(x) String.Equals(CallByName(x, "Name", CallType.Get), index, StringComparison.OrdinalIgnoreCase))
                Return List(CInt(index) - 1)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property
        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return List.GetEnumerator()
        End Function
    End Class

    Public Class Bookmark
        Public Property Name As String
    End Class

    Public Class Range
        Public Property Start As Integer
        Public Property [End] As Integer
        Public Property Text As String = ""
        Public ReadOnly Property BookMarks As New Collection(Of Bookmark)
    End Class

    Public Class Selection
        Inherits Range
        Public Sub TypeText(Text As String)
        End Sub
        Public Sub InsertBreak(Optional Type As Integer = 7)
        End Sub
        Public Sub Copy()
        End Sub
        Public Sub Paste()
        End Sub
        Public Sub InsertRowsBelow(Optional NumRows As Integer = 1)
        End Sub
    End Class

    Public Class FormFields
        Inherits Collection(Of Object)
        Public Property Shaded As Boolean
    End Class

    Public Class Document
        Friend Source As String
        Friend ReadOnly App As Application
        Friend Sub New(App As Application, Source As String)
            Me.App = App : Me.Source = Source
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return If(Source = "", "Document", Path.GetFileName(Source))
            End Get
        End Property
        Public ReadOnly Property FullName As String
            Get
                Return Source
            End Get
        End Property
        Public Property AttachedTemplate As String = ""
        Public Property [ReadOnly] As Boolean
        Public ReadOnly Property BookMarks As New Collection(Of Bookmark)
        Public ReadOnly Property Tables As New Collection(Of Object)
        Public ReadOnly Property Fields As New Collection(Of Object)
        Public ReadOnly Property FormFields As New FormFields
        Public Function Range(Optional Start As Integer = 0, Optional [End] As Integer = 0) As Range
            Return New Range With {.Start = Start, .End = [End]}
        End Function
        Public Sub UndoClear()
        End Sub
        ''' <summary>Writes the document (its file's bytes, nothing for a blank one) under the new name, which it takes.</summary>
        Public Sub SaveAs(FileName As String, Optional FileFormat As Object = Nothing)
            File.WriteAllBytes(FileName, If(Source <> "" AndAlso File.Exists(Source), File.ReadAllBytes(Source), New Byte() {}))
            Source = FileName
        End Sub
        Public Sub PrintOut(Optional Background As Boolean = True, Optional Collate As Boolean = True, Optional Copies As Integer = 1)
        End Sub
        Public Sub Close(Optional SaveChanges As Object = Nothing)
            App.Documents.Remove(Me)
        End Sub
    End Class

    Public Class Documents
        Inherits Collection(Of Document)
        Private ReadOnly App As Application
        Friend Sub New(App As Application)
            Me.App = App
        End Sub
        Public Function Open(FileName As String, Optional [ReadOnly] As Boolean = False) As Document
            If Not File.Exists(FileName) Then Throw New FileNotFoundException("Word: the document does not exist.", FileName)
            Return Take(New Document(App, FileName) With {.ReadOnly = [ReadOnly]})
        End Function
        ''' <summary>A new document on a template (its content is the template's), or a blank one for "".</summary>
        Public Function Add(Optional Template As String = "") As Document
            Return Take(New Document(App, If(Template, "")))
        End Function
        Private Function Take(Doc As Document) As Document
            List.Add(Doc) : Return Doc
        End Function
        Friend Sub Remove(Doc As Document)
            List.Remove(Doc)
        End Sub
    End Class

    Public Class Options
        Private ReadOnly Paths As New Dictionary(Of Integer, String)
        Public Property DefaultFilePath(Path As Integer) As String
            Get
                Return If(Paths.ContainsKey(Path), Paths(Path), "")
            End Get
            Set(value As String)
                Paths(Path) = value
            End Set
        End Property
    End Class

    <Runtime.InteropServices.ProgId("Word.Application")>
    Public Class Application
        Public Sub New()
            Documents = New Documents(Me)
        End Sub
        Public ReadOnly Property Documents As Documents
        Public ReadOnly Property Options As New Options
        Public ReadOnly Property Selection As New Selection
        Public Property ScreenUpdating As Boolean = True
        Public Property ActivePrinter As String = ""
        Public ReadOnly Property ActiveDocument As Document
            Get
                Return If(Documents.Count = 0, Nothing, Documents(Documents.Count))
            End Get
        End Property
        Public Property Visible As Boolean
        Public Sub Activate()
        End Sub
        Public Sub Quit(Optional SaveChanges As Object = Nothing)
            For Each d As Document In Documents.Cast(Of Document).ToList() : d.Close() : Next
        End Sub
    End Class

End Namespace
