''' <summary>
''' Checks DBOperation against the seeded test database. DBOperate returns the rows of a query. For
''' an insert, update or delete it returns an empty table, and a later query sees the change. It
''' returns Nothing when the statement fails. Statistics returns a query's scalar as a Single.
''' </summary>
Public Class DBOperationTests
    Inherits TestSupport

    <Fact>
    Public Sub QueryGivesItsTable()
        Dim table As DataTable = DBOperation.DBOperate("SELECT 用户名,权限 FROM 用户")
        Assert.Equal(1, table.Rows.Count)
        Assert.Equal("管理员", table.Rows(0)("权限"))
    End Sub

    <Fact>
    Public Sub ChangesGiveAnEmptyTableAndTakeEffect()
        Assert.Empty(DBOperation.DBOperate("INSERT INTO 滤器(名称,类别) VALUES('AN69','血滤器')").Rows)
        Assert.Empty(DBOperation.DBOperate("UPDATE 滤器 SET 名称='M100' WHERE 名称='AN69'").Rows)
        Assert.Equal(1, DBOperation.DBOperate("SELECT * FROM 滤器 WHERE 名称='M100'").Rows.Count)
        Assert.Empty(DBOperation.DBOperate("DELETE FROM 滤器 WHERE 名称='M100'").Rows)
        Assert.Equal(0, DBOperation.DBOperate("SELECT * FROM 滤器").Rows.Count)
    End Sub

    <Fact>
    Public Sub FailureGivesNothingAndAFailedChangeIsShown()
        Assert.Null(DBOperation.DBOperate("SELECT * FROM 没有的表"))
        Dim result As New DataTable
        Dim shown As String = Nothing
        ' Only the failing insert runs under Drive, so the form it raises is caught and its text
        ' is recorded. Result starts as a new table, so the Null check proves that DBOperate
        ' returned Nothing.
        Drive(Sub() result = DBOperation.DBOperate("INSERT INTO 没有的表 VALUES('x')"), onDialog:=Sub(form) shown = form.Text)
        Assert.Null(result)
        Assert.NotNull(shown)
    End Sub

    <Fact>
    Public Sub StatisticsGivesTheScalarAndZeroForNoRow()
        Assert.Equal(5.0F, DBOperation.Statistics("SELECT COUNT(*) FROM 治疗模式"))
        ' A query that finds no row gives 0 rather than an error.
        Assert.Equal(0.0F, DBOperation.Statistics("SELECT 用户名 FROM 用户 WHERE 用户名='无'"))
    End Sub
End Class
