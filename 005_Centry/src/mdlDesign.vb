''' <summary>
''' Saves and restores the layouts of DevExpress bars, grid views, tree lists, nav bars, dock
''' managers and schedulers as XML files in the logged-in user's data folder, and deletes those
''' files; it also shows a modal text input dialog. Each save overload and its matching restore
''' overload build the same path, LoggedUserDataPath + "\" + Name + ".xml", so a layout saved under
''' a name is read back by a restore with that same name. Every layout routine runs under On Error
''' Resume Next, so a failed write, read or delete is silently ignored and the caller gets no
''' signal.
''' </summary>
Module mdlDesign
    Public Sub SaveLayoutToXML(ByVal BM As DevExpress.XtraBars.BarManager, ByVal Name As String)
        ' For example, Name "Main" writes to LoggedUserDataPath + "\Main.xml"; if the folder is
        ' missing, the error is swallowed and nothing is saved.
        On Error Resume Next
        BM.SaveLayoutToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub

    Public Sub SaveLayoutToXML(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Name As String)
        On Error Resume Next
        View.SaveLayoutToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub

    Public Sub SaveLayoutToXML(ByVal TL As DevExpress.XtraTreeList.TreeList, ByVal Name As String)
        On Error Resume Next
        TL.SaveLayoutToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub

    Public Sub SaveLayoutToXML(ByVal NAV As DevExpress.XtraNavBar.NavBarControl, ByVal Name As String)
        On Error Resume Next
        ' Nav bars and dock managers use SaveToXml rather than SaveLayoutToXml, but the file path
        ' is built the same way, so names must stay unique across control types to avoid
        ' overwriting each other.
        NAV.SaveToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub

    Public Sub SaveLayoutToXML(ByVal DM As DevExpress.XtraBars.Docking.DockManager, ByVal Name As String)
        On Error Resume Next
        DM.SaveToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub

    Public Sub SaveLayoutToXML(ByVal XS As DevExpress.XtraScheduler.SchedulerControl, ByVal Name As String)
        On Error Resume Next
        XS.SaveLayoutToXml(LoggedUserDataPath + "\" + Name + ".xml")
    End Sub


    Public Sub RestoreLayoutFromXML(ByVal BM As DevExpress.XtraBars.BarManager, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        ' The existence check lets a first run, with no saved file yet, keep the control's current
        ' layout; an unreadable file's error is suppressed by On Error Resume Next.
        If IO.File.Exists(LayoutFile) Then BM.RestoreLayoutFromXml(LayoutFile)
    End Sub

    Public Sub RestoreLayoutFromXML(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then View.RestoreLayoutFromXml(LayoutFile)
    End Sub

    Public Sub RestoreLayoutFromXML(ByVal TL As DevExpress.XtraTreeList.TreeList, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then TL.RestoreLayoutFromXml(LayoutFile)
    End Sub

    Public Sub RestoreLayoutFromXML(ByVal NAV As DevExpress.XtraNavBar.NavBarControl, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then NAV.RestoreFromXml(LayoutFile)
    End Sub

    Public Sub RestoreLayoutFromXML(ByVal DM As DevExpress.XtraBars.Docking.DockManager, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then DM.RestoreFromXml(LayoutFile)
    End Sub

    Public Sub RestoreLayoutFromXML(ByVal XS As DevExpress.XtraScheduler.SchedulerControl, ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then XS.RestoreLayoutFromXml(LayoutFile)
    End Sub

    ''' <summary>
    ''' Removes whatever layout was saved under this name, whichever control type wrote it; a
    ''' missing file is a no-op, and a later restore then keeps the control's current layout.
    ''' </summary>
    Public Sub DeleteLayoutFile(ByVal Name As String)
        On Error Resume Next
        Dim LayoutFile As String = LoggedUserDataPath + "\" + Name + ".xml"
        If IO.File.Exists(LayoutFile) Then IO.File.Delete(LayoutFile)
    End Sub


    ''' <summary>
    ''' Returns the entered text only when the dialog closes with OK; cancelling or an exception
    ''' both yield String.Empty, so callers cannot tell an empty entry from a cancel.
    ''' </summary>
    Public Function CustomInputBox(Optional ByVal Prompt As String = "Upišite", Optional ByVal Title As String = "Upišite vrijednost...", Optional ByVal DefaultText As String = "") As String
        Try
            ' Using disposes the form only after ReturnValue has been read, so the value is
            ' captured before the dialog is released.
            Using _frmInputBox As New frmInputBox
                _frmInputBox.Prompt = Prompt
                _frmInputBox.Title = Title
                _frmInputBox.DefaultText = DefaultText
                If _frmInputBox.ShowDialog() = DialogResult.OK Then
                    CustomInputBox = _frmInputBox.ReturnValue
                Else
                    CustomInputBox = String.Empty
                End If
            End Using
        Catch ex As Exception
            ' The exception is passed to Errors.Message before the empty string is returned.
            Errors.Message(ex, True)
            CustomInputBox = String.Empty
        End Try
    End Function


End Module
