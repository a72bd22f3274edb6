' Stand-in for the OLE DB provider (System.Data.OleDb), which Mono does not implement, and
' for the Jet engine behind it, which is Windows-only. Built only where the build is not on
' Windows. It holds the members that Form1 calls and reads the recipe database, an SQLite
' file made from src/Receitas.sql, through Mono.Data.Sqlite. The environment variable
' OLEDB_DATA_SOURCE, where set, takes the place of the connection string's Data Source.
Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        VarWChar
        [Integer]
    End Enum

    Public Class OleDbConnection
        Public ConnectionString As String

        Friend ReadOnly Property DataSource() As String
            Get
                Dim builder As New Common.DbConnectionStringBuilder
                builder.ConnectionString = ConnectionString
                Dim path As String = Environment.GetEnvironmentVariable("OLEDB_DATA_SOURCE")
                If path = "" Then path = builder("Data Source")
                Return path
            End Get
        End Property
    End Class

    Public Class OleDbParameter
        Public ParameterName As String
        Public Value As Object

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal srcColumn As String)
            ParameterName = name
        End Sub

        Public Sub New(ByVal parameterName As String, ByVal dbType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            Me.ParameterName = parameterName
            Me.Value = value
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits Collections.ObjectModel.KeyedCollection(Of String, OleDbParameter)

        Protected Overrides Function GetKeyForItem(ByVal item As OleDbParameter) As String
            Return item.ParameterName
        End Function
    End Class

    Public Class OleDbCommand
        Public CommandText As String
        Public Connection As OleDbConnection
        Public ReadOnly Parameters As New OleDbParameterCollection
    End Class

    Public Class OleDbDataAdapter
        Inherits Common.DataAdapter

        Public SelectCommand, InsertCommand, UpdateCommand, DeleteCommand As OleDbCommand

        ' Runs the SelectCommand's SQL with its parameters' values in order, for its ? markers,
        ' and fills the DataSet through the TableMappings of the source table "Table".
        Public Overrides Function Fill(ByVal dataSet As DataSet) As Integer
            Using connection As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & SelectCommand.Connection.DataSource & ";FailIfMissing=True")
                connection.Open()
                Using command As Mono.Data.Sqlite.SqliteCommand = connection.CreateCommand()
                    command.CommandText = SelectCommand.CommandText
                    For Each parameter As OleDbParameter In SelectCommand.Parameters
                        command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = parameter.Value})
                    Next
                    Using reader As IDataReader = command.ExecuteReader()
                        Return Fill(dataSet, "Table", reader, 0, 0)
                    End Using
                End Using
            End Using
        End Function
    End Class

End Namespace
