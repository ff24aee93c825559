Imports System.Data.OleDb

Public Class DBOperation2
    ''' <summary>
    ''' Runs SQLString on database\apache.mdb, or on the file named by Database. Values fill its ?
    ''' placeholders in order. It returns a query's rows, an empty table after a data change, and
    ''' Nothing when the statement fails.
    ''' </summary>
    Public Shared Function DBOperate(ByVal SQLString As String, Optional ByVal Database As String = "apache.mdb", Optional ByVal Values() As Object = Nothing) As DataTable
        Dim myTable As New DataTable

        Try
            ' The database file is resolved relative to the executable's folder.
            Dim ConnectionString As String = "Provider = Microsoft.Jet.OLEDB.4.0;Persist Security Info=False;Data Source=" + Application.StartupPath() + "\database\" + Database

            Using AccessConnection As New OleDbConnection(ConnectionString)

            Dim AccessCommand As New OleDbCommand(SQLString, AccessConnection)
            If Values IsNot Nothing Then
                For Each Value As Object In Values
                    AccessCommand.Parameters.AddWithValue("", Value)
                Next
            End If

            AccessCommand.CommandType = CommandType.Text


            '得到SQL语句的类型，区分数据操作和数据查询
            ' The first word, whatever white space stands around it, is one of INSERT, DELETE and
            ' UPDATE in any case for a data change.
            Dim SQLType() As String = SQLString.Split(New Char() {}, StringSplitOptions.RemoveEmptyEntries)
            If {"INSERT", "DELETE", "UPDATE"}.Contains(SQLType(0).ToUpper) Then
                If AccessConnection.State <> ConnectionState.Open Then AccessConnection.Open()

                '执行数据操作语句
                AccessCommand.ExecuteNonQuery()

                If AccessConnection.State Then AccessConnection.Close()

                Return myTable
            Else
                '更改table的属性，这样如果选择年度等和旧表对应填成 @表是的话，表名还是TEMP@表，而不是table1@表，这样就便于所有表的生成了
                Dim myDataSet As New DataSet
                Dim AccessDataAdapter As New OleDbDataAdapter
                ' Fill names its first result "TEMP", which is the table name looked up on return.
                AccessDataAdapter.TableMappings.Add("Table", "TEMP")

                AccessDataAdapter.SelectCommand = AccessCommand

                '-------------------------------------------------------
                If AccessConnection.State <> ConnectionState.Open Then AccessConnection.Open()

                '执行数据操作语句
                AccessCommand.ExecuteNonQuery()

                '关闭Connection
                If AccessConnection.State Then AccessConnection.Close()
                '---------------------------------------------------------

                '---------------------|以下为填充数据集|-----------------------------
                AccessDataAdapter.Fill(myDataSet)

                '只有一个表，用“”引起来是表名，不是数据库，郁闷一下午
                Return myDataSet.Tables("TEMP")
            End If
            End Using

        Catch ex As Exception
            ' Callers get Nothing after any failure; the connection is closed by then.
            Return Nothing
        End Try
    End Function
End Class
