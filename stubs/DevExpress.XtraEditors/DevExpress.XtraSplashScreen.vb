' Small stand-in for the DevExpress.XtraSplashScreen namespace, written from the callers in this repository.
' The splash form shows on the caller's thread, which lives on after the splash closes: under Mono every callback
' posted to the program's windows goes to the thread of its first window, and the loader's first window is its splash.
Imports System.Threading

Namespace DevExpress.XtraSplashScreen
    Public Class SplashScreenManager
        Inherits System.ComponentModel.Component
        Private Shared _form As Form
        Public Sub New()
        End Sub
        ''' <summary>
        ''' Both fade flags are dropped here and in every ShowForm overload, while the real manager
        ''' fades the splash in and out when they are set.
        ''' </summary>
        Public Sub New(ByVal parentForm As Form, ByVal formType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
            Me.ParentForm = parentForm : Me.FormType = formType
        End Sub
        Public Property ParentForm As Form
        Public Property FormType As Type
        ''' <summary>
        ''' ClosingDelay is stored but never read: CloseWaitForm and the parameterless CloseForm
        ''' close at once, and only the three-argument CloseForm waits, for the delay passed to it,
        ''' whereas the real manager delays closing by this property.
        ''' </summary>
        Public Property ClosingDelay As Integer
        Public Shared ReadOnly Property [Default] As SplashScreenManager
            Get
                Return If(_form IsNot Nothing, New SplashScreenManager With {.FormType = _form.GetType()}, Nothing)
            End Get
        End Property
        Public Shared ReadOnly Property IsSplashFormVisible As Boolean
            Get
                Return _form IsNot Nothing
            End Get
        End Property
        Public ReadOnly Property IsSplashFormVisibleNow As Boolean
            Get
                Return _form IsNot Nothing
            End Get
        End Property
        Public Shared Sub ShowForm(ByVal type As Type)
            ShowForm(Nothing, type, False, False, False)
        End Sub
        Public Shared Sub ShowForm(ByVal parentForm As Form, ByVal type As Type)
            ShowForm(parentForm, type, False, False, False)
        End Sub
        Public Shared Sub ShowForm(ByVal parentForm As Form, ByVal type As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
            ShowForm(parentForm, type, useFadeIn, useFadeOut, False)
        End Sub
        Public Shared Sub ShowForm(ByVal parentForm As Form, ByVal type As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean, ByVal throwExceptionIfAlreadyOpened As Boolean)
            If _form IsNot Nothing Then
                If throwExceptionIfAlreadyOpened Then Throw New InvalidOperationException("Splash Form has already been opened.")
                Return
            End If
            Dim f As Form = DirectCast(Activator.CreateInstance(type), Form)
            f.StartPosition = FormStartPosition.CenterScreen
            f.ShowInTaskbar = False
            _form = f
            f.Show()
            f.Refresh()
        End Sub
        Public Sub ShowWaitForm()
            ShowForm(ParentForm, FormType)
        End Sub
        Public Sub CloseWaitForm()
            CloseForm(False)
        End Sub
        Public Shared Sub CloseForm()
            CloseForm(False)
        End Sub
        Public Shared Sub CloseForm(ByVal throwExceptionIfAlreadyClosed As Boolean)
            Dim f As Form = _form
            If f Is Nothing Then
                If throwExceptionIfAlreadyClosed Then Throw New InvalidOperationException("Splash Form has already been closed.")
                Return
            End If
            _form = Nothing
            Try
                If f.IsHandleCreated Then f.Invoke(New MethodInvoker(AddressOf f.Close)) Else f.Close()
            Catch ex As ObjectDisposedException
            End Try
        End Sub
        Public Shared Sub CloseForm(ByVal throwExceptionIfAlreadyClosed As Boolean, ByVal closingDelay As Integer, ByVal parentForm As Form)
            If closingDelay > 0 Then Thread.Sleep(closingDelay)
            CloseForm(throwExceptionIfAlreadyClosed)
            If parentForm IsNot Nothing AndAlso Not parentForm.IsDisposed Then parentForm.Activate()
        End Sub
        ''' <summary>
        ''' Only a WaitForm receives commands; a SplashScreen descendant's ProcessCommand is never
        ''' called, unlike the real SendCommand, which reaches splash screens too.
        ''' </summary>
        Public Sub SendCommand(ByVal cmd As [Enum], ByVal arg As Object)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.Invoke(New MethodInvoker(Sub() f.ProcessCommand(cmd, arg)))
        End Sub
        Public Sub SetWaitFormCaption(ByVal caption As String)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.Invoke(New MethodInvoker(Sub() f.SetCaption(caption)))
        End Sub
        Public Sub SetWaitFormDescription(ByVal description As String)
            Dim f = TryCast(_form, DevExpress.XtraWaitForm.WaitForm)
            If f IsNot Nothing Then f.Invoke(New MethodInvoker(Sub() f.SetDescription(description)))
        End Sub
    End Class

    ''' A splash form is a plain borderless form.
    Public Class SplashScreen
        Inherits DevExpress.XtraEditors.XtraForm
        Public Sub New()
            FormBorderStyle = FormBorderStyle.None : StartPosition = FormStartPosition.CenterScreen
        End Sub
        Public Overridable Sub ProcessCommand(ByVal cmd As [Enum], ByVal arg As Object)
        End Sub
    End Class
End Namespace

