' Logs exceptions that escape normal code paths to the shared error list in `Errors` and, for
' non-UI failures, also to the Windows event log. `SetErrorExceptionHandlers` must be called at
' startup to wire the handlers. UI-thread exceptions are marshalled onto the main form's thread
' before recording. Where recording or logging itself fails, the fallback is a message box and
' then `Application.Exit`.
Imports System.Threading

Module ErrorHandling

    Public Sub SetErrorExceptionHandlers()
        ' Two handlers are attached to `UnhandledException`, and both run for each event in the
        ' order added: `AppDomain_UnhandledException` first, then
        ' `CurrentDomain_UnhandledException`.
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf AppDomain_UnhandledException
        AddHandler Application.ThreadException, AddressOf Application_ThreadException
        AddHandler AppDomain.CurrentDomain.UnhandledException, AddressOf CurrentDomain_UnhandledException
    End Sub

    Private Sub SetErrorMessage(ByVal sourceException As Exception)
        Errors.AddError(sourceException)
    End Sub

    Private Sub Application_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)
        SafeApplication_ThreadException(sender, e)
    End Sub

    Delegate Sub SafeApplicationThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)

    ''' <summary>
    ''' When called off the UI thread, it re-invokes itself through `AppMainForm.Invoke` with the
    ''' same arguments, so the second pass runs on the form's thread and takes the `Else` branch.
    ''' </summary>
    Private Sub SafeApplication_ThreadException(ByVal sender As Object, ByVal e As System.Threading.ThreadExceptionEventArgs)

        If mdlFunctions.AppMainForm.InvokeRequired Then
            mdlFunctions.AppMainForm.Invoke(New SafeApplicationThreadException(AddressOf SafeApplication_ThreadException), New Object() {sender, e})
        Else
            SetErrorMessage(e.Exception)
        End If

    End Sub

    Private Sub AppDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        SetErrorMessage(e.ExceptionObject)
    End Sub

    ''' <summary>
    ''' If building or showing the dialog throws, a fixed fallback box is shown and the application
    ''' exits whatever is clicked; otherwise only an Abort answer exits.
    ''' </summary>
    Private Sub Form1_UIThreadException(ByVal sender As Object, ByVal t As ThreadExceptionEventArgs)
        Dim result As DialogResult = DialogResult.Cancel
        Try
            result = Centry.ErrorHandling.ShowThreadExceptionDialog("Windows Forms Error", t.Exception)
        Catch
            Try
                MessageBox.Show("Fatal Windows Forms Error", "Fatal Windows Forms Error", MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Stop)
            Finally
                Application.Exit()
            End Try
        End Try
        If result = DialogResult.Abort Then
            Application.Exit()
        End If
    End Sub


    ''' <summary>
    ''' Recording and event-log writing are in separate `Try` blocks, so a failure to record still
    ''' lets the event-log step run.
    ''' </summary>
    Private Sub CurrentDomain_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Try
            SetErrorMessage(e.ExceptionObject)
        Catch exc As Exception
            MessageBox.Show("Fatal Non-UI Error. Reason: " + exc.Message, "Fatal Non-UI Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End Try
        Try
            Dim ex As Exception = CType(e.ExceptionObject, Exception)
            Dim errorMsg As String = "An application error occurred. Please contact the adminstrator with the following information:" + ControlChars.Lf + ControlChars.Lf
            ' Registers the "Centry" source under the Application log on first use so that
            ' `WriteEntry` below has a source to write with.
            If Not EventLog.SourceExists("Centry") Then
                EventLog.CreateEventSource("Centry", "Application")
            End If
            Dim log As New EventLog
            log.Source = "Centry"
            log.WriteEntry(errorMsg & ex.Message & ControlChars.Lf & ControlChars.Lf + "Stack Trace:" + ControlChars.Lf + ex.StackTrace, EventLogEntryType.Error)
        Catch exc As Exception
            Try
                MessageBox.Show("Fatal Non-UI Error. Could not write the error to the event log. Reason: " & exc.Message, "Fatal Non-UI Error", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Finally
                'Exit The Program
                Application.Exit()
            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Builds the message as a fixed preamble, the exception message and the stack trace, separated
    ''' by line feeds, and returns whichever of Abort, Retry or Ignore the user picks.
    ''' </summary>
    Function ShowThreadExceptionDialog(ByVal title As String, ByVal e As Exception) As DialogResult
        Dim errorMsg As String = "An application error occurred. Please contact the adminstrator with the following information:" + ControlChars.Lf + ControlChars.Lf
        errorMsg = errorMsg & e.Message & ControlChars.Lf & ControlChars.Lf + "Stack Trace:" + ControlChars.Lf + e.StackTrace
        Return MessageBox.Show(errorMsg, title, MessageBoxButtons.AbortRetryIgnore, MessageBoxIcon.Stop)
    End Function

End Module
