' The typed DataSet of the form: the table "tbl contacts", its table adapter on PostgreSQL (Npgsql)
' and the TableAdapterManager that Save Data calls.
Public Class uBusinessDataSet
    Inherits DataSet

    Friend Shared ReadOnly TextColumns As String() = {"Full Name", "Company", "Cell Phone", "E-mail", "Adress", "Website"}

    Public ReadOnly Property tbl_contacts As DataTable

    Public Sub New()
        Me.DataSetName = "uBusinessDataSet"
        Me.tbl_contacts = Me.Tables.Add("tbl contacts")
        ' The database numbers new contacts; until a row is saved it holds a negative number of its own.
        Dim contactID As DataColumn = Me.tbl_contacts.Columns.Add("ContactID", GetType(Integer))
        contactID.AutoIncrement = True
        contactID.AutoIncrementSeed = -1
        contactID.AutoIncrementStep = -1
        For Each name As String In TextColumns
            Me.tbl_contacts.Columns.Add(name, GetType(String))
        Next
        ' The date picker shows a date for every contact, a new one too.
        Me.tbl_contacts.Columns.Add("Last Call", GetType(Date)).DefaultValue = Date.Today
        Me.tbl_contacts.PrimaryKey = {contactID}
    End Sub
End Class

Namespace uBusinessDataSetTableAdapters

    Public Class tbl_contactsTableAdapter

        Private ReadOnly Adapter As New NpgsqlDataAdapter()

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("uBusiness").ConnectionString)
            Me.Adapter.SelectCommand = New NpgsqlCommand("SELECT * FROM ""tbl contacts"" ORDER BY ""ContactID""", connection)
            Me.Adapter.InsertCommand = New NpgsqlCommand("INSERT INTO ""tbl contacts"" (""Full Name"", ""Company"", ""Cell Phone"", ""E-mail"", ""Adress"", ""Website"", ""Last Call"") " &
                "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6) RETURNING ""ContactID""", connection)
            Me.Adapter.UpdateCommand = New NpgsqlCommand("UPDATE ""tbl contacts"" SET ""Full Name"" = @p0, ""Company"" = @p1, ""Cell Phone"" = @p2, ""E-mail"" = @p3, " &
                """Adress"" = @p4, ""Website"" = @p5, ""Last Call"" = @p6 WHERE ""ContactID"" = @Original_ContactID", connection)
            Me.Adapter.DeleteCommand = New NpgsqlCommand("DELETE FROM ""tbl contacts"" WHERE ""ContactID"" = @Original_ContactID", connection)
            For Each command As NpgsqlCommand In {Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand}
                For i As Integer = 0 To uBusinessDataSet.TextColumns.Length - 1
                    command.Parameters.Add(New NpgsqlParameter("p" & i, NpgsqlTypes.NpgsqlDbType.Text) With {.SourceColumn = uBusinessDataSet.TextColumns(i)})
                Next
                command.Parameters.Add(New NpgsqlParameter("p6", NpgsqlTypes.NpgsqlDbType.Date) With {.SourceColumn = "Last Call"})
            Next
            For Each command As NpgsqlCommand In {Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
                command.Parameters.Add(New NpgsqlParameter("Original_ContactID", NpgsqlTypes.NpgsqlDbType.Integer) With {.SourceColumn = "ContactID", .SourceVersion = DataRowVersion.Original})
            Next
        End Sub

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function

        ' The insert hands the number the database gave back into the row's ContactID.
        Public Function Update(ByVal dataRows As DataRow()) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Public Class TableAdapterManager

        Public Enum UpdateOrderOption
            InsertUpdateDelete
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean

        Public Property tbl_contactsTableAdapter As tbl_contactsTableAdapter

        Public Property UpdateOrder As UpdateOrderOption

        ' Sends the new rows, then the changed ones, then the deleted ones; returns how many rows were written.
        Public Function UpdateAll(ByVal dataSet As uBusinessDataSet) As Integer
            ' Mono's boxes write their values back even when unchanged: a row that holds its old values has nothing to send.
            For Each row As DataRow In dataSet.tbl_contacts.Select(Nothing, Nothing, DataViewRowState.ModifiedCurrent)
                If dataSet.tbl_contacts.Columns.Cast(Of DataColumn)().All(Function(column) row(column, DataRowVersion.Original).Equals(row(column))) Then
                    row.AcceptChanges()
                End If
            Next
            Dim result As Integer = 0
            For Each state As DataViewRowState In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                result += Me.tbl_contactsTableAdapter.Update(dataSet.tbl_contacts.Select(Nothing, Nothing, state))
            Next
            Return result
        End Function
    End Class
End Namespace
