' Adds a public transaction manager field to the document form.
Imports ObdaBex
Imports ObdaBex.Database

Partial Public Class frmDocument

    Inherits ObdaBex.Workspace.ElreVexEditForm


#Region "Global Variables"

    ''' <summary>
    ''' WithEvents lets this form's methods handle its events with Handles clauses.
    ''' </summary>
    Public WithEvents TM As TransactionManager


#End Region

End Class
