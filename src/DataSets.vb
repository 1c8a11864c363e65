''' <summary>
''' The three datasets that f1 and Dialog1 bind to, with only the table and the columns that
''' their callers use. As in the other datasets, the database assigns the IDs: a new row counts
''' down from -1 until it is saved.
''' </summary>
Friend Module DataSetTables
    Function AddTable(ByVal dataSet As DataSet, ByVal name As String, ByVal ParamArray columns() As DataColumn) As DataTable
        Dim id As New DataColumn("ID", GetType(Integer)) With {.AutoIncrement = True, .AutoIncrementSeed = -1, .AutoIncrementStep = -1, .AllowDBNull = False}
        Dim table As New DataTable(name)
        table.Columns.Add(id)
        table.Columns.AddRange(columns)
        table.PrimaryKey = {id}
        dataSet.Tables.Add(table)
        Return table
    End Function
End Module

Partial Public Class mysystemDataSet
    Inherits DataSet

    Public ReadOnly mssystem As DataTable = AddTable(Me, "mssystem", New DataColumn("mincal", GetType(Double)), New DataColumn("muxcal", GetType(Double)), New DataColumn("defy", GetType(Integer)))
End Class

Partial Public Class FoodsDataSet1
    Inherits DataSet

    Public ReadOnly Foods As DataTable = AddTable(Me, "Foods", New DataColumn("FoodName", GetType(String)), New DataColumn("Calorie Numeric Unit", GetType(Double)), New DataColumn("Calorie Unit", GetType(String)), New DataColumn("Calorie", GetType(Double)), New DataColumn("How much", GetType(Integer)))
End Class

Partial Public Class IsorNoDataSet
    Inherits DataSet

    Public ReadOnly num1 As DataTable = AddTable(Me, "num1", New DataColumn("num", GetType(Integer)))
End Class
