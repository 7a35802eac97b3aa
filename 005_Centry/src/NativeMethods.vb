Imports System.Runtime.InteropServices

''' <summary>
''' The COM interfaces and calls of Windows that DragDropProcess reads a dropped virtual file
''' (an Outlook mail or attachment) with: the dropped content comes as a stream or as a
''' structured storage (.msg), which is copied into memory on an ILockBytes to be read out.
''' Only the vtable slots up to the last one called are declared.
''' </summary>
Friend NotInheritable Class NativeMethods

    ''' <summary>
    ''' The constructor is private so that the class only holds shared declarations and nested
    ''' interfaces.
    ''' </summary>
    Private Sub New()
    End Sub

    ''' <summary>
    ''' With InterfaceIsIUnknown each member is called by its position after the three IUnknown
    ''' slots. The members must stay in this order and none may be removed, even those never called,
    ''' or later calls reach the wrong method.
    ''' </summary>
    <ComImport, Guid("0000000c-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Friend Interface IStream
        ''' <summary>
        ''' SizeParamIndex:=1 tells the marshaler that cb gives the array length, and a zero pcbRead
        ''' asks for no count of the bytes read.
        ''' </summary>
        Sub Read(<Out, MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=1)> pv As Byte(), cb As Integer, pcbRead As IntPtr)
        Sub Write(<MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=1)> pv As Byte(), cb As Integer, pcbWritten As IntPtr)
        Sub Seek(dlibMove As Long, dwOrigin As Integer, plibNewPosition As IntPtr)
        Sub SetSize(libNewSize As Long)
        Sub CopyTo(pstm As IStream, cb As Long, pcbRead As IntPtr, pcbWritten As IntPtr)
        Sub Commit(grfCommitFlags As Integer)
        Sub Revert()
        Sub LockRegion(libOffset As Long, cb As Long, dwLockType As Integer)
        Sub UnlockRegion(libOffset As Long, cb As Long, dwLockType As Integer)
        ''' <summary>
        ''' With STATFLAG_NONAME no name string is allocated, and cbSize is the value the callers
        ''' size their buffers by.
        ''' </summary>
        Sub Stat(ByRef pstatstg As ComTypes.STATSTG, grfStatFlag As Integer)
    End Interface

    <ComImport, Guid("0000000b-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Friend Interface IStorage
        Function CreateStream(<MarshalAs(UnmanagedType.LPWStr)> pwcsName As String, grfMode As Integer, reserved1 As Integer, reserved2 As Integer) As IStream
        Function OpenStream(<MarshalAs(UnmanagedType.LPWStr)> pwcsName As String, reserved1 As IntPtr, grfMode As Integer, reserved2 As Integer) As IStream
        Function CreateStorage(<MarshalAs(UnmanagedType.LPWStr)> pwcsName As String, grfMode As Integer, reserved1 As Integer, reserved2 As Integer) As IStorage
        Function OpenStorage(<MarshalAs(UnmanagedType.LPWStr)> pwcsName As String, pstgPriority As IStorage, grfMode As Integer, snbExclude As IntPtr, reserved As Integer) As IStorage
        ''' <summary>
        ''' Zero exclusions and null pointers copy every element of the storage into pstgDest.
        ''' </summary>
        Sub CopyTo(ciidExclude As Integer, rgiidExclude As IntPtr, snbExclude As IntPtr, pstgDest As IStorage)
        Sub MoveElementTo(<MarshalAs(UnmanagedType.LPWStr)> pwcsName As String, pstgDest As IStorage, <MarshalAs(UnmanagedType.LPWStr)> pwcsNewName As String, grfFlags As Integer)
        Sub Commit(grfCommitFlags As Integer)
    End Interface

    <ComImport, Guid("0000000a-0000-0000-C000-000000000046"), InterfaceType(ComInterfaceType.InterfaceIsIUnknown)>
    Friend Interface ILockBytes
        ''' <summary>
        ''' ulOffset is counted from the start of the byte array, so StorageBytes reads from 0 to
        ''' get the whole compound file.
        ''' </summary>
        Sub ReadAt(ulOffset As Long, <Out, MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=2)> pv As Byte(), cb As Integer, pcbRead As IntPtr)
        Sub WriteAt(ulOffset As Long, <MarshalAs(UnmanagedType.LPArray, SizeParamIndex:=2)> pv As Byte(), cb As Integer, pcbWritten As IntPtr)
        Sub Flush()
        Sub SetSize(cb As Long)
        Sub LockRegion(libOffset As Long, cb As Long, dwLockType As Integer)
        Sub UnlockRegion(libOffset As Long, cb As Long, dwLockType As Integer)
        Sub Stat(ByRef pstatstg As ComTypes.STATSTG, grfStatFlag As Integer)
    End Interface

    ''' <summary>
    ''' StorageBytes combines these with Or to create a new, writable, unshared docfile on the lock
    ''' bytes.
    ''' </summary>
    Friend Const STGM_READWRITE As Integer = &H2
    Friend Const STGM_SHARE_EXCLUSIVE As Integer = &H10
    Friend Const STGM_CREATE As Integer = &H1000
    Friend Const STATFLAG_NONAME As Integer = 1

    ''' <summary>
    ''' PreserveSig:=False turns a failing HRESULT into an exception and returns the out interface
    ''' as the result. With a zero hGlobal and fDeleteOnRelease True, a new block is allocated and
    ''' is freed when the ILockBytes is released.
    ''' </summary>
    <DllImport("ole32.dll", PreserveSig:=False)>
    Friend Shared Function CreateILockBytesOnHGlobal(hGlobal As IntPtr, fDeleteOnRelease As Boolean) As ILockBytes
    End Function

    <DllImport("ole32.dll", PreserveSig:=False)>
    Friend Shared Function StgCreateDocfileOnILockBytes(plkbyt As ILockBytes, grfMode As Integer, reserved As Integer) As IStorage
    End Function

    ''' <summary>
    ''' This frees whatever the medium holds, according to its tymed, so it is called in Finally
    ''' once the content has been copied.
    ''' </summary>
    <DllImport("ole32.dll")>
    Friend Shared Sub ReleaseStgMedium(ByRef pmedium As ComTypes.STGMEDIUM)
    End Sub

    ''' <summary>
    ''' Returns a pointer to the block's bytes, which stays valid until the matching GlobalUnlock.
    ''' </summary>
    <DllImport("kernel32.dll")>
    Friend Shared Function GlobalLock(hMem As IntPtr) As IntPtr
    End Function

    <DllImport("kernel32.dll")>
    Friend Shared Function GlobalUnlock(hMem As IntPtr) As Boolean
    End Function

    ''' <summary>
    ''' The SIZE_T result is returned as IntPtr so it matches the pointer width of either process
    ''' bitness, and callers narrow it with ToInt32.
    ''' </summary>
    <DllImport("kernel32.dll")>
    Friend Shared Function GlobalSize(hMem As IntPtr) As IntPtr
    End Function

End Class
