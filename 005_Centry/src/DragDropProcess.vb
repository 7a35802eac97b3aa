Imports System.IO
Imports System.Runtime.InteropServices

''' <summary>
''' Takes files dropped on a control and raises DroppedByteArrayAvailable with the file name and
''' content of each. Files from the file system come as FileDrop; a mail or an attachment dragged
''' out of Outlook comes as a virtual file: FileGroupDescriptor(W) names it and FileContents, at
''' the same index, holds it in memory, as a stream or as a storage (a whole .msg).
''' </summary>
Public Class DragDropProcess

    Public Event DroppedByteArrayAvailable As DroppedByteArrayAvailableHandler

    Private WithEvents Target As Control

    Public Sub New(Target As Control)
        Me.Target = Target
        Target.AllowDrop = True
    End Sub

    Private Shared Function CanDrop(data As IDataObject) As Boolean
        Return data.GetDataPresent(DataFormats.FileDrop) OrElse data.GetDataPresent("FileGroupDescriptorW") OrElse data.GetDataPresent("FileGroupDescriptor")
    End Function

    Private Sub Target_DragEnter(sender As Object, e As DragEventArgs) Handles Target.DragEnter, Target.DragOver
        e.Effect = If(CanDrop(e.Data), DragDropEffects.Copy, DragDropEffects.None)
    End Sub

    Private Sub Target_DragDrop(sender As Object, e As DragEventArgs) Handles Target.DragDrop
        Try
            ProcessDrop(e.Data)
        Catch ex As Exception
            Errors.Message(ex, True)
        End Try
    End Sub

    ''' <summary>
    ''' Raises DroppedByteArrayAvailable once per dropped file (folders are skipped); the name
    ''' handed on is the bare file name.
    ''' </summary>
    Public Sub ProcessDrop(data As IDataObject)
        If data.GetDataPresent(DataFormats.FileDrop) Then
            For Each sFile As String In CType(data.GetData(DataFormats.FileDrop), String())
                If File.Exists(sFile) Then RaiseEvent DroppedByteArrayAvailable(Me, Path.GetFileName(sFile), File.ReadAllBytes(sFile))
            Next
            Exit Sub
        End If
        Dim names As List(Of String) = FileGroupNames(data)
        For i As Integer = 0 To names.Count - 1
            Dim bytes As Byte() = FileContents(data, i)
            If bytes IsNot Nothing Then RaiseEvent DroppedByteArrayAvailable(Me, names(i), bytes)
        Next
    End Sub

    ''' <summary>
    ''' The file names of FILEGROUPDESCRIPTOR(W): a count, then one FILEDESCRIPTOR per file
    ''' (592 bytes in the Unicode form, 332 in the ANSI one) whose name starts at byte 72.
    ''' </summary>
    Friend Shared Function FileGroupNames(data As IDataObject) As List(Of String)
        Dim names As New List(Of String)
        Dim unicode As Boolean = data.GetDataPresent("FileGroupDescriptorW")
        Dim ms As Stream = TryCast(data.GetData(If(unicode, "FileGroupDescriptorW", "FileGroupDescriptor")), Stream)
        If ms Is Nothing Then Return names
        Dim raw As Byte()
        Using buffer As New MemoryStream
            ms.CopyTo(buffer)
            raw = buffer.ToArray
        End Using
        Dim size As Integer = If(unicode, 592, 332)
        Dim count As Integer = BitConverter.ToInt32(raw, 0)
        For i As Integer = 0 To count - 1
            Dim start As Integer = 4 + i * size + 72
            Dim sName As String
            If unicode Then
                sName = System.Text.Encoding.Unicode.GetString(raw, start, 520)
            Else
                sName = System.Text.Encoding.Default.GetString(raw, start, 260)
            End If
            names.Add(sName.Substring(0, If(sName.IndexOf(ChrW(0)) >= 0, sName.IndexOf(ChrW(0)), sName.Length)))
        Next
        Return names
    End Function

    ''' <summary>
    ''' The content of the virtual file at Index, asked of the COM data object with that index.
    ''' Where the data object has no COM side (Mono's throws NotImplementedException) only the
    ''' first one can be asked for, through GetData.
    ''' </summary>
    Private Shared Function FileContents(data As IDataObject, Index As Integer) As Byte()
        Dim com As ComTypes.IDataObject = TryCast(data, ComTypes.IDataObject)
        If com IsNot Nothing Then
            Try
                Return ComFileContents(com, Index)
            Catch ex As NotImplementedException
            End Try
        End If
        Dim st As Stream = If(Index = 0, TryCast(data.GetData("FileContents"), Stream), Nothing)
        If st Is Nothing Then Return Nothing
        Using buffer As New MemoryStream
            st.CopyTo(buffer)
            Return buffer.ToArray
        End Using
    End Function

    Private Shared Function ComFileContents(com As ComTypes.IDataObject, Index As Integer) As Byte()
        Dim fmt As New ComTypes.FORMATETC
        fmt.cfFormat = BitConverter.ToInt16(BitConverter.GetBytes(DataFormats.GetFormat("FileContents").Id), 0)
        fmt.dwAspect = ComTypes.DVASPECT.DVASPECT_CONTENT
        fmt.lindex = Index
        fmt.tymed = ComTypes.TYMED.TYMED_HGLOBAL Or ComTypes.TYMED.TYMED_ISTREAM Or ComTypes.TYMED.TYMED_ISTORAGE
        Dim medium As ComTypes.STGMEDIUM
        com.GetData(fmt, medium)
        Try
            Select Case medium.tymed
                Case ComTypes.TYMED.TYMED_HGLOBAL
                    Dim size As Integer = NativeMethods.GlobalSize(medium.unionmember).ToInt32
                    Dim bytes(size - 1) As Byte
                    Marshal.Copy(NativeMethods.GlobalLock(medium.unionmember), bytes, 0, size)
                    NativeMethods.GlobalUnlock(medium.unionmember)
                    Return bytes
                Case ComTypes.TYMED.TYMED_ISTREAM
                    Return StreamBytes(CType(Marshal.GetObjectForIUnknown(medium.unionmember), NativeMethods.IStream))
                Case ComTypes.TYMED.TYMED_ISTORAGE
                    Return StorageBytes(CType(Marshal.GetObjectForIUnknown(medium.unionmember), NativeMethods.IStorage))
            End Select
            Return Nothing
        Finally
            NativeMethods.ReleaseStgMedium(medium)
        End Try
    End Function

    Private Shared Function StreamBytes(stream As NativeMethods.IStream) As Byte()
        Dim stat As New ComTypes.STATSTG
        stream.Stat(stat, NativeMethods.STATFLAG_NONAME)
        Dim bytes(CInt(stat.cbSize) - 1) As Byte
        stream.Read(bytes, bytes.Length, IntPtr.Zero)
        Return bytes
    End Function

    ''' <summary>
    ''' A storage (an Outlook .msg) is copied into a new compound file kept in memory, whose
    ''' bytes are the .msg file.
    ''' </summary>
    Private Shared Function StorageBytes(storage As NativeMethods.IStorage) As Byte()
        Dim lockBytes As NativeMethods.ILockBytes = NativeMethods.CreateILockBytesOnHGlobal(IntPtr.Zero, True)
        Dim copy As NativeMethods.IStorage = NativeMethods.StgCreateDocfileOnILockBytes(lockBytes, NativeMethods.STGM_CREATE Or NativeMethods.STGM_READWRITE Or NativeMethods.STGM_SHARE_EXCLUSIVE, 0)
        storage.CopyTo(0, IntPtr.Zero, IntPtr.Zero, copy)
        lockBytes.Flush()
        copy.Commit(0)
        Dim stat As New ComTypes.STATSTG
        lockBytes.Stat(stat, NativeMethods.STATFLAG_NONAME)
        Dim bytes(CInt(stat.cbSize) - 1) As Byte
        lockBytes.ReadAt(0, bytes, bytes.Length, IntPtr.Zero)
        Marshal.ReleaseComObject(copy)
        Marshal.ReleaseComObject(lockBytes)
        Return bytes
    End Function

End Class
