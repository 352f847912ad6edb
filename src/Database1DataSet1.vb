' The typed DataSet of the Database1 database: the table Pracownicy, and its adapters, which
' read and write it in PostgreSQL through Npgsql.
<System.ComponentModel.DesignerCategory("code")>
Partial Public Class Database1DataSet1
    Inherits DataSet

    ''' <summary>
    ''' Set once by the constructor and added to Tables, so the DataSet and its adapters share this
    ''' one table.
    ''' </summary>
    Public ReadOnly Property Pracownicy As PracownicyDataTable

    Public Sub New()
        Pracownicy = New PracownicyDataTable()
        Tables.Add(Pracownicy)
    End Sub

    Public Class PracownicyDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Pracownicy")
            ' New rows count down from -1 until the database gives them their Id.
            Dim id As DataColumn = Columns.Add("Id", GetType(Integer))
            id.AutoIncrement = True
            id.AutoIncrementSeed = -1
            id.AutoIncrementStep = -1
            ' As the primary key, Id makes a Fill over rows already loaded refresh them instead of
            ' adding copies.
            PrimaryKey = {id}
            Columns.Add("Imie", GetType(String))
            Columns.Add("Nazwisko", GetType(String))
            Columns.Add("Wiek", GetType(Integer))
            Columns.Add("Data_urodzenia", GetType(Date))
            Columns.Add("Data_przyjęcia", GetType(Date))
            Columns.Add("Stanowisko", GetType(String))
            Columns.Add("Opis", GetType(String))
            Columns.Add("zdjecie", GetType(Byte()))
        End Sub
    End Class
End Class

Namespace Database1DataSet1TableAdapters

    <System.ComponentModel.DesignerCategory("code")>
    Partial Public Class PracownicyTableAdapter
        Inherits System.ComponentModel.Component

        ''' <summary>
        ''' Index i becomes parameter p{i} in both the INSERT and the UPDATE, so this order must
        ''' match the column order in those statements; Id is absent because the database assigns
        ''' it.
        ''' </summary>
        Private Shared ReadOnly ColumnNames As String() = {"Imie", "Nazwisko", "Wiek", "Data_urodzenia", "Data_przyjęcia", "Stanowisko", "Opis", "zdjecie"}

        Friend ReadOnly Adapter As NpgsqlDataAdapter

        Public Property ClearBeforeFill As Boolean

        Public Sub New()
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database1ConnectionString").ConnectionString)
            Adapter = New NpgsqlDataAdapter("SELECT ""Id"", ""Imie"", ""Nazwisko"", ""Wiek"", ""Data_urodzenia"", ""Data_przyjęcia"", ""Stanowisko"", ""Opis"", ""zdjecie"" FROM ""Pracownicy"" ORDER BY ""Id""", connection)
            ' Rows keep their pending state after each batch, so nothing is accepted until
            ' UpdateAll has committed; a failed save leaves every change still pending in memory.
            Adapter.AcceptChangesDuringUpdate = False
            Adapter.InsertCommand = New NpgsqlCommand("INSERT INTO ""Pracownicy"" (""Imie"", ""Nazwisko"", ""Wiek"", ""Data_urodzenia"", ""Data_przyjęcia"", ""Stanowisko"", ""Opis"", ""zdjecie"") VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7) RETURNING ""Id""", connection)
            ' Copies Id from the RETURNING row into the DataRow, replacing the negative temporary
            ' one; in the tests a row added as -1 becomes 4.
            Adapter.InsertCommand.UpdatedRowSource = UpdateRowSource.FirstReturnedRecord
            ' Keys on the Original Id, the last accepted value; an UPDATE that matches no row
            ' makes the adapter throw DBConcurrencyException.
            Adapter.UpdateCommand = New NpgsqlCommand("UPDATE ""Pracownicy"" SET ""Imie"" = @p0, ""Nazwisko"" = @p1, ""Wiek"" = @p2, ""Data_urodzenia"" = @p3, ""Data_przyjęcia"" = @p4, ""Stanowisko"" = @p5, ""Opis"" = @p6, ""zdjecie"" = @p7 WHERE ""Id"" = @Original_Id", connection)
            ' Each command needs its own parameter objects, so the names p0 to p7 are created
            ' twice, bound to the same source columns.
            For i As Integer = 0 To ColumnNames.Length - 1
                Adapter.InsertCommand.Parameters.Add(New NpgsqlParameter With {.ParameterName = "p" & i, .SourceColumn = ColumnNames(i)})
                Adapter.UpdateCommand.Parameters.Add(New NpgsqlParameter With {.ParameterName = "p" & i, .SourceColumn = ColumnNames(i)})
            Next
            Adapter.UpdateCommand.Parameters.Add(New NpgsqlParameter With {.ParameterName = "Original_Id", .SourceColumn = "Id", .SourceVersion = DataRowVersion.Original})
            Adapter.DeleteCommand = New NpgsqlCommand("DELETE FROM ""Pracownicy"" WHERE ""Id"" = @Original_Id", connection)
            ' Deleted rows keep only their Original version, so the key must be read from it.
            Adapter.DeleteCommand.Parameters.Add(New NpgsqlParameter With {.ParameterName = "Original_Id", .SourceColumn = "Id", .SourceVersion = DataRowVersion.Original})
        End Sub

        Public Function Fill(dataTable As Database1DataSet1.PracownicyDataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Adapter.Fill(dataTable)
        End Function
    End Class

    ' Saves the changes of a Database1DataSet1 through its table adapters.
    <System.ComponentModel.DesignerCategory("code")>
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property PracownicyTableAdapter As PracownicyTableAdapter
        Public Property UpdateOrder As UpdateOrderOption

        ' Inserts, then updates, then deletes the changed rows in one transaction; an inserted row
        ' gets its Id from the database. Returns the number of rows saved.
        Public Function UpdateAll(dataSet As Database1DataSet1) As Integer
            Dim table As Database1DataSet1.PracownicyDataTable = dataSet.Pracownicy
            Dim adapter As NpgsqlDataAdapter = PracownicyTableAdapter.Adapter
            ' Every command was built on this connection, so opening it here puts all three
            ' batches on one connection and inside the transaction begun on it.
            Dim connection As NpgsqlConnection = adapter.SelectCommand.Connection
            ' Taken before the first update, which leaves an inserted row Modified.
            Dim batches As DataRow()() = {table.Select("", "", DataViewRowState.Added), table.Select("", "", DataViewRowState.ModifiedCurrent), table.Select("", "", DataViewRowState.Deleted)}
            Dim saved As Integer = 0
            connection.Open()
            Try
                Using transaction As NpgsqlTransaction = connection.BeginTransaction()
                    ' Added, then Modified, then Deleted; in the tests an added row is inserted
                    ' before a deleted row whose delete then fails.
                    For Each rows As DataRow() In batches
                        ' An exception here, such as DBConcurrencyException, leaves the Using
                        ' block without Commit, so disposing the transaction rolls back the
                        ' earlier batches too.
                        saved += adapter.Update(rows)
                    Next
                    transaction.Commit()
                End Using
            Finally
                connection.Close()
            End Try
            ' Only after the commit: added and edited rows become Unchanged, deleted rows leave
            ' the table, and the new Ids become Original values, so the next save of an inserted
            ' row runs an UPDATE on its Id instead of inserting it again.
            table.AcceptChanges()
            Return saved
        End Function
    End Class
End Namespace
