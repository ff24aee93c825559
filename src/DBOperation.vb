''' <summary>
''' The patient records' database, database\icu.mdb, through the same operation as
''' DBOperation2.DBOperate. Values fill the SQL's ? placeholders in order.
''' </summary>
Public Module DBOperation
    Public Function DBOperate(ByVal SQLString As String, ByVal ParamArray Values() As Object) As DataTable
        Return DBOperation2.DBOperate(SQLString, "icu.mdb", Values)
    End Function
End Module
