' A button-edit control that opens a file or folder picker when its button is clicked or F10 is
' pressed, and writes the chosen path into EditValue. The properties hold the root folder, the
' filter, whether the root is kept, the control type and the dialog style, and OpenDialog reads
' all of them each time it opens. For file selection, the root is trimmed and given a trailing
' separator. It is then passed to the chosen dialog, and it can be removed from the result.
' Cancelling a dialog leaves EditValue unchanged.
Imports System.ComponentModel
Imports DevExpress.XtraEditors

<ToolboxItem(True)>
Public Class ElreVexFileDialogControl

    Inherits ButtonEdit

    Private _ElreVexFileRootFolder As String
    Private _ElreVexFileFilter As String
    ''' <summary>
    ''' Starts as True so that it matches the DefaultValue attribute below.
    ''' </summary>
    Private _ElreVexShowFileRootFolder As Boolean = True
    Private _ElreVexControlType As Enumerators.ElrevexFileDialogControlType
    Private _ElreVexFileDialogStyle As Enumerators.ElreVexFileDialogStyleType

    Public Property ElreVexFileRootFolder As String
        Get
            Return _ElreVexFileRootFolder
        End Get
        Set(value As String)
            _ElreVexFileRootFolder = value
        End Set
    End Property

    Public Property ElreVexFileFilter As String
        Get
            Return _ElreVexFileFilter
        End Get
        Set(value As String)
            _ElreVexFileFilter = value
        End Set
    End Property

    <DefaultValue(True)>
    Public Property ElreVexShowFileRootFolder As Boolean
        Get
            Return _ElreVexShowFileRootFolder
        End Get
        Set(value As Boolean)
            _ElreVexShowFileRootFolder = value
        End Set
    End Property

    ''' <summary>
    ''' The declared default of zero matches the value an unset enum field holds.
    ''' </summary>
    <DefaultValue(0S)>
    Public Property ElreVexControlType As Enumerators.ElrevexFileDialogControlType
        Get
            Return _ElreVexControlType
        End Get
        Set(value As Enumerators.ElrevexFileDialogControlType)
            _ElreVexControlType = value
        End Set
    End Property

    <DefaultValue(0S)>
    Public Property ElreVexFileDialogStyle As Enumerators.ElreVexFileDialogStyleType
        Get
            Return _ElreVexFileDialogStyle
        End Get
        Set(value As Enumerators.ElreVexFileDialogStyleType)
            _ElreVexFileDialogStyle = value
        End Set
    End Property

    Private Sub ElreVexFileDialogControl_ButtonClick(sender As Object, e As Controls.ButtonPressedEventArgs) Handles MyBase.ButtonClick

        OpenDialog()

    End Sub

    ''' <summary>
    ''' F10 gives a keyboard route to the same dialog as the button.
    ''' </summary>
    Private Sub ElreVexFileDialogControl_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F10 Then
            OpenDialog()
        End If
    End Sub

    Private Sub OpenDialog()
        Select Case ElreVexControlType
            Case Enumerators.ElrevexFileDialogControlType.FileSelection
                ' Stays empty unless a dialog returns OK. If the style matches neither case below,
                ' this empty value is what gets written to EditValue.
                Dim NomeFile As String = ""
                Dim Root As String = Trim(ElreVexFileRootFolder)
                If Root <> "" Then
                    ' Ending the root with the path separator makes the stripping below also drop
                    ' it: root "C:\Data" becomes "C:\Data\", so "C:\Data\a.txt" becomes "a.txt" (on
                    ' Mono the separator is "/"). Strings.Right, as Right alone is the control's
                    ' edge.
                    If Strings.Right(Root, 1) <> IO.Path.DirectorySeparatorChar Then Root &= IO.Path.DirectorySeparatorChar
                End If

                Select Case ElreVexFileDialogStyle
                    Case Enumerators.ElreVexFileDialogStyleType.ObdaBexStyle
                        Using FileBrowse As New ElreVexFileBrowse
                            FileBrowse.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.FileOpen
                            FileBrowse.ElreVexFilter = ElreVexFileFilter
                            FileBrowse.ElreVexRootFolder = Root
                            ' Exit Sub inside Using still disposes the form, and on cancel
                            ' EditValue keeps its previous value.
                            If FileBrowse.ShowDialog <> DialogResult.OK Then Exit Sub
                            NomeFile = FileBrowse.ElreVexSelectedFile
                        End Using
                    Case Enumerators.ElreVexFileDialogStyleType.SystemStyle
                        Using DialogoFile As New OpenFileDialog
                            DialogoFile.Filter = ElreVexFileFilter
                            ' With no root, InitialDirectory is left at the dialog's own default.
                            If Root <> "" Then
                                DialogoFile.InitialDirectory = Root
                            End If
                            If DialogoFile.ShowDialog <> DialogResult.OK Then Exit Sub
                            NomeFile = DialogoFile.FileName
                        End Using
                End Select

                ' Removes the root only when the root is hidden and one is set. An empty root
                ' would match every name.
                If ElreVexShowFileRootFolder = False AndAlso Root <> "" Then
                    ' UCase on both sides makes the match case-insensitive. InStr is 1-based and
                    ' gives 0 when there is no match. Example: name "C:\DATA\a.txt" and root
                    ' "c:\data\" give position 1.
                    Dim Posizione As Integer = InStr(1, UCase(NomeFile), UCase(Root))
                    If Posizione > 0 Then
                        If Posizione = 1 Then
                            ' Continuing the example, the root length is 8, so the result starts
                            ' at character 9, giving "a.txt".
                            NomeFile = Mid(NomeFile, Len(Root) + 1)
                        Else
                            ' A root found later in the name is cut out of the middle. For
                            ' "X:\C:\Data\a.txt" the position is 4, and "X:\" is joined to the
                            ' text from character 12, giving "X:\a.txt".
                            NomeFile = Mid(NomeFile, 1, Posizione - 1) & Mid(NomeFile, Posizione + Len(Root))
                        End If
                    End If
                End If

                EditValue = NomeFile
            Case Enumerators.ElrevexFileDialogControlType.FolderSelection
                Select Case ElreVexFileDialogStyle
                    Case Enumerators.ElreVexFileDialogStyleType.ObdaBexStyle
                        Using FileBrowse As New ElreVexFileBrowse
                            FileBrowse.ElreVexDialogType = Enumerators.ElreVexFileBrowserDialogTypeEnum.BrowseFolder
                            ' Uses the raw property, not the trimmed Root with the appended
                            ' separator.
                            FileBrowse.ElreVexRootFolder = ElreVexFileRootFolder
                            If FileBrowse.ShowDialog <> DialogResult.OK Then Exit Sub
                            EditValue = FileBrowse.ElreVexSelectedFolder
                        End Using
                    Case Enumerators.ElreVexFileDialogStyleType.SystemStyle
                        ' This dialog gets no root folder, so it opens at its own default. If it
                        ' is cancelled, nothing is assigned.
                        Using DialogoCartella As New FolderBrowserDialog
                            If DialogoCartella.ShowDialog = DialogResult.OK Then
                                EditValue = DialogoCartella.SelectedPath
                            End If
                        End Using
                End Select
            Case Enumerators.ElrevexFileDialogControlType.ChildFileSelection

        End Select
    End Sub

End Class
