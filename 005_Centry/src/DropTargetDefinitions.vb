''' <summary>
''' Declares the drag-and-drop delegate types and the drop target interface. The handlers report a
''' dropped item by file name, together with its bytes, a native storage or a native stream.
''' IDropTargetControl lists the drag events in the order a drag passes through them: enter, over,
''' then drop or leave. Only the byte-array handler is Public.
''' </summary>
Public Delegate Sub DroppedByteArrayAvailableHandler(sender As Object, filename As String, bytes As Byte())

Friend Delegate Sub FilenameDroppedHandler(sender As Object, filename As String)

Friend Interface IDropTargetControl
    Sub Activate()
    Sub DragEnter(filename As String)
    Sub DragLeave()
    Sub DragOver()
    Sub DragDrop()
End Interface

Friend Delegate Sub StorageDroppedHandler(sender As Object, filename As String, storage As NativeMethods.IStorage)

Friend Delegate Sub StreamDroppedHandler(sender As Object, filename As String, stream As NativeMethods.IStream)
