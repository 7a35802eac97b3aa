Imports ObdaBex.Database
Imports ObdaBex.Functions.Functions

''' <summary>
''' The program's error handling. Message shows an error in frmErrorMessage, AddError records one:
''' every recorded error of this session is kept as a clsError in ErrorList, and with a database at
''' hand it is written to SystemError (the list frmSystemActivity shows).
''' </summary>
Module Errors

    ''' <summary>
    ''' The errors recorded in this session, oldest first.
    ''' </summary>
    Friend ReadOnly ErrorList As New List(Of clsError)

    ''' <summary>
    ''' Shows the error in frmErrorMessage, in front of the main window, where the user can save,
    ''' copy or mail it. With ShowMessage False no window opens and the error is recorded at once.
    ''' </summary>
    Public Sub Message(ByVal ex As Exception, Optional ByVal ShowMessage As Boolean = True)
        If ex Is Nothing Then Exit Sub
        If ShowMessage Then
            ShowError(ex, "")
        Else
            AddError(ex)
        End If
    End Sub

    ''' <summary>
    ''' Shows the error with the place it happened in (for example "FUNCTION: ParametersClear")
    ''' above its stack trace.
    ''' </summary>
    Public Sub Message(ByVal ex As Exception, ByVal Source As String)
        If ex Is Nothing Then Exit Sub
        ShowError(ex, Source)
    End Sub

    Private Sub ShowError(ByVal ex As Exception, ByVal Source As String)
        ' The window belongs to the GUI thread: from any other thread it is shown there.
        If AppMainForm IsNot Nothing AndAlso Not AppMainForm.IsDisposed AndAlso AppMainForm.IsHandleCreated AndAlso AppMainForm.InvokeRequired Then
            AppMainForm.InvokeGUIThread(Sub() ShowErrorForm(ex, Source))
        Else
            ShowErrorForm(ex, Source)
        End If
    End Sub

    Private Sub ShowErrorForm(ByVal ex As Exception, ByVal Source As String)
        Using frm As New frmErrorMessage
            frm.ErrorMessage = ex
            If Source <> "" Then frm.SourceText.Text = Source & vbCrLf & frm.SourceText.Text
            If AppMainForm IsNot Nothing AndAlso Not AppMainForm.IsDisposed AndAlso AppMainForm.Visible Then
                frm.ShowDialog(AppMainForm)
            Else
                frm.ShowDialog()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Records an exception, for example one that no code caught.
    ''' </summary>
    Public Function AddError(ByVal ex As Exception) As Boolean
        If ex Is Nothing Then Return False
        Return AddError(ex.Message, ex.StackTrace, ex.Source)
    End Function

    ''' <summary>
    ''' Keeps the error in ErrorList and writes it to SystemError. False when no database is
    ''' connected or the insert fails; an error while recording is never thrown on.
    ''' </summary>
    Public Function AddError(ByVal ErrorText As String, ByVal ErrorSource As String, ByVal ModuleName As String) As Boolean
        Dim NewError As New clsError(Now, ErrorText, ErrorSource)
        SyncLock ErrorList
            ErrorList.Add(NewError)
        End SyncLock

        If Common Is Nothing OrElse Common.State <> ConnectionState.Open Then Return False

        Try
            Dim Parameters As DatabaseLayerParameter() = Nothing
            AddDabaseLayerParameter(Parameters, "time_stamp", Types.DatabaseLayerDBType.DateTime, NewError.ErrorTime)
            AddDabaseLayerParameter(Parameters, "host_name", Types.DatabaseLayerDBType.String, Environment.MachineName)
            AddDabaseLayerParameter(Parameters, "user_id", Types.DatabaseLayerDBType.Number, If(LoggedUserID > 0, CObj(LoggedUserID), DBNull.Value))
            AddDabaseLayerParameter(Parameters, "error_text", Types.DatabaseLayerDBType.String, DBNullStr(ErrorText))
            AddDabaseLayerParameter(Parameters, "error_source", Types.DatabaseLayerDBType.String, DBNullStr(ErrorSource))
            AddDabaseLayerParameter(Parameters, "module", Types.DatabaseLayerDBType.String, DBNullStr(ModuleName))

            Common.ExecuteSQL("INSERT INTO SystemError (time_stamp, host_name, user_id, error_text, error_source, module, sent) " &
                              "VALUES (@time_stamp, @host_name, @user_id, @error_text, @error_source, @module, 0)", Parameters)
            Return True
        Catch
            Return False
        End Try
    End Function

End Module
