' The data set of Form1: the table activityDB of the database updatedDB, with its columns.
Public Class updatedDBDataSet
    Inherits DataSet

    Public Sub New()
        Dim table As New DataTable("activityDB")
        table.Columns.Add("ACTIVITY_CODE", GetType(String))
        table.Columns.Add("SUBJECT_CODE", GetType(String))
        table.Columns.Add("SUBJECT", GetType(String))
        table.Columns.Add("ACTIVITY_NAME", GetType(String))
        ' A new row starts on today's date, as the calendar and the date picker show one.
        table.Columns.Add("DEADLINE", GetType(Date)).DefaultValue = Date.Today
        table.Columns.Add("SUBMITTED_ON", GetType(Date)).DefaultValue = Date.Today
        table.PrimaryKey = {table.Columns("ACTIVITY_CODE")}
        Tables.Add(table)
    End Sub

    Public ReadOnly Property activityDB As DataTable
        Get
            Return Tables("activityDB")
        End Get
    End Property
End Class

Namespace updatedDBDataSetTableAdapters

    ' Reads and writes the rows of activityDB. The command builder makes the insert, update and
    ' delete commands from the select, each taking its values as parameters.
    Public Class activityDBTableAdapter
        Private ReadOnly _adapter As New MySqlDataAdapter("SELECT ACTIVITY_CODE, SUBJECT_CODE, SUBJECT, ACTIVITY_NAME, DEADLINE, SUBMITTED_ON FROM activityDB", My.Settings.updatedDBConnectionString)
        Private ReadOnly _builder As New MySqlCommandBuilder(_adapter)

        Public Property ClearBeforeFill As Boolean

        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return _adapter.Fill(dataTable)
        End Function

        Public Function Update(dataRows As DataRow()) As Integer
            Return _adapter.Update(dataRows)
        End Function
    End Class

    Public Class TableAdapterManager
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property activityDBTableAdapter As activityDBTableAdapter
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property UpdateOrder As UpdateOrderOption

        ' Sends the table's added rows, then its changed rows, then its deleted rows.
        Public Function UpdateAll(dataSet As updatedDBDataSet) As Integer
            Dim count As Integer = 0
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                count += activityDBTableAdapter.Update(dataSet.activityDB.Select("", "", state))
            Next
            Return count
        End Function
    End Class
End Namespace
