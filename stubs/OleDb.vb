' Stand-in for the Jet OLE DB provider (Microsoft.Jet.OLEDB.4.0), which can't be had here: the OleDb
' members that DBOperation2 calls, handing the work to SQLite through Mono.Data.Sqlite. The .mdb file
' named by Data Source is a SQLite database, made from the X.sql script beside it when it is missing.
' Of the Jet SQL the program sends, it reads what SQLite would refuse: identifiers that begin with a
' digit, and the functions Year() and Month().
Imports System.IO
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Implements IDisposable

        Friend ReadOnly Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(JetYear))
            SqliteFunction.RegisterFunction(GetType(JetMonth))
        End Sub

        Public Sub New(ByVal connectionString As String)
            Dim file As String = Regex.Match(connectionString, "Data Source\s*=\s*([^;]+)").Groups(1).Value.Trim().Replace("\"c, Path.DirectorySeparatorChar)
            Dim script As String = Path.ChangeExtension(file, ".sql")
            Dim create As Boolean = Not IO.File.Exists(file) AndAlso IO.File.Exists(script)
            Sqlite = New SqliteConnection("Data Source=" & file)
            If create Then
                Sqlite.Open()
                Using command As New SqliteCommand(IO.File.ReadAllText(script), Sqlite)
                    command.ExecuteNonQuery()
                End Using
                Sqlite.Close()
            End If
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Sub Open()
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Sqlite.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend ReadOnly Sqlite As SqliteCommand

        ''' <summary>
        ''' Outside quoted literals, an identifier that begins with a digit (48h再插管, 3hBundle) is
        ''' put in double quotes, as SQLite wants it.
        ''' </summary>
        Public Sub New(ByVal sql As String, ByVal connection As OleDbConnection)
            sql = Regex.Replace(sql, "'(?:[^']|'')*'|(?<![\w.])\d+[^\W\d]\w*", Function(m) If(m.Value.StartsWith("'"), m.Value, """" & m.Value & """"))
            Sqlite = New SqliteCommand(sql, connection.Sqlite)
        End Sub

        Public Property CommandType As CommandType

        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function
    End Class

    Public Class OleDbDataAdapter
        Public ReadOnly Property TableMappings As New Common.DataTableMappingCollection
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataSet As DataSet) As Integer
            Using adapter As New SqliteDataAdapter(SelectCommand.Sqlite)
                For Each mapping As Common.DataTableMapping In TableMappings
                    adapter.TableMappings.Add(mapping.SourceTable, mapping.DataSetTable)
                Next
                Return adapter.Fill(dataSet)
            End Using
        End Function
    End Class

    ''' <summary>
    ''' Jet's Year(date) and Month(date). The number comes back as text, so it compares equal to a
    ''' quoted '2026'.
    ''' </summary>
    Friend MustInherit Class JetDatePart
        Inherits SqliteFunction

        Protected MustOverride Function Part(ByVal value As Date) As Integer

        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return If(IsDBNull(args(0)), args(0), CStr(Part(CDate(args(0)))))
        End Function
    End Class

    <SqliteFunction(Name:="year", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetYear
        Inherits JetDatePart

        Protected Overrides Function Part(ByVal value As Date) As Integer
            Return value.Year
        End Function
    End Class

    <SqliteFunction(Name:="month", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class JetMonth
        Inherits JetDatePart

        Protected Overrides Function Part(ByVal value As Date) As Integer
            Return value.Month
        End Function
    End Class

End Namespace
