' Stand-in for SQL Server Express, which cannot be had here: the SqlConnection, SqlCommand and
' SqlDataReader members that the program calls, handing the SQL on unchanged to SQLite through
' Mono.Data.Sqlite. The database is the file that AttachDbFilename names; where it does not exist
' yet, it is created from Database1.sql, the schema that ships beside the program.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.SqlClient

    ''' <summary>
    ''' Only AttachDbFilename is read from the connection string, and the constructor already opens
    ''' and fills a missing file. SQL Server's SqlConnection rejects unknown keywords and touches no
    ''' database before Open. Parameters also gives Sqlite's collection rather than a
    ''' SqlParameterCollection.
    ''' </summary>
    Public Class SqlConnection
        Friend ReadOnly Inner As SqliteConnection

        Public Sub New(ByVal connectionString As String)
            Dim settings As New Common.DbConnectionStringBuilder With {.ConnectionString = connectionString}
            Dim dataDirectory As String = AppDomain.CurrentDomain.GetData("DataDirectory")
            If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
            Dim file As String = CStr(settings("AttachDbFilename")).Replace("|DataDirectory|", dataDirectory)
            file = file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            Dim isNew As Boolean = Not IO.File.Exists(file)
            Inner = New SqliteConnection("Data Source=" & file)
            If isNew Then
                Inner.Open()
                Using create As New SqliteCommand(IO.File.ReadAllText(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Database1.sql")), Inner)
                    create.ExecuteNonQuery()
                End Using
                Inner.Close()
            End If
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Inner.State
            End Get
        End Property

        Public Sub Open()
            Inner.Open()
        End Sub

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

    Public Class SqlCommand
        Private ReadOnly Inner As SqliteCommand

        Public Sub New(ByVal sql As String, ByVal connection As SqlConnection)
            Inner = New SqliteCommand(sql, connection.Inner)
        End Sub

        Public Property CommandText As String
            Get
                Return Inner.CommandText
            End Get
            Set(ByVal value As String)
                Inner.CommandText = value
            End Set
        End Property

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Inner.Parameters
            End Get
        End Property

        Public Function ExecuteReader() As SqlDataReader
            Return New SqlDataReader(Inner.ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Return Inner.ExecuteNonQuery()
        End Function
    End Class

    Public Class SqlDataReader
        Private ReadOnly Inner As SqliteDataReader

        Friend Sub New(ByVal reader As SqliteDataReader)
            Inner = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return Inner.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Inner(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Inner.Read()
        End Function

        Public Sub Close()
            Inner.Close()
        End Sub
    End Class

End Namespace
