Imports System.IO
Imports Centry.Database
Imports Centry.Enumerators
Imports Centry.Errors
Imports Centry.Utils
Imports System.Drawing.Imaging
Imports System.Runtime.CompilerServices
Imports ObdaBex.Database
Imports ObdaBex.Database.Types
Imports System.IO.Path
Imports System.Windows.Forms
Imports CentryInterface
Imports ObdaBex.Workspace
Imports System.Security.Cryptography.X509Certificates
Imports System.Security.Permissions

Namespace FileSystem
Public Module mdlFileSystem
    ''' <summary>
    ''' Inicijalizacija DMS-a. Ukoliko je u konfiguraciji podešen DMS ovo više nije opcionalna već obavezna inicijalizacija. Ova procedura se treba pozvati u AIO_Start procesu aplikacije.
    ''' </summary>
    Public Sub InitializeDMS()
        ' DMS stays Nothing unless DMS is configured. This must run at startup, before any DMS
        ' branch in this module is reached.
        If AppConfig.FileSystemModel = FileSystemModelType.DMS Then
            DMS = New DMSManager()
            ' Parameters are set before Initialize, and the file watcher is created last.
            DMS.SetParameters(AppConfig.DMSServer, AppConfig.DMSUsername, AppConfig.DMSPassword, AppConfig.DMSApplicationId)
            DMS.Initialize()
            DMSCreateFileWatcher()
        End If
    End Sub
    ''' <summary>
    ''' Inside ReadFile, DMSOpenFile and GetFileStream, a parameter named FilePath hides this
    ''' property. In those methods the name means the argument, not DocumentFolder.
    ''' </summary>
    Private ReadOnly Property FilePath() As String
        Get
            Return DocumentFolder
        End Get
    End Property
    Public Function MakePathString(ByVal Path As String, Optional ByVal FileName As String = "") As String
        Dim RootPath As String = FilePath
        Dim RtnPath As String = ""
        ' DocumentFolder "D:\Docs", Path "\Sales\" and FileName " a.doc " give
        ' "D:\Docs\Sales\a.doc", and an empty Path gives "D:\Docs". Only one leading backslash is
        ' dropped. Unlike GeneratePath, this prefixes the root in every file model.
        If Right(RootPath, 1) <> "\" Then RootPath = RootPath & "\"
        If Left(Path, 1) = "\" Then
            RtnPath = RootPath & Mid(Path, 2)
        Else
            RtnPath = RootPath & Path
        End If
        If Right(RtnPath, 1) = "\" Then RtnPath = Mid(RtnPath, 1, Len(RtnPath) - 1)
        If Trim(FileName) <> "" Then RtnPath = RtnPath & "\" & Trim(FileName)
        Return RtnPath
    End Function
    Public Function GeneratePath(ByVal Path As String) As String
        ' With no DocumentFolder, and always in DMS mode, the path is returned unchanged.
        ' File-system calls then resolve it against the current directory.
        If FilePath = "" Then
            Return Path
        Else
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sPath As String = FilePath
                Dim sResult As String = ""
                If Right(sPath, 1) <> "\" Then sPath = sPath & "\"
                If Left(Path, 1) = "\" Then
                    sResult = sPath & Mid(Path, 2)
                Else
                    sResult = sPath & Path
                End If
                If Right(sResult, 1) = "\" Then
                    sResult = Mid(sResult, 1, Len(sResult) - 1)
                End If
                Return sResult
            Else
                Return Path
            End If
        End If
    End Function
    ''' <summary>
    ''' Provjerava postojanost direktorija <c>path</c>. Ukoliko je u konfiguraciji podešen file model <c>FileServer</c> koristi file systrem u protivnom, koristi funkciju DirectoryExists od DMS objekta.
    ''' </summary>
    ''' <param name="path">Putanja direktorija. Relativna</param>
    ''' <returns>Rezultat</returns>
    Public Function DirectoryExists(path As String) As Boolean
        If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
            Dim di As New DirectoryInfo(GeneratePath(path))
            DirectoryExists = di.Exists
        Else
            ' Any model other than FileServer goes to DMS, which InitializeDMS creates only in DMS
            ' mode.
            DirectoryExists = DMS.DirectoryExists(path)
        End If
    End Function
    ''' <summary>
    ''' Provjerava postojanost datoteke <c>FilePath</c>\<c>FileName</c>. Ukoliko je u konfiguraciji podešen file model <c>FileServer</c> koristi file systrem u protivnom, koristi funkciju DirectoryExists od DMS objekta.
    ''' </summary>
    ''' <param name="FolderPath">Putanja direktorija</param>
    ''' <param name="FileName">Naziv datoteke</param>
    ''' <returns>Rezultat</returns>
    Public Function FileExists(ByVal FolderPath As String, ByVal FileName As String) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim fiPath As String
                ' Path.Combine returns FileName alone when it is rooted, so a full path in
                ' FileName ignores FolderPath.
                fiPath = Path.Combine(GeneratePath(FolderPath), FileName)
                FileExists = File.Exists(fiPath)
            Else
                FileExists = DMS.FileExists(FolderPath, FileName)
            End If
        Catch
            FileExists = False
        End Try
    End Function
    ''' <summary>
    ''' Dohvaća datoteku <c>Path</c>\<c>FileName</c> u binarnom formatu
    ''' </summary>
    ''' <param name="Path">Putanja direktorija</param>
    ''' <param name="FileName">Naziv datoteke</param>
    ''' <returns>Rezultat</returns>
    Public Function GetFile(ByVal Path As String, ByVal FileName As String) As Byte()
        ' This reads through the local file system in either file model; in DMS mode GeneratePath
        ' leaves Path unchanged.
        Return ReadFile(GeneratePath(Path) & "\" & FileName)
    End Function
    ''' <summary>
    ''' Čita datoteku <c>FilePath</c> u binarnom formatu
    ''' </summary>
    ''' <param name="FilePath">Puna putanja datoteke</param>
    ''' <returns>Rezultat</returns>
    Public Function ReadFile(ByVal FilePath As String) As Byte()
        Dim fsFileStream As FileStream = Nothing
        Try
            fsFileStream = File.Open(FilePath, FileMode.Open, FileAccess.Read, FileShare.Read)
            Dim nLen As Long = fsFileStream.Length
            ' VB declares the upper bound, so the array holds nLen bytes; an empty file gives a
            ' zero-length array.
            Dim bytes(nLen - 1) As Byte
            fsFileStream.Read(bytes, 0, nLen)
            fsFileStream.Close()
            fsFileStream.Dispose()
            Return bytes
        Catch ex As Exception
            ' The wrapper has an empty message; the real cause is in InnerException.
            Throw New Exception("", ex)
        Finally
            ' Close after the earlier Close and Dispose does nothing further. It only matters when
            ' an exception came first.
            If fsFileStream IsNot Nothing Then
                fsFileStream.Close()
            End If
        End Try
    End Function
    ''' <summary>
    ''' Uploada datoteku <c>Path</c>\<c>FileName</c> na lokacije specificiranu u <see cref="AppConfig.FileSystemModel"/>. Ukoliko je u konfiguraciji podešen file model <c>FileServer</c> najmanja putanja za download je <see cref="DocumentFolder">osnovni folder datoteka</see>. Ukoliko je DMS putanja koja se proslijeđuje može sadržavati putanju do bilo kojeg foldera počevši od xRoota.
    ''' </summary>
    ''' <param name="Path">Putanja direktorija destinacije</param>
    ''' <param name="FileName">Naziv datoteke koja se treba dignuti na destinaciju</param>
    ''' <param name="Content">Binarni zapis datoteke</param>
    ''' <returns>Rezultat</returns>
    Public Function FileUpload(ByVal Path As String, ByVal FileName As String, ByVal Content() As Byte) As Boolean
        If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
            Dim fsFileStream As FileStream = Nothing
            Try
                ' FileMode.Create overwrites an existing file without asking.
                fsFileStream = File.Open(GeneratePath(Path) & "\" & FileName, FileMode.Create, FileAccess.Write)
                Dim nLen As Integer = Content.Length
                fsFileStream.Write(Content, 0, nLen)
                fsFileStream.Flush()
                fsFileStream.Close()
                fsFileStream.Dispose()
                Return True
            Catch ex2 As UnauthorizedAccessException
                Throw New Exception("", ex2)
            Catch ex As Exception
                Throw New Exception("", ex)
            Finally
                If fsFileStream IsNot Nothing Then
                    fsFileStream.Close()
                End If
            End Try
        Else
            Return DMS.FileUpload(Path, FileName, Content)
        End If
    End Function
    ''' <summary>
    ''' Preimenuje datoteku <c>SourcePath</c>\<c>SourceFile</c> u datoteku <c>TargetFile</c>. Datoteka na kojoj se vrši promjena se mora nalaziti u <c>SourcePath</c> direktoriju. Preušvajanje različitih direktorija pomoću rename nije moguće.
    ''' <example>
    ''' Da bi preimenovali datoteku iz "Folder1\NekaDatoteka.doc" u "Folder1\NovaDatoteka.doc" poziva se funkcija <c>FileRename("Folder1", "NekaDatoteka.doc", "Nova.doc")</c>
    ''' </example>
    ''' </summary>
    ''' <param name="SourcePath">Putanja trenutne datoteke. Ukoliko se SourceFile koristi sa punom putanjom ovaj parametar nije potreban.</param>
    ''' <param name="SourceFile">Naziv trenutne datoteke koju treba preimenovat. Moguće je proslijediit i sa punom putanjom pri čememu u tom sličaju <c>SourcePath</c> nije potreban.</param>
    ''' <param name="TargetFile">Novi naziv datoteke. Moguće je promijeniti samo datoteku, dok se putanja ne može promijeniti.</param>
    ''' <returns>Rezultat izvođenja funkcije.</returns>
    Public Function FileRename(ByVal SourcePath As String, ByVal SourceFile As String, ByVal TargetFile As String, Optional ByVal DocumentPersonId As Long? = Nothing) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sSource As String = ""
                ' An empty SourceFile lets SourcePath carry the whole relative file path, and an
                ' empty SourcePath lets SourceFile do so.
                If SourcePath <> "" AndAlso SourceFile <> "" Then
                    sSource = SourcePath & "\" & SourceFile
                ElseIf SourcePath <> "" Then
                    sSource = SourcePath
                ElseIf SourceFile <> "" Then
                    sSource = SourceFile
                End If
                Dim sTarget As String = ""
                ' The target stays in SourcePath. Only when SourcePath is empty is TargetFile
                ' taken as its own path.
                If SourcePath <> "" AndAlso TargetFile <> "" Then
                    sTarget = SourcePath & "\" & TargetFile
                ElseIf TargetFile <> "" Then
                    sTarget = TargetFile
                End If
                If sTarget = "" OrElse sSource = "" Then
                    Return False
                End If
                ' File.Move throws when the target already exists, and the log entry is written
                ' only after a successful move.
                File.Move(GeneratePath(sSource), GeneratePath(sTarget))
                AddUserAction(UserActionType.FILE_RENAME, GeneratePath(sSource) & " -> " & GeneratePath(sTarget), , DocumentPersonId)
            Else
                DMS.FileMove(SourcePath, SourceFile, SourcePath, TargetFile)
                AddUserAction(UserActionType.FILE_RENAME, SourcePath & "\" & SourceFile & " -> " & SourcePath & "\" & TargetFile, , DocumentPersonId)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Kopira datoteku iz direktorija <c>SourcePath</c>\<c>SourceFile</c> u <c>TargetPath</c>\<c>TargetFile</c>. Ukoliko je samo <c>TargetFile</c> specifciran datoteka se vraća u istu lokaciju (kopija). Ukoliko samo <c>TargetPath</c>, kopira se u tu lokaciju bez promjene naziva.
    ''' </summary>
    ''' <param name="SourcePath">Putanja postojća datoteka</param>
    ''' <param name="SourceFile">Naziv datoteke koja se kopira</param>
    ''' <param name="TargetPath">Ciljna putanja datoteke</param>
    ''' <param name="TargetFile">Naziv ciljne datoteke</param>
    ''' <returns></returns>
    Public Function FileCopy(ByVal SourcePath As String, ByVal SourceFile As String, ByVal TargetPath As String, ByVal TargetFile As String, DocumentPersonId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sSource As String = ""
                Dim sTarget As String = ""
                If SourcePath <> "" AndAlso SourceFile <> "" Then
                    sSource = SourcePath & "\" & SourceFile
                ElseIf SourcePath <> "" Then
                    sSource = SourcePath
                ElseIf SourceFile <> "" Then
                    sSource = SourceFile
                End If
                If TargetPath <> "" AndAlso TargetFile <> "" Then
                    sTarget = TargetPath & "\" & TargetFile
                ElseIf TargetPath <> "" Then
                    sTarget = TargetPath
                ElseIf TargetFile <> "" Then
                    sTarget = TargetFile
                End If
                If sSource = "" OrElse sTarget = "" Then
                    Return False
                End If
                ' This overwrites an existing target.
                File.Copy(GeneratePath(sSource), GeneratePath(sTarget), True)
            Else
                DMS.FileCopy(SourcePath, SourceFile, TargetPath, TargetFile)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Premješta datoteku iz direktorija <c>SourcePath</c>\<c>SourceFile</c> u <c>TargetPath</c>\<c>TargetFile</c>. Ukoliko je samo <c>TargetFile</c> specifciran datoteka se vraća u istu lokaciju (kopija). Ukoliko samo <c>TargetPath</c>, kopira se u tu lokaciju bez promjene naziva.
    ''' </summary>
    ''' <param name="SourcePath">Putanja postojća datoteka</param>
    ''' <param name="SourceFile">Naziv datoteke koja se kopira</param>
    ''' <param name="TargetPath">Ciljna putanja datoteke</param>
    ''' <param name="TargetFile">Naziv ciljne datoteke</param>
    ''' <returns></returns>
    Public Function FileMove(ByVal SourcePath As String, ByVal SourceFile As String, ByVal TargetPath As String, ByVal TargetFile As String, DocumentPersonId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sSource As String = ""
                Dim sTarget As String = ""
                If SourcePath <> "" AndAlso SourceFile <> "" Then
                    sSource = SourcePath & "\" & SourceFile
                ElseIf SourcePath <> "" Then
                    sSource = SourcePath
                ElseIf SourceFile <> "" Then
                    sSource = SourceFile
                End If
                If TargetPath <> "" AndAlso TargetFile <> "" Then
                    sTarget = TargetPath & "\" & TargetFile
                ElseIf TargetPath <> "" Then
                    sTarget = TargetPath
                ElseIf TargetFile <> "" Then
                    sTarget = TargetFile
                End If
                If sSource = "" OrElse sTarget = "" Then
                    Return False
                End If
                ' Unlike FileCopy, File.Move throws when the target already exists.
                File.Move(GeneratePath(sSource), GeneratePath(sTarget))
            Else
                DMS.FileMove(SourcePath, SourceFile, TargetPath, TargetFile)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Briše datoteku <c>Path</c>\<c>FileName</c>. Datoteka se mora nalaziti na putanji <c>Path</c>. 
    ''' </summary>
    ''' <param name="Path">Putanja direktorija</param>
    ''' <param name="FileName">Naziv datoteke</param>
    ''' <returns>Rezultat</returns>
    Public Function FileDelete(ByVal Path As String, ByVal FileName As String, DocumentPersonId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sFile As String = ""
                If Path <> "" AndAlso FileName <> "" Then
                    sFile = Path & "\" & FileName
                ElseIf Path <> "" Then
                    sFile = Path
                ElseIf FileName <> "" Then
                    sFile = FileName
                End If
                ' File.Delete does not throw for a missing file, so a missing file still returns
                ' True.
                File.Delete(GeneratePath(sFile))
            Else
                DMS.FileDelete(Path, FileName)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("Greška prilikom brisanja datoteke.", ex)
        End Try
    End Function
    ''' <summary>
    ''' Briše više datoteka
    ''' </summary>
    ''' <param name="Files">Datoteke koje se trebaju obrisati. Ukoliko je u konfiguraciji podešen DMS ovaj parametar sadrži xPath (na primjer: "xRoot/DOCUMENT/SALES/2017/ENS-1700016.doc")</param>
    ''' <param name="DocumentPersonID">Neobavezno. Vrijednost ID-a osobe kreatora</param>
    ''' <returns></returns>
    Public Function DeleteFiles(ByVal Files As String(), DocumentPersonId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                ' Entries that are neither file nor folder are skipped. A file is checked first,
                ' then a folder.
                For Each f As String In Files
                    Dim sPath As String = GeneratePath(f)
                    If File.Exists(sPath) Then
                        File.Delete(sPath)
                    ElseIf Directory.Exists(sPath) Then
                        ' Without the recursive flag, a non-empty folder throws, and earlier
                        ' entries stay deleted.
                        Directory.Delete(sPath)
                    End If
                Next
            Else
                For Each f As String In Files
                    If DMS.FileExists(f) Then
                        DMS.FileDelete(f)
                    ElseIf DMS.DirectoryExists(f) Then
                        DMS.DeleteDirectory(f)
                    End If
                Next
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("Greška prilikom brisanja datoteke.", ex)
        End Try
    End Function
    ''' <summary>
    ''' Kreira direktorij <c>DirectoryName</c> na lokaciji <c>ParentDir</c>
    ''' </summary>
    ''' <param name="ParentDir">Putanja. Primjer: <c>Incoming\Drafts</c></param>
    ''' <param name="DirectoryName">Naziv direktorija</param>
    ''' <param name="DocumentPersonId">Id osoba koja kreira direktorij</param>
    ''' <returns>Rezultat</returns>
    Public Function CreateDirectory(ByVal DocumentPersonId As Long?, ByVal ParentDir As String, ByVal DirectoryName As String) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sNewFolder = ""

                If ParentDir <> "" AndAlso DirectoryName <> "" Then
                    sNewFolder = GeneratePath(ParentDir) & "\" & DirectoryName
                ElseIf ParentDir <> "" Then
                    sNewFolder = GeneratePath(ParentDir)
                ElseIf DirectoryName <> "" Then
                    sNewFolder = GeneratePath(DirectoryName)
                End If
                If sNewFolder = "" Then Return False
                ' An existing folder returns True without logging. The log entry is written before
                ' creation, so it also appears when creation then fails. Directory.CreateDirectory
                ' also builds missing parent folders.
                If Not System.IO.Directory.Exists(sNewFolder) Then
                    AddUserAction(UserActionType.DIRECTORY_CREATE, "Create directory " & sNewFolder, , DocumentPersonId)
                    Directory.CreateDirectory(sNewFolder)
                End If
            Else
                DMS.CreateDirectory(ParentDir, DirectoryName)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Briše direktorij zajedno sa sadržajem <c>File</c>
    ''' </summary>
    ''' <param name="Path">Path direktorija koju treba obrisati</param>
    ''' <param name="CaseId">Na vrijednost ID-a predmeta. Ne koristi se namjenskih aplikacija. Treba se pozvati funkcija sa vrijednošću parametra = <c>Nothing</c>.</param>
    ''' <returns>Rezultat</returns>
    Public Function DeleteDirectory(ByVal Path As String, ByVal CaseId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                ' A missing folder returns False rather than throwing; an existing one is deleted
                ' with all its content.
                If Not Directory.Exists(GeneratePath(Path)) Then Return False
                Directory.Delete(GeneratePath(Path), True)
            Else
                DMS.DeleteDirectory(Path)
            End If
            Return True
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Vraća listu sadružaja direktorija <c>Path</c>. Opciono se vraću i svi sadržaji koji nisu direktoriji. U tom slučaju, ako se pronađe  podatak koji nije direktorij, vraća se sadržaj i svih sadržaja koji se mogu naći kao sadžaj tog entiteta (ukoliko je direktorij). U slučaju DMS-a ova funkcija vraća samo one sadržaje koji mogu bit direktoriji. Rekurzivno vraćanje nije podržano.
    ''' </summary>
    ''' <param name="Path">Putanja</param>
    ''' <param name="IncludeFiles">Uključene datoteke u povratnu vrijednost</param>
    ''' <param name="FileExtension">Ekstenzija koju treba vratiti. Parametar je relevantan samo ukoliko je <c>IncludeFiles</c> = <c>True</c></param>
    ''' <returns>Rezultat</returns>
    Public Function BrowseDirectory(ByVal Path As String, ByVal IncludeFiles As Boolean, ByVal FileExtension As String) As FileInformation
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim fi As New FileInformation
                Dim sPath As String = GeneratePath(Path)
                Dim di As New DirectoryInfo(sPath)
                Dim subDirs() As DirectoryInfo = di.GetDirectories
                Dim fiChild As FileInformation = Nothing
                ' Folders are added before files, each with its full subtree already filled in.
                For Each diSubDir In subDirs
                    fiChild = New FileInformation With {.Name = diSubDir.Name, .IsDirectory = True, .FullName = diSubDir.FullName}
                    BrowseDirectory2(fiChild, IncludeFiles, FileExtension)
                    fi.Add(fiChild)
                Next
                If IncludeFiles Then
                    Dim fiArr() As FileInfo = Nothing
                    If FileExtension <> "" Then
                        ' FileExtension is passed as a search pattern and must include the
                        ' wildcard, for example "*.doc". FileBrowse instead takes a bare
                        ' extension.
                        fiArr = di.GetFiles(FileExtension)
                    Else
                        fiArr = di.GetFiles
                    End If
                    For Each ffi In fiArr
                        Dim fullPath = System.IO.Path.Combine(sPath, ffi.Name)
                        Dim relativePath = System.IO.Path.Combine(Path, ffi.Name)
                        ' Only top-level file entries get RelativePath and FullName. Files found
                        ' in subfolders carry just Name and CreatedDate.
                        fiChild = New FileInformation With {.Name = ffi.Name, .RelativePath = relativePath, .FullName = fullPath, .CreatedDate = ffi.CreationTime, .IsDirectory = False}
                        fi.Add(fiChild)
                    Next
                End If
                Return fi
            Else
                Return DMS.BrowseDirectory(Path, IncludeFiles, FileExtension)
            End If
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Function
    ''' <summary>
    ''' Funkcija se koristi u rekurzivnom prolasku kroz strukturu foldera za dohvaćanje informacija.
    ''' </summary>
    ''' <param name="ParentItem">Roditeljski element. Element sadrži podatak potreban za nastavak rekurzije.</param>
    ''' <param name="IncludeFiles">Specificira da li su u rezultatskom skupu i datoteke ili ne</param>
    ''' <param name="FileExtension">Ekstenzija datoteka koje idu u rezultat</param>
    Private Sub BrowseDirectory2(ByVal ParentItem As FileInformation, ByVal IncludeFiles As Boolean, ByVal FileExtension As String)
        Try
            Dim di As New DirectoryInfo(ParentItem.FullName)
            ' This descends into every subfolder with no depth limit. An error deep in the tree
            ' arrives wrapped once per level.
            Dim subDirs() As DirectoryInfo = di.GetDirectories
            Dim fiChild As FileInformation = Nothing
            For Each diSubDir In subDirs
                fiChild = New FileInformation With {.Name = diSubDir.Name, .IsDirectory = True, .FullName = diSubDir.FullName}
                BrowseDirectory2(fiChild, IncludeFiles, FileExtension)
                ParentItem.Add(fiChild)
            Next
            If IncludeFiles Then
                Dim fiArr() As FileInfo = Nothing
                If FileExtension <> "" Then
                    fiArr = di.GetFiles(FileExtension)
                Else
                    fiArr = di.GetFiles
                End If
                For Each ffi In fiArr
                    fiChild = New FileInformation With {.Name = ffi.Name, .CreatedDate = ffi.CreationTime, .IsDirectory = False}
                    ParentItem.Add(fiChild)
                Next
            End If
        Catch ex As Exception
            Throw New Exception("", ex)
        End Try
    End Sub
    ''' <summary>
    ''' Vraća listu datoteka u direktoriju, bez obzira na lokaciju datoteke
    ''' </summary>
    ''' <param name="Path">Putanja</param>
    ''' <param name="FileExtension">Vrsta datoteka koje se traže</param>
    ''' <returns>Rezultat</returns>
    Public Function FileBrowse(ByVal Path As String, ByVal FileExtension As String, ByVal GetFileContent As Boolean) As FileInformation
        If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
            Dim strExt As String = ""
            ' ".pdf" becomes "*.pdf", and an empty extension becomes "*.*". A three-letter pattern
            ' also matches longer extensions, so "*.doc" lists .docx files too.
            If FileExtension = "" Then
                strExt = "*"
            Else
                strExt = FileExtension.Replace(".", "")
            End If
            Dim di As New DirectoryInfo(GeneratePath(Path))
            Dim fiArr() As FileInfo = di.GetFiles("*." & strExt)
            Dim fi As New FileInformation
            Dim fiChild As FileInformation = Nothing
            For Each ffi In fiArr
                fiChild = New FileInformation With {.Name = ffi.Name, .Size = ffi.Length, .LastAccess = ffi.LastAccessTime, .CreatedDate = ffi.CreationTime, .LastModified = ffi.LastWriteTime, .FileType = ffi.Extension, .FileLocation = ffi.DirectoryName, .Extension = ffi.Extension, .RelativePath = Path}
                If GetFileContent Then
                    ' Each file's content is read in full into memory.
                    fiChild.FileContent = ReadFile(GeneratePath(Path) & "\" & ffi.Name)
                End If
                fi.Add(fiChild)
            Next
            Return fi
        Else
            Return DMS.FileBrowse(Path, FileExtension, GetFileContent)
        End If
    End Function
    ''' <summary>
    ''' Povratna vrijednost sadži informacije i sadržaj datoteke
    ''' </summary>
    ''' <param name="Path">Path. Ukoliko proslijeđena vrijednost i FileName je nepotpun vraća se jedna ili više datoteka nađenih prema definiciji ulaznih parametara. U slučaju DMS-a Path mora sadržavati i naziv datoteke.</param>
    ''' <param name="FileName">Naziv datoteke. Nije potreban ukoliko u <c>Path</c> naziv datoteke nedostaje ili je u DMS-u</param>
    ''' <returns>Rezultat</returns>
    Public Function FileContent(ByVal Path As String, ByVal FileName As String) As FileInformation
        If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
            Dim sFile As String = ""
            If Path <> "" And FileName <> "" Then
                sFile = Path & "\" & FileName
            ElseIf Path <> "" Then
                sFile = Path
            ElseIf FileName <> "" Then
                sFile = FileName
            End If
            Dim di As New DirectoryInfo(GeneratePath(Path))
            ' FileName acts as a search pattern. Only the first match supplies the metadata, while
            ' the content is read from Path\FileName.
            Dim fiArr() As FileInfo = di.GetFiles(FileName)
            Dim fi As New FileInformation
            If Not fiArr Is Nothing AndAlso fiArr.Length > 0 Then
                Dim ffi As FileInfo = fiArr(0)
                fi.Name = ffi.Name
                fi.Size = ffi.Length
                fi.LastAccess = ffi.LastAccessTime
                fi.CreatedDate = ffi.CreationTime
                fi.LastModified = ffi.LastWriteTime
                fi.FileType = ffi.Extension
                fi.FileLocation = ffi.DirectoryName
                fi.FileContent = ReadFile(GeneratePath(sFile))
                fi.Extension = ffi.Extension
                fi.RelativePath = Path
                Return fi
            Else
                ' Returns Nothing when no file matches, so callers must check before use.
                Return Nothing
            End If
        Else
            Return DMS.FileContent(Path, FileName)
        End If
    End Function

    ''' <summary>
    ''' Funkcija kopira datoteke u clipboard.
    ''' </summary>
    ''' <param name="files">Niz datoteka koje se trebaju kopirati.</param>
    ''' <param name="cut">Rezultati u kojem načinu će ići paste.</param>
    Public Sub CopyFilesToClipboard(ByVal files() As String, Optional ByVal cut As Boolean = False, Optional ByVal CaseId As Long? = Nothing)
        ' Nothing passes silently, and in DMS mode the clipboard is left untouched.
        If files Is Nothing Then Exit Sub
        If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
            ' Paths go on the clipboard unchanged, so they must be full paths for another program
            ' to paste them.
            Dim data As IDataObject = New DataObject(DataFormats.FileDrop, files)
            Dim ms As New MemoryStream(4)
            ' The first byte of the "Preferred DropEffect" stream is 2 for cut and 5 for copy.
            ' Paste_File_To_Directory reads this byte back and rejects any other value, so both
            ' sides must stay in step.
            Dim b() As Byte = {IIf(cut, 2, 5), 0, 0, 0}
            ms.Write(b, 0, b.Length)
            data.SetData("Preferred DropEffect", ms)
            Clipboard.SetDataObject(data)
            For Each strFile In files 'Audit log
                ' One audit entry is written per file, after the clipboard is set.
                AddUserAction(IIf(cut, UserActionType.FILE_CUT, UserActionType.FILE_COPY), strFile, , CaseId)
            Next
        Else
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Provjerava postojanje datoteke <c>FileName</c> na lokaciji <c>Path</c>, dohvaća datoteku te i otvara. Ukoliko je u konfiguraciji podešen DMS tada se datoteka prvo downloada na <see cref="System.IO.Path.GetTempPath()">default Temp folder</see> te se otvara odatle. Nakon zatvaranja datoteka osigurava brisanje datoteke.
    ''' </summary>
    ''' <param name="Path">Putanja. U slučaju DMS-a MORA sadržavati i naziv datoteke. Opcionalno u slučaju FileServer-a.</param>
    ''' <param name="FileName">Naziv datoteke. Nepotreban u slučaju DMS-a i dozvoljeno propustiti u slučaja FileServer-a.</param>
    ''' <param name="OpenProcess">Opisuje dali print osim generiranja također i pokreće proces dokumenta. Opcionalan (default = True)</param>
    ''' <param name="AbsolutePath">Predstavlja indikator dali je <c>Path</c> apsolutan ili relativan s obzirom na root putanju (<see cref="DocumentFolder"/>). Opcionalan (default = False)</param>
    ''' <returns>Rezultat funkcije</returns>
    Public Function Open_Document(ByVal Path As String, ByVal FileName As String, Optional ByVal OpenProcess As Boolean = True, Optional ByVal AbsolutePath As Boolean = False, Optional ByVal [ReadOnly] As Boolean = False, Optional ByVal DocumentPersonId As Long? = Nothing) As String
        Try
            ' An empty FileName returns at once in both file models, without opening or logging.
            If FileName = "" Then Return String.Empty
            ' In DMS mode AbsolutePath and ReadOnly are not used; the file is downloaded to the
            ' temp folder and opened there.
            If AppConfig.FileSystemModel = FileSystemModelType.DMS Then
                Return DMSOpenFile(Path, FileName, OpenProcess)
            End If
            Dim fFile As String = ""
            ' With AbsolutePath the Path argument is ignored and FileName must be a full path.
            If AbsolutePath Then
                fFile = FileName
            Else
                fFile = GeneratePath(Path) & "\" & FileName
            End If
            Dim fi As New FileInfo(fFile)
            If OpenProcess Then
                Select Case UCase(fi.Extension)
                    ' Word templates are opened as files through automation, with form fields
                    ' shaded. Any other type goes to the shell's default action for its extension.
                    Case ".DOT", ".DOTX"
                        Dim oWord
                        oWord = CreateObject("Word.Application")
                        If [ReadOnly] Then
                            oWord.Documents.Open(FileName:=fFile, [ReadOnly]:=True)
                        Else
                            oWord.Documents.Open(FileName:=fFile)
                        End If
                        oWord.ActiveDocument.FormFields.Shaded = True
                        oWord.Visible = True
                        ' This releases the reference without Quit, so Word stays open for the
                        ' user.
                        oWord = Nothing
                    Case Else
                        Process.Start(fFile)
                End Select
                ' Only an actual open is logged. A path lookup with OpenProcess False leaves no
                ' user action.
                AddUserAction(UserActionType.FILE_OPEN, fFile, , DocumentPersonId)
            End If
            ' The path is returned even when nothing is started; GetFileStream relies on this.
            Return fFile
        Catch ex As Exception
            ' Errors are shown to the user here and an empty string is returned, the same result
            ' as an empty FileName.
            Errors.Message(ex, True)
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' U trenutni odabrani direktorij na lokaciji <c>Path</c> u sistemski clipboard kopira dokument <c>Filename</c>.
    ''' </summary>
    ''' <param name="Path">Putanja dokumenta</param>
    ''' <returns>Obavijest da li je kopija datoteke uspješna ili neuspješna</returns>
    Public Function Paste_File_To_Directory(ByVal Path As String, DocumentPersonId As Long?) As Boolean
        Try
            Dim oFileInfo As FileInfo = Nothing
            Dim blnCopy As Boolean = True
            Dim msgBtn As MsgBoxResult
            Dim strNewDocumentName As String = ""
            Dim iPasteFrom As PasteFromType = PasteFromType.CLIPBOARD
            ' When DMS entries are queued and files are on the clipboard, the user picks the
            ' source, and cancelling that dialog pastes nothing. With no file drop on the
            ' clipboard, the queue is used.
            If DMSFileQueue.Count > 0 Then
                If Clipboard.GetDataObject.GetDataPresent(DataFormats.FileDrop) Then
                    Dim f As New frmChoosePasteFrom
                    If f.ShowDialog <> DialogResult.OK Then
                        Return False
                    End If
                    iPasteFrom = f.PasteFrom
                Else
                    iPasteFrom = PasteFromType.DMS
                End If
            End If
            If DMSFileQueue.Count > 0 AndAlso iPasteFrom = PasteFromType.DMS Then
                For Each fc As FileInformation In DMSFileQueue
                    If fc.Cut Then
                        FileMove(fc.FilePath, fc.FileName, Path, fc.FileName, DocumentPersonId)
                    Else
                        FileCopy(fc.FilePath, fc.FileName, Path, fc.FileName, DocumentPersonId)
                    End If
                Next
                ' The queue is cleared only after every entry has been moved or copied. An
                ' exception leaves it intact.
                DMSFileQueue.Clear()
                Return True
            End If
            If Clipboard.GetDataObject.GetDataPresent(DataFormats.FileDrop) Then
                'copy files
                Dim doCopy As IDataObject = Clipboard.GetDataObject()
                Dim xCopy() As String = CType(doCopy.GetData(DataFormats.FileDrop), String())
                ' Only the first byte of the drop-effect stream is read. Any value other than 2 or
                ' 5 ends the paste with False before any file or image is handled.
                Dim iCopy As Integer = CType(doCopy.GetData("Preferred DropEffect", True), MemoryStream).ReadByte()
                Select Case iCopy
                    Case 2
                        'move files
                    Case 5
                        'copy files
                    Case Else
                        Return False
                End Select
                Dim blnCut As Boolean = (iCopy = 2)
                For Each sourceFile As String In xCopy
                    oFileInfo = New FileInfo(sourceFile)
                    Select Case oFileInfo.Attributes And FileAttributes.Directory
                        Case FileAttributes.Directory
                            If Not Paste_File_To_Directory2(sourceFile, Path & "\" & oFileInfo.Name, blnCut, DocumentPersonId) Then Return False
                        Case Else
                            If Not SaveFileToDirectory(oFileInfo, Path, sourceFile, DocumentPersonId) Then Return False
                            ' A cut source file is deleted only after its copy was saved. A failed
                            ' or cancelled save returns before the delete.
                            If blnCut Then System.IO.File.Delete(sourceFile)
                    End Select
                Next
            End If
            ' This is checked after file drops, so a clipboard carrying both file drop and bitmap
            ' data pastes both.
            If Clipboard.GetDataObject.GetDataPresent(DataFormats.Bitmap) Then
                strNewDocumentName = InputBox("Naziv datoteke: ", "Odredite naziv datoteke...")
                If strNewDocumentName = "" Then
                    Return False
                Else
                    blnCopy = True
                    ' The image is always stored as TIFF, and ".tif" is appended to whatever name
                    ' was typed.
                    strNewDocumentName = strNewDocumentName & ".tif"
                    If FileExists(Path, strNewDocumentName) Then
                        msgBtn = MsgBox("Datoteka " & strNewDocumentName & " već postoji. Prebrisati postojeću datoteku?", MsgBoxStyle.YesNo)
                        Select Case msgBtn
                            Case MsgBoxResult.Yes
                                blnCopy = True
                            Case MsgBoxResult.No
                                blnCopy = False
                            Case Else
                                Return False
                        End Select
                    End If
                    If blnCopy Then
                        Dim xImg As Image = Clipboard.GetImage
                        Dim ms As New MemoryStream()
                        xImg.Save(ms, ImageFormat.Tiff)
                        If Not FileUpload(Path, strNewDocumentName, ms.ToArray) Then
                            Return False
                        End If
                    End If
                End If
            End If
            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function
    Private Function Paste_File_To_Directory2(ByVal SourceDirectory As String, ByVal TargetDirectory As String, Optional ByVal Cut As Boolean = False, Optional ByVal DocumentPersonId As Long? = Nothing) As Boolean
        Try
            ' TargetDirectory is resolved against the document root through CreateDirectory with
            ' an empty name.
            If Not DirectoryExists(TargetDirectory) Then CreateDirectory(DocumentPersonId, TargetDirectory, "")
            'First copy files...
            For Each f In System.IO.Directory.GetFiles(SourceDirectory)
                If Not SaveFileToDirectory(New FileInfo(f), TargetDirectory, f, DocumentPersonId) Then Return False
                ' Cut removes each source file after it is saved; the source folders themselves
                ' stay, emptied.
                If Cut Then System.IO.File.Delete(f)
            Next
            'Now, the directories...
            For Each d In System.IO.Directory.GetDirectories(SourceDirectory)
                Dim di As New DirectoryInfo(d)
                If Not Paste_File_To_Directory2(d, TargetDirectory & "\" & di.Name, Cut, DocumentPersonId) Then Return False
            Next
            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function
    Private Function SaveFileToDirectory(ByVal FI As FileInfo, ByVal Path As String, ByVal FileName As String, ByVal CaseId As Long?) As Boolean
        Try
            If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                Dim sTarget As String = ""
                sTarget = MakePathString(Path, FI.Name)
                ' This may prompt the user when the target exists; an empty result means
                ' cancelled.
                sTarget = CheckFileExistance(sTarget, FI.Name)
                If sTarget = "" Then Return False
                ' Overwrite is allowed here because any conflict was already settled in
                ' CheckFileExistance.
                System.IO.File.Copy(FileName, sTarget, True)
                AddUserAction(UserActionType.FILE_SAVE, FileName & " -> " & sTarget)
            Else
                ' The DMS branch uploads directly, without an existence check or prompt.
                If Not DMS.FileUpload(Path, FI.Name, ReadFile(FI.FullName)) Then Return False
            End If
            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Snimanje proslijeđene datoteke u zadani direktorij. Ukoliko lokacija na koju se podatak snima veće postojili također nastavak snimanja ovisi o tome što je podešeno u File model-u. Ukoliko je podešen file sistem, snimanje će bit pokrenuto na dogovor sa korisnikom (alert). Ukoliko je u konfiguraciji fajl modela podešen DMS snimanje se pokreće direktno i ako datoteka postoji dobija nastavak u formi "_{1 .. X}".
    ''' </summary>
    ''' <param name="bytes">Binarni zapis datoteke</param>
    ''' <param name="Path">Putanja</param>
    ''' <param name="FileName">Naziv datoteke</param>
    ''' <param name="CaseId">Id predmeta. Informacija služi za logiranje</param>
    ''' <param name="Overwrite">Prebrisati datoteku</param>
    ''' <returns>Rezultat</returns>
    Public Function SaveFileToDirectory(ByVal bytes() As Byte, ByVal Path As String, ByVal FileName As String, ByVal CaseId As Long?, Optional ByVal Overwrite As Boolean = False) As String
        ' The function is declared As String, so each Return True or False yields "True" or
        ' "False". SaveFile tests for CStr(False) and for the empty string to detect failure.
        Try
            Dim sTarget As String = ""
            If AppConfig.FileSystemModel = FileSystemModelType.DMS Then
                If Overwrite Then sTarget = System.IO.Path.Combine(Path, FileName) Else sTarget = DMSCheckFileExistance(Path, FileName)
                If sTarget = "" Then Return False
                If Not FileUpload("", sTarget, bytes) Then Return False
            Else
                sTarget = MakePathString(Path, FileName)
                If Not Overwrite Then sTarget = CheckFileExistance(sTarget, FileName)
                If sTarget = "" Then Return False
                ' SaveFileStream receives the full path from MakePathString, since it does not go
                ' through GeneratePath.
                If Not SaveFileStream(sTarget, bytes, CaseId) Then Return False
            End If
            Return True
        Catch ex As Exception
            Errors.Message(ex, True)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Snimanje streama u datoteku
    ''' </summary>
    ''' <param name="Filename">Naziv datoteke</param>
    ''' <param name="Content">Binarni zapis datoteke</param>
    ''' <param name="CaseId">ID predmeta sa kojim je povezana datoteka</param>
    ''' <returns>Rezultat</returns>
    Public Function SaveFileStream(ByVal Filename As String, ByVal Content() As Byte, ByVal CaseId As Long?) As Boolean
        Dim fsFileStream As FileStream = Nothing
        Try
            ' FileMode.Create truncates an existing file, and Filename must already be a full
            ' path.
            fsFileStream = File.Open(Filename, FileMode.Create, FileAccess.Write)
            Dim nLen As Integer = Content.Length
            fsFileStream.Write(Content, 0, nLen)
            fsFileStream.Flush()
            fsFileStream.Close()
            fsFileStream.Dispose()
            Return True
        Catch ex2 As UnauthorizedAccessException
            Throw New Exception("", ex2)
        Catch ex As Exception
            Throw New Exception("", ex)
        Finally
            If fsFileStream IsNot Nothing Then
                fsFileStream.Close()
            End If
        End Try
    End Function
    Public Function DMSCheckFileExistance(ByVal TargetPath As String, ByVal FileName As String) As String
        ' A free name comes back as TargetPath combined with FileName and is later uploaded with
        ' an empty folder argument, so it must carry the whole DMS path.
        If Not FileExists(TargetPath, FileName) Then Return Path.Combine(TargetPath, FileName)
        Dim FileEx As String = ""
        Dim n = InStrRev(FileName, ".")
        If n > 0 Then FileEx = Mid(FileName, n + 1)
        Dim f As New frmFileReplace
        f.FileName = FileName
        If f.ShowDialog <> DialogResult.OK Then Return String.Empty
        Select Case f.FileAction
            Case FileCopyActionType.NONE
                Return String.Empty
            Case FileCopyActionType.REINDEX
                Dim index As Integer = 0
                Dim sNewFileName As String = ""
                Dim baseName As String = FileName
                If n > 0 Then baseName = Mid(FileName, 1, n - 1)
                ' This is the same reindexing as CheckFileExistance but checked through
                ' FileExists, so it follows the configured file model. "Offer.doc" becomes
                ' "Offer1.doc", then "Offer2.doc".
                Do
                    index += 1
                    sNewFileName = baseName & Trim(index.ToString) & "." & FileEx
                Loop While FileExists(TargetPath, sNewFileName)
                Return Path.Combine(TargetPath, sNewFileName)
            Case FileCopyActionType.NEW_NAME
                ' frmFileReplace returns the user's new name through the same FileName property it
                ' was given.
                Dim sFileName As String = f.FileName
                Return Path.Combine(TargetPath, sFileName)
            Case Else
                Return f.FileName
        End Select
    End Function
    Public Function DMSUploadFile(ByVal SourceFile As String, ByVal DestinationPath As String, DestinationFile As String) As Boolean
        Dim orgSourceFile As New FileInfo(SourceFile)
        Dim TargetFileName As String = DMSCheckFileExistance(DestinationPath, DestinationFile)
        If TargetFileName = "" Then
            Return False
        Else
            Return FileUpload("", TargetFileName, System.IO.File.ReadAllBytes(SourceFile))
        End If
    End Function
    ''' <summary>
    ''' Provjerava postojanje datoteke <c>Fullname</c> na datotečnom sustavu. Ukoliko datoteka postoji korisnik bira novi naziv, reindeksiranje ili odustajanje.
    ''' </summary>
    ''' <param name="FullName">Puna putanja datoteke sa nazivom datoteke</param>
    ''' <param name="FileName">Naziv datoteke</param>
    ''' <returns>Rezultat provjere</returns>
    Public Function CheckFileExistance(ByVal FullName As String, ByVal FileName As String) As String
        If Not File.Exists(FullName) Then Return FullName
        Dim FileEx As String = ""
        Dim n = InStrRev(FullName, ".")
        If n > 0 Then FileEx = Mid(FullName, n + 1)

        Dim f As New frmFileReplace
        f.FileName = FileName
        ' Closing the dialog without OK counts as cancel, and callers treat an empty result as "do
        ' not save".
        If f.ShowDialog <> DialogResult.OK Then Return String.Empty
        Select Case f.FileAction
            Case FileCopyActionType.NONE
                Return String.Empty
            Case FileCopyActionType.REINDEX
                Dim index As Integer = 0
                Dim sNewFileName As String = ""
                Dim NewFileName As String = FullName
                If n > 0 Then
                    NewFileName = Mid(FullName, 1, n - 1)
                End If
                ' Tries the base name plus 1, 2 and so on, with no separator, until a free name is
                ' found. "D:\Docs\Offer.doc" becomes "D:\Docs\Offer1.doc" when that does not
                ' exist.
                Do
                    index += 1
                    sNewFileName = NewFileName & Trim(index.ToString) & "." & FileEx
                Loop While File.Exists(sNewFileName)
                Return sNewFileName
            Case FileCopyActionType.NEW_NAME
                Dim sFileName As String = f.FileName
                ' This assumes FullName ends with FileName: the last Len(FileName) characters are
                ' replaced by the user's name. "D:\Docs\Sales\Offer.doc" with "Offer.doc" and new
                ' name "Offer_v2.doc" gives "D:\Docs\Sales\Offer_v2.doc".
                sFileName = Mid(FullName, 1, Len(FullName) - Len(FileName)) & sFileName
                Return sFileName
            Case Else
                Return f.FileName
        End Select
    End Function
    ''' <summary>
    ''' Preuzimanje skeniranih dokumenata.
    ''' </summary>
    ''' <param name="Path">Putanja skeniranog dokumenta</param>
    ''' <returns>Uspješnost preuzimanja dokumenta</returns>
    Public Function Scan_Files(ByVal Path As String) As Boolean
        'Configuracija fileservera...
        MsgBox("TO DO...... SCAN!!!")
    End Function
    ''' <summary>
    ''' Pronalazi najveći mogući dozvoljeni prozor a kojem mogu stati sav sadržaj slike. Priom, održuje odnos širine i visine slike.
    ''' </summary>
    ''' <param name="img">Slika</param>
    ''' <param name="width">Širina osnovnog prozora</param>
    ''' <param name="height">Visina osnovnog prozora</param>
    ''' <returns>Default veličina prozora</returns>
    Private Function SizeOfImage(ByVal img As Image, ByVal width As Integer, ByVal height As Integer) As Size
        If img.Width <= width AndAlso img.Height <= height Then
            Return New Size(img.Width, img.Height)
        Else
            Dim nWidth, nHeight As Integer
            ' Scales by the larger overshoot. A 1600x900 image in an 800x600 window gives ratios 2
            ' and 1.5, so the result is 800x450. Images that already fit are never enlarged.
            If (img.Width / width) > (img.Height / height) Then
                nWidth = width
                nHeight = img.Height / (img.Width / width)
            Else
                nWidth = img.Width / (img.Height / height)
                nHeight = height
            End If
            Return New Size(nWidth, nHeight)
        End If
    End Function
    ''' <summary>
    ''' Kreira predložak ili novi dokument u zadanom direktorijumu
    ''' </summary>
    ''' <param name="path">Direktorij u kojem se dokument kreira</param>
    ''' <param name="document"></param>
    ''' <returns>Ime novog dokumenta</returns>
    Public Function New_Document(ByVal path As String, ByVal document As DocumentFileType) As String
        Try
            Dim fExt As String = ""
            Dim fText As String = ""
            Dim CaptionTitle As String = ""
            Select Case document
                Case DocumentFileType.Template
                    fExt = ".DOT"
                    fText = "Novi predložak"
                    CaptionTitle = "Upišite naziv predloška"
                Case DocumentFileType.Document
                    fExt = ".DOC"
                    fText = "Novi dokument"
                    CaptionTitle = "Upišite naziv dokumenta"
            End Select
            Dim sFileName As String = ""
            Dim fFile As String = ""
            ' Asks again until the name is free; an empty input ends with Nothing.
            Do
                sFileName = CustomInputBox(CaptionTitle, fText, sFileName)
                If sFileName = "" Then Return Nothing
                fFile = ""
                ' The extension is appended unless the last four characters already match it in
                ' any case. "Offer" becomes "Offer.DOC", and "offer.doc" is kept.
                If UCase(Right(sFileName, 4)) <> UCase(fExt) Then sFileName = sFileName & fExt
                fFile = sFileName
                If Not FileExists(path, sFileName) Then Exit Do
                MsgBox("Datoteka već postoji!", MsgBoxStyle.Critical)
            Loop
            sFileName = GeneratePath(path) & "\" & sFileName
            '------------------------------------------------------------------------------------------
            Dim newDoc, oDoc
            newDoc = CreateObject("Word.Application")
            oDoc = newDoc.Documents.Add("")
            oDoc.SaveAs(sFileName)
            oDoc.Close()
            ' Word is quit once the blank file is saved, unlike Open_Document, which leaves Word
            ' running.
            newDoc.Quit()
            newDoc = Nothing
            '------------------------------------------------------------------------------------------
            AddUserAction(UserActionType.FILE_CREATE, sFileName)
            ' Returns only the file name, while the full path is logged.
            Return fFile
        Catch ex As Exception
            Errors.Message(ex, True)
            Return Nothing
        End Try
    End Function

    Public Function AttachNewDocumentProcess(ByVal DocumentPersonId As Integer?, ByVal sFileName As String, Optional ByVal OpenProcess As Boolean = True, Optional ByVal AbsolutePath As Boolean = False) As String
        Try
            ' Without a person id nothing is opened and an empty string comes back.
            If DocumentPersonId Is Nothing Then Return String.Empty
            Return Open_Document("", sFileName, OpenProcess, AbsolutePath, False, DocumentPersonId)
        Catch ex As Exception
            Errors.Message(ex, True)
            Return String.Empty
        End Try
    End Function
    Public Function GetNewDocumentName(ByVal CaseId As Integer?, ByVal TemplateName As String, ByVal cIspis As PrintClass, Optional ByVal DocumentName As String = "", Optional ByRef ReturnDocumentName As String = "", Optional ByRef ShortPath As String = "") As String
        Try
            'Otvaranje grupe dokumenata ukoliko je POV-JE vezan za predmete
            Dim strPath As String = ""
            Dim strFile As String = ""
            Dim strExt As String = ".doc"
            Dim strCaseId As Boolean = True
            ' Only the CASE group gets a subfolder, "CASE\" plus the document's file_path. Every
            ' other group uses the root folder.
            Select Case cIspis.DocumentGroup
                Case DocumentGrupaType.CASE
                    ' CaseId.Value throws when CaseId is Nothing for a CASE group; the catch
                    ' reports it and the function returns an empty string.
                    strPath = ObdaBex.Functions.Functions.DBNullStr(Common.GetSingleValue("SELECT file_path FROM document WHERE id=@id", New ObdaBex.Database.DatabaseLayerParameter() {New ObdaBex.Database.DatabaseLayerParameter("@id", ObdaBex.Database.Types.DatabaseLayerDBType.Number) With {.Value = CaseId.Value}}))
                    strPath = "CASE\" & Trim(strPath)
                    strCaseId = False
            End Select
            ShortPath = strPath
            If Not DirectoryExists(strPath) Then CreateDirectory(CaseId, "", strPath)
            If Trim(DocumentName) = "" Then
                strFile = New FileInfo(TemplateName).Name.Replace(".dotx", "").Replace(".DOTX", "").Replace(".dot", "").Replace(".DOT", "")
            Else
                strFile = DocumentName
            End If
            If strFile.ToUpper().Contains(".DOTX") OrElse (Trim(DocumentName) = "" AndAlso TemplateName.ToUpper().Contains(".DOTX")) Then strExt = ".DOCX"
            Dim sIdent As String = ""
            Dim iIndent As Integer = 0
            If iIndent = 0 Then
                Dim nIdent As Long
                Dim _found As Boolean = False
                ' Numbering starts at 1 for the CASE group and at 0 otherwise, where 0 adds no
                ' digit. Template "Offer" gives "Offer1.doc", "Offer2.doc" in a case folder, and
                ' "Offer.doc", "Offer1.doc" elsewhere.
                If strCaseId Then nIdent = -1 Else nIdent = 0
                _found = False
                Do While Not _found
                    nIdent += 1
                    ' The candidate always ends in ".doc"; strExt only affects the DMS temp file
                    ' name.
                    sIdent = strFile & IIf(nIdent = 0, "", nIdent.ToString) & ".doc"
                    If Not FileExists(strPath, sIdent) Then
                        _found = True
                    End If
                Loop
                ReturnDocumentName = sIdent
                'Ovo se koristi u slučaju da je DMS
                If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                    Return GeneratePath(Path.Combine(strPath, sIdent))
                Else
                    Return Path.Combine(GetTempPath(), Guid.NewGuid.ToString & strExt.ToLower)
                End If
            Else
                'Ovo se koristi u slučaje da se ne koristi CaseId
                ReturnDocumentName = strFile & "_" & Format(Now, "ddMMyyyy_HHmmss") & ".doc"
                'Ovo se koristi u slučaju da je DMS
                If AppConfig.FileSystemModel = FileSystemModelType.FILESYSTEM Then
                    Return GeneratePath(Path.Combine(strPath, strFile & "_" & Format(Now, "ddMMyyyy_HHmmss") & ".doc"))
                Else
                    Return Path.Combine(GetTempPath(), Guid.NewGuid.ToString & strExt.ToLower)
                End If
            End If
        Catch ex As Exception
            Errors.Message(ex, True)
            Return String.Empty
        End Try
    End Function
    ''' <summary>
    ''' Snima proslijeđeni tok podataka u fajl na specificiranu putanju
    ''' </summary>
    ''' <param name="FileStream"><c>MemoryStream</c> objekat</param>
    ''' <param name="Type">Vrsta (možda kategorija) datoteke</param>
    ''' <returns>ID novouzite datoteke ukoliko je akcija bila uspješna (u tabeli <c>Files</c>). U suprotnom, vraća <c>Nothiung</c></returns>
    Public Function SaveFile(ByVal FileStream As MemoryStream, ByVal Type As FileType, Optional ByVal LocalPath As String = "", Optional ByVal FileName As String = "", Optional ByVal Overwrite As Boolean = False) As Long?
        Try
            If FileStream Is Nothing Then Return Nothing
            Dim DefaultPath As String = ""
            Dim DefaultExt As String = ""
            Select Case Type
                Case FileType.EMAIL
                    DefaultPath = "EMAIL"
                    DefaultExt = "XML"
                Case FileType.VoIP
                    DefaultPath = "RECORDED"
                    DefaultExt = "WAV"
                Case FileType.CUSTOM
                    DefaultPath = LocalPath
            End Select
            Dim newFileName As String = Guid.NewGuid.ToString & "." & DefaultExt
            If FileName <> "" Then
                newFileName = FileName
                If InStr(newFileName, ".") > 0 Then
                    ' The extension becomes at most three characters after the first dot:
                    ' "call.wav" gives "wav", and "scan.jpeg" gives "jpe".
                    DefaultExt = Mid(newFileName, InStr(newFileName, ".") + 1, 3)
                End If
            End If
            'Pisanje datoteke u streamu....
            Dim bin() As Byte
            ' The buffer is sized to the whole stream length but filled from the current position.
            ' The stream must therefore sit at its start, or the tail of the buffer stays zero.
            ReDim bin(FileStream.Length - 1)
            FileStream.Read(bin, 0, FileStream.Length)
            Dim sSaved As String = SaveFileToDirectory(bin, DefaultPath, newFileName, Nothing, Overwrite)
            If sSaved = "" OrElse sSaved = CStr(False) Then Return Nothing
            ' With Overwrite the file is written, but no row is inserted into Files and Nothing is
            ' returned, the same value as a failure.
            If Overwrite Then Return Nothing
            'Snimanje u tabelu FileS...
            Dim sSql = "DECLARE @ids TABLE(id BIGINT) INSERT INTO Files (file_name, file_type) "
            sSql &= " OUTPUT INSERTED.id INTO @ids VALUES (@file_name, @file_type) SELECT TOP 1 @param_out=id FROM @ids; "
            Dim cParams As DatabaseLayerParameter() = Nothing
            ' The stored name is relative to the document root, for example "EMAIL\<guid>.XML",
            ' not a full path.
            AddDabaseLayerParameter(cParams, "file_name", DatabaseLayerDBType.String, Path.Combine(DefaultPath, newFileName))
            AddDabaseLayerParameter(cParams, "file_type", DatabaseLayerDBType.String, DefaultExt)
            Dim p = AddDabaseLayerParameter(cParams, "param_out", DatabaseLayerDBType.Number, Nothing)
            p.Direction = ParameterDirection.Output
            Common.ExecuteSQL(sSql, cParams)
            Dim FileId As Long = p.Value
            Return FileId
        Catch ex As Exception
            Errors.Message(ex, True)
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Vraća putanju do direktorija u zavisnosti od tipa snimane datoteke
    ''' </summary>
    ''' <param name="RecordingPath">Tip "kategorije" datoteke</param>
    ''' <returns>Putanja</returns>
    Public Function GetLocalRecordingPath(ByVal RecordingPath As RecordingPathType, Optional ByRef FileName As String = "") As String
        ' FileName is ByRef, so a generated GUID name is passed back to the caller.
        If FileName = "" Then FileName = Guid.NewGuid.ToString & ".wav"
        Dim cFilePath = GetTempPath()
        Dim subDir As RecordingPathType = RecordingPathType.RECORDED
        Select Case RecordingPath
            ' All three accepted types land in the same RECORDED subfolder of the temp folder; any
            ' other type returns Nothing.
            Case RecordingPathType.LOCAL, RecordingPathType.RECORDED, RecordingPathType.CUSTOM
                cFilePath = Path.Combine(cFilePath, subDir.ToString)
                If Not Directory.Exists(cFilePath) Then
                    Directory.CreateDirectory(cFilePath)
                End If
                cFilePath = Path.Combine(cFilePath, FileName)
                Return cFilePath
            Case Else
                Return Nothing
        End Select
    End Function
    Public Function DMSOpenFile(ByVal FilePath As String, ByVal FileName As String, Optional ByVal OpenProcess As Boolean = True) As String
        Try
            Dim sFilePath As String = Path.Combine(FilePath, FileName)
            Dim dmsFileDescription As FileInformation = FileContent(FilePath, FileName)
            Dim tempFolder = GetTempPath()
            Dim tempFileName = ""
            Dim i As Integer = 0
            ' The temp copy always carries a number starting at 1. "Offer.doc" is written as
            ' "Offer1.doc" in the temp folder, or with the next number not already there.
            Do
                i += 1
                tempFileName = Mid(dmsFileDescription.Name, 1, Len(dmsFileDescription.Name) - Len(dmsFileDescription.Extension)) & Trim(i.ToString) & dmsFileDescription.Extension
            Loop While File.Exists(Path.Combine(tempFolder, tempFileName))
            Dim tempFilePath = Path.Combine(tempFolder, tempFileName)
            System.IO.File.WriteAllBytes(tempFilePath, dmsFileDescription.FileContent)
            Dim fileProto As New FilePrototypeViewModel("", tempFilePath)
            fileProto.DMSFilePath = FilePath
            fileProto.DMSFileName = FileName
            ' The temp copy is queued with its DMS folder and name before it is opened, keeping
            ' the link from the local file back to its DMS source.
            DMSWatcherFileQueue.Add(fileProto, Nothing, Nothing, Nothing)
            If OpenProcess Then
                Select Case UCase(dmsFileDescription.Extension)
                    Case ".DOT", ".DOTX"
                        Dim oWord
                        oWord = CreateObject("Word.Application")
                        oWord.Documents.Open(FileName:=tempFilePath)
                        oWord.ActiveDocument.FormFields.Shaded = True
                        oWord.Visible = True
                        oWord = Nothing
                    Case Else
                        Process.Start(tempFilePath)
                End Select
            End If
            Return tempFilePath
        Catch ex As Exception
            Errors.Message(ex, True)
            Return String.Empty
        End Try
    End Function
    Public Function GetFileStream(ByVal FilePath As String, ByVal FileName As String) As MemoryStream
        ' With OpenProcess False this only resolves a path. On a file server that is the full
        ' path; in DMS mode it is a downloaded temp copy that is also queued for the watcher.
        Dim strFilePath As String = Open_Document(FilePath, FileName, False)
        ' An empty path, from a failed open or an empty FileName, returns Nothing.
        If strFilePath = "" Then Return Nothing
        Dim fs As FileStream = File.OpenRead(strFilePath)
        Dim m As MemoryStream = New MemoryStream()
        ' CopyTo leaves the MemoryStream positioned at its end. A caller must reset Position
        ' before reading it, and SaveFile reads from the current position.
        fs.CopyTo(m)
        fs.Close()
        Return m
    End Function
End Module
End Namespace
