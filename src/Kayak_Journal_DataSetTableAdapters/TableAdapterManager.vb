Namespace Kayak_Journal_DataSetTableAdapters

    ''' <summary>
    ''' Writes every change of a Kayak_Journal_DataSet through its table adapter in one
    ''' transaction: inserted, updated, then deleted rows. Nothing is kept when a row fails.
    ''' </summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Sets the order in which UpdateAll sends the three kinds of change; deletes go last
        ''' either way, and any value other than UpdateInsertDelete sends inserts first.
        ''' </summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum

        Private _updateOrder As UpdateOrderOption
        Private _kayak_JournalTableAdapter As Kayak_JournalTableAdapter
        Private _backupDataSetBeforeUpdate As Boolean

        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set(ByVal value As UpdateOrderOption)
                Me._updateOrder = value
            End Set
        End Property

        Public Property Kayak_JournalTableAdapter() As Kayak_JournalTableAdapter
            Get
                Return Me._kayak_JournalTableAdapter
            End Get
            Set(ByVal value As Kayak_JournalTableAdapter)
                Me._kayak_JournalTableAdapter = value
            End Set
        End Property

        ''' <summary>
        ''' When True, UpdateAll copies the whole data set before writing, so that a failed call can
        ''' put its rows back as they stood, at the cost of one full copy per call.
        ''' </summary>
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set(ByVal value As Boolean)
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property

        ''' <summary>
        ''' Returns the sum of the counts that Update reports, or 0 when the data set has no
        ''' changes. Kayak_JournalTableAdapter must be set first, because its connection is used.
        ''' Any failure in a write or the commit rolls back and is thrown again.
        ''' </summary>
        Public Overridable Function UpdateAll(ByVal dataSet As Kayak_Journal_DataSet) As Integer
            If dataSet Is Nothing Then
                Throw New ArgumentNullException("dataSet")
            End If
            If Not dataSet.HasChanges() Then
                Return 0
            End If

            ' With a backup the rows can be put back as they were when the update fails.
            Dim backup As DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backup = dataSet.Copy()
            End If

            Dim adapter As Kayak_JournalTableAdapter = Me.Kayak_JournalTableAdapter
            Dim connection As SqlClient.SqlConnection = adapter.Connection
            ' The connection is opened here only if it was closed, and Finally closes it again
            ' only then, so a connection the caller opened stays open.
            Dim wasClosed As Boolean = (connection.State = ConnectionState.Closed)
            ' The adapter's own setting is kept so that Finally can restore it on success and on
            ' failure alike.
            Dim acceptDuringUpdate As Boolean = adapter.Adapter.AcceptChangesDuringUpdate
            Dim written As New List(Of DataRow)
            Dim result As Integer = 0

            If wasClosed Then
                connection.Open()
            End If
            Dim transaction As SqlClient.SqlTransaction = connection.BeginTransaction()
            Try
                adapter.Transaction = transaction
                ' The rows are accepted only once the whole transaction has been committed.
                adapter.Adapter.AcceptChangesDuringUpdate = False

                Dim states() As DataViewRowState
                ' For example, with InsertUpdateDelete, one new row and one edited row are sent as
                ' Added first, then ModifiedCurrent, then Deleted.
                If Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete Then
                    states = New DataViewRowState() {DataViewRowState.ModifiedCurrent, DataViewRowState.Added, DataViewRowState.Deleted}
                Else
                    states = New DataViewRowState() {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                End If
                ' Each kind of change is picked before any is written, since writing one changes
                ' the state of its row.
                Dim changes As New List(Of DataRow())
                For Each state As DataViewRowState In states
                    ' With no filter and no sort, Select returns every row in the given state, and
                    ' Deleted rows are returned too, which Update needs in order to send their
                    ' deletes.
                    changes.Add(dataSet.Kayak_Journal.Select(Nothing, Nothing, state))
                Next
                For Each rows() As DataRow In changes
                    ' Empty groups are skipped, so Update is never called with no rows.
                    If rows.Length > 0 Then
                        ' Each group adds what Update reports; for example, 2 added rows and 1
                        ' modified row give 3.
                        result += adapter.Update(rows)
                        ' Only rows that were actually sent are remembered, so that only they are
                        ' accepted after the commit.
                        written.AddRange(rows)
                    End If
                Next

                ' Rows are accepted only after Commit succeeds. If the commit throws, no row has
                ' been accepted, and Catch rolls back with every change still pending.
                transaction.Commit()
                For Each row As DataRow In written
                    ' AcceptChanges marks added and modified rows Unchanged and removes deleted
                    ' rows from the table.
                    row.AcceptChanges()
                Next
            Catch ex As Exception
                transaction.Rollback()
                If backup IsNot Nothing Then
                    ' Clear followed by Merge of the copy restores every row with its row state,
                    ' so the same changes can be saved again.
                    dataSet.Clear()
                    dataSet.Merge(backup)
                End If
                ' A bare Throw keeps the original exception and its stack trace for the caller.
                Throw
            Finally
                ' The transaction is detached and the flag restored in every case, so later calls
                ' on the adapter are not left in this transaction.
                adapter.Transaction = Nothing
                adapter.Adapter.AcceptChangesDuringUpdate = acceptDuringUpdate
                If wasClosed Then
                    connection.Close()
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
