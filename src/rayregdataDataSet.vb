Imports System.Data.SqlClient

''' <summary>
''' The registration server's tables RegData2018 and LicenBank2018 as the program holds them;
''' their columns are those of rayregdataDataSet.xsd.
''' </summary>
Public Class rayregdataDataSet
    Inherits DataSet

    ''' <summary>
    ''' Builds the tables and columns from the schema embedded under the resource name
    ''' RenbeTro.rayregdataDataSet.xsd. GetManifestResourceStream gives Nothing when no resource has
    ''' that exact name.
    ''' </summary>
    Public Sub New()
        ReadXmlSchema(GetType(rayregdataDataSet).Assembly.GetManifestResourceStream("RenbeTro.rayregdataDataSet.xsd"))
    End Sub

    ''' <summary>
    ''' Tables(name) gives Nothing when the loaded schema defines no table of that name.
    ''' </summary>
    Public ReadOnly Property RegData2018 As DataTable
        Get
            Return Tables("RegData2018")
        End Get
    End Property

    Public ReadOnly Property LicenBank2018 As DataTable
        Get
            Return Tables("LicenBank2018")
        End Get
    End Property
End Class

Namespace rayregdataDataSetTableAdapters

    ''' <summary>
    ''' Fills one table from the registration server and saves its changes back, row by row on its key,
    ''' through the connection that My.Settings names.
    ''' </summary>
    Public MustInherit Class TableAdapter
        Inherits System.ComponentModel.Component

        Private ReadOnly tableName As String
        Private ReadOnly keyName As String
        Private adapter As SqlDataAdapter

        Protected Sub New(tableName As String, keyName As String)
            Me.tableName = tableName
            Me.keyName = keyName
        End Sub

        ''' <summary>
        ''' When False, Fill adds to the rows already in the table instead of emptying it first.
        ''' </summary>
        Public Property ClearBeforeFill As Boolean

        ''' <summary>
        ''' Returns the number of rows fetched by the SELECT that Commands builds from this table's
        ''' columns.
        ''' </summary>
        Public Function Fill(dataTable As DataTable) As Integer
            If ClearBeforeFill Then dataTable.Clear()
            Return Commands(dataTable).Fill(dataTable)
        End Function

        ''' <summary>
        ''' Saves the added, modified and deleted rows of this adapter's table in one pass, in the
        ''' table's row order. The manager uses the overload below to pass one state at a time
        ''' instead.
        ''' </summary>
        Public Function Update(dataSet As rayregdataDataSet) As Integer
            Return Update(dataSet, DataViewRowState.Added Or DataViewRowState.ModifiedCurrent Or DataViewRowState.Deleted)
        End Function

        Friend Function Update(dataSet As rayregdataDataSet, state As DataViewRowState) As Integer
            Dim table = dataSet.Tables(tableName)
            ' An empty filter and sort return every row in the given states, deleted ones
            ' included. With none pending, the method returns 0 without building the adapter or
            ' reaching the server.
            Dim rows = table.Select("", "", state)
            If rows.Length = 0 Then Return 0
            Return Commands(table).Update(rows)
        End Function

        ' The adapter's SQL names every column of the table but the key, which the server numbers.
        Private Function Commands(table As DataTable) As SqlDataAdapter
            ' The adapter is built once, from the first table passed, and reused by every later
            ' Fill and Update, so its SQL reflects that first table's columns.
            If adapter IsNot Nothing Then Return adapter
            Dim connection As New SqlConnection(My.Settings.rayregdataConnectionString)
            ' Takes every column except the key, in table order. With columns RegPKey, RegSysID
            ' and RegEmail this yields RegSysID, RegEmail, and the SELECT becomes SELECT RegPKey,
            ' RegSysID, RegEmail FROM RegData2018.
            Dim columns = (From c As DataColumn In table.Columns Where c.ColumnName <> keyName Select c.ColumnName).ToArray()
            Dim selectSql = "SELECT " & keyName & ", " & String.Join(", ", columns) & " FROM " & tableName
            adapter = New SqlDataAdapter(selectSql, connection)
            ' The INSERT is followed by a SELECT of the new row by SCOPE_IDENTITY(), so the
            ' server-assigned key and stored values are read back into the DataRow after each
            ' insert.
            adapter.InsertCommand = New SqlCommand("INSERT INTO " & tableName & " (" & String.Join(", ", columns) & ") VALUES (@" &
                String.Join(", @", columns) & "); " & selectSql & " WHERE " & keyName & " = SCOPE_IDENTITY()", connection)
            ' UPDATE writes every non-key column, changed or not, to the row whose key matches.
            ' When an UPDATE or DELETE affects no row, the DataAdapter raises a
            ' DBConcurrencyException.
            adapter.UpdateCommand = New SqlCommand("UPDATE " & tableName & " SET " &
                String.Join(", ", From c In columns Select c & " = @" & c) & " WHERE " & keyName & " = @Original_" & keyName, connection)
            adapter.DeleteCommand = New SqlCommand("DELETE FROM " & tableName & " WHERE " & keyName & " = @Original_" & keyName, connection)
            For Each c In columns
                adapter.InsertCommand.Parameters.Add(New SqlParameter With {.ParameterName = "@" & c, .SourceColumn = c})
                adapter.UpdateCommand.Parameters.Add(New SqlParameter With {.ParameterName = "@" & c, .SourceColumn = c})
            Next
            ' The key parameter takes the row's Original version, so a row whose key was edited in
            ' memory still targets its stored row.
            For Each keyed In {adapter.UpdateCommand, adapter.DeleteCommand}
                keyed.Parameters.Add(New SqlParameter With {.ParameterName = "@Original_" & keyName, .SourceColumn = keyName,
                    .SourceVersion = DataRowVersion.Original, .SqlDbType = SqlDbType.Int})
            Next
            Return adapter
        End Function
    End Class

    Public Class RegData2018TableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("RegData2018", "RegPKey")
        End Sub
    End Class

    Public Class LicenBank2018TableAdapter
        Inherits TableAdapter

        Public Sub New()
            MyBase.New("LicenBank2018", "LBKey")
        End Sub
    End Class

    ''' <summary>Saves the changes of both tables: first the new rows, then the edited, then the deleted.</summary>
    Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder As UpdateOrderOption
        Public Property BackupDataSetBeforeUpdate As Boolean
        Public Property RegData2018TableAdapter As RegData2018TableAdapter
        Public Property LicenBank2018TableAdapter As LicenBank2018TableAdapter

        Public Function UpdateAll(dataSet As rayregdataDataSet) As Integer
            Dim count = 0
            ' States form the outer loop, so the inserts of both tables come before any update,
            ' and RegData2018 goes before LicenBank2018 within each state. The result is the sum
            ' of the rows each call saved.
            For Each state In {DataViewRowState.Added, DataViewRowState.ModifiedCurrent, DataViewRowState.Deleted}
                For Each adapter As TableAdapter In {RegData2018TableAdapter, LicenBank2018TableAdapter}
                    ' An unassigned adapter is skipped. Each call accepts the saved rows' changes,
                    ' so a row is written only once.
                    If adapter IsNot Nothing Then count += adapter.Update(dataSet, state)
                Next
            Next
            Return count
        End Function
    End Class
End Namespace
