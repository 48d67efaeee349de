' The typed data sets: every TableAdapter fills its table from the shipped schema with typed rows, and an
' Update of a changed row reaches the database.
Public Class DataSetTests
    <Fact>
    Public Sub Every_adapter_fills_typed_rows_and_an_update_reaches_the_database()
        TestDb.Fresh()
        Dim adapters = GetType(frm_Main).Assembly.GetTypes().Where(Function(t) t.Name.EndsWith("TableAdapter") AndAlso
            (t.Namespace = "WDay._Wd_dbDataSetTableAdapters" OrElse t.Namespace = "WDay._Db_Gen_dbDataSetTableAdapters")).ToList()
        Assert.Equal(30, adapters.Count)
        For Each t As Type In adapters
            Dim table As DataTable = CType(t.GetMethod("GetData", Type.EmptyTypes).Invoke(Activator.CreateInstance(t), Nothing), DataTable)
            Assert.Equal(t.Name.Replace("TableAdapter", ""), table.TableName)
            For Each row As DataRow In table.Rows
                Assert.Equal(table.TableName & "Row", row.GetType().Name)
            Next
        Next

        Dim pos As New _Wd_dbDataSetTableAdapters.POS_FORMTableAdapter()
        Dim rows As _Wd_dbDataSet.POS_FORMDataTable = pos.GetData()
        Dim first As _Wd_dbDataSet.POS_FORMRow = rows(0)
        first.POS_X = 321
        Assert.Equal(1, pos.Update(rows))
        Assert.Equal(321L, TestDb.Scalar("Wd.db", "SELECT POS_X FROM POS_FORM WHERE ID_F = " & first.ID_F))
    End Sub
End Class
