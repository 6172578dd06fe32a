' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono does not implement and
' Linux does not have. It holds only the members that the program calls, and hands the SQL on
' to SQLite through Mono.Data.Sqlite: db1.mdb is an SQLite file made from src/db1.sql.

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        [Integer] = 3
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public Class OleDbConnection
        Private ReadOnly sqlite As New Global.Mono.Data.Sqlite.SqliteConnection()

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        ' The SQLite connection to the file named by Data Source, where |DataDirectory| stands
        ' for the AppDomain's "DataDirectory" data, else the application's base folder.
        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteConnection
            If sqlite.State = ConnectionState.Closed Then
                Dim builder As New Common.DbConnectionStringBuilder()
                builder.ConnectionString = ConnectionString
                Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                Dim file As String = CStr(builder("Data Source")).Replace("|DataDirectory|", folder)
                sqlite.ConnectionString = "Data Source=" & file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End If
            Return sqlite
        End Function

        Public Sub Open()
            If sqlite.State <> ConnectionState.Closed Then
                Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            End If
            ToSqlite().Open()
        End Sub

        Public Sub Close()
            sqlite.Close()
        End Sub
    End Class

    Public Class OleDbParameter
        Public Property Value As Object

        ''' <summary>
        ''' The name is ignored here, while the OleDbParameter of System.Data.OleDb stores it as
        ''' ParameterName.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal value As Object)
            Me.Value = value
        End Sub

        ''' <summary>
        ''' Every argument is ignored and Value stays Nothing, whereas the System.Data.OleDb
        ''' constructor sets the name, type, size and source column.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
        End Sub

        ''' <summary>
        ''' Only the value is kept; the name, type, size, direction and source settings that
        ''' System.Data.OleDb stores are dropped.
        ''' </summary>
        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal sourceColumnNullMapping As Boolean, ByVal value As Object)
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal sourceColumn As String, ByVal sourceVersion As DataRowVersion, ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.Collection(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim parameter As New OleDbParameter(parameterName, value)
            Add(parameter)
            Return parameter
        End Function

        Public Sub AddRange(ByVal values As OleDbParameter())
            For Each parameter As OleDbParameter In values
                Add(parameter)
            Next
        End Sub
    End Class

    Public Class OleDbCommand
        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public ReadOnly Property Parameters As New OleDbParameterCollection()

        ' As in OleDb, names are ignored: the values bind by position to the ? marks.
        Friend Function ToSqlite() As Global.Mono.Data.Sqlite.SqliteCommand
            Dim command As New Global.Mono.Data.Sqlite.SqliteCommand(CommandText, Connection.ToSqlite())
            For Each parameter As OleDbParameter In Parameters
                command.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter() With {.Value = parameter.Value})
            Next
            Return command
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return ToSqlite().ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand
        Public Property InsertCommand As OleDbCommand
        Public Property UpdateCommand As OleDbCommand
        Public Property DeleteCommand As OleDbCommand
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection()

        ' SqliteDataAdapter opens a closed connection for the read and closes it again.
        Private Function Reader() As Global.Mono.Data.Sqlite.SqliteDataAdapter
            Dim adapter As New Global.Mono.Data.Sqlite.SqliteDataAdapter(SelectCommand.ToSqlite())
            For Each mapping As ICloneable In TableMappings
                adapter.TableMappings.Add(mapping.Clone())
            Next
            Return adapter
        End Function

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Return Reader().Fill(dataSet)
        End Function

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return Reader().Fill(dataTable)
        End Function
    End Class
End Namespace
