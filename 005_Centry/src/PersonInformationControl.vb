Imports ObdaBex.Database

Public Class PersonInformationControl

    Private _PersonId As Long?

    Public Property PersonId As Long?
        Get
            ' The value is read back from TM's primary key text rather than the stored field, so
            ' it reflects the record TM holds.
            Return If(TM.PrimaryKeyValue = "", Nothing, New Long?(CLng(TM.PrimaryKeyValue)))
        End Get
        Set(value As Long?)
            _PersonId = value
            ' At design time the id is only stored.
            If DesignMode = False Then
                TM.Common = Common
                ' A null id opens nothing and leaves TM's earlier key unchanged.
                If _PersonId.HasValue Then
                    TM.PrimaryKeyValue = value.Value.ToString
                    TM.Command(TransactionManager.CommandType.Open)
                End If
            End If
        End Set
    End Property
End Class
