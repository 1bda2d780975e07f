' The program's database access through SqlClient, as the forms use it, over the SQL Server
' stand-in: the period and month-lock helpers, parameters, procedures, transactions, errors, and
' the T-SQL the forms write.
Public Class DatabaseTests
    ''' <summary>
    ''' App.Main runs first so the program is up and signed in before its connection string is read.
    ''' The connection comes back unopened, and tests that send commands directly open it
    ''' themselves.
    ''' </summary>
    Private Shared Function Connection() As SqlConnection
        App.Main()
        Return New SqlConnection(Configuration.GetAccSqlConnString())
    End Function

    ''' <summary>
    ''' The rows come through the program's own queryDataTable, so the test sees a result as the
    ''' forms do. The connection is disposed as soon as the fill returns.
    ''' </summary>
    Private Shared Function Query(ByVal sql As String) As DataTable
        Dim dt As New DataTable
        Using conn = Connection()
            generalModule.queryDataTable(conn, sql, dt)
        End Using
        Return dt
    End Function

    <Fact>
    Public Sub SavedPeriodIsReadBackByGetACCMonthYear()
        ' ACC_MONTH and ACC_YEAR are shared globals that FormDriver's PeriodDay and LockMonth
        ' read, so Finally puts them back rather than leaving 7/2031 for later tests.
        Dim month = ACC_MONTH, year = ACC_YEAR
        Try
            Using conn = Connection()
                conn.Open()
                ' Each pair is an item name and its value, saved under type SYSDATA by one
                ' procedure call each. Both values go as strings, and GetACCMonthYear must read
                ' them back as the numbers 7 and 2031.
                For Each item In {New String() {"CURRENT_MONTH", "7"}, New String() {"CURRENT_YEAR", "2031"}}
                    Dim cmd = conn.CreateCommand()
                    cmd.CommandType = CommandType.StoredProcedure
                    cmd.CommandText = "[UPDATE_PS_LOV_MASTER]"
                    cmd.Parameters.AddWithValue("@P_TYPE", "SYSDATA")
                    ' SqlClient does not send a parameter whose value is Nothing, so an SQL NULL
                    ' has to be given as DBNull.Value.
                    cmd.Parameters.AddWithValue("@P_SUBTYPE", DBNull.Value)
                    cmd.Parameters.AddWithValue("@P_ITEM_NAME", item(0))
                    cmd.Parameters.AddWithValue("@P_ITEM_VALUE", item(1))
                    cmd.Parameters.AddWithValue("@P_USER_ID", "ADMIN")
                    cmd.ExecuteNonQuery()
                Next
            End Using
            Assert.True(generalModule.GetACCMonthYear())
            Assert.Equal(7, ACC_MONTH)
            Assert.Equal(2031, ACC_YEAR)
        Finally
            ACC_MONTH = month : ACC_YEAR = year
        End Try
    End Sub

    <Fact>
    Public Sub MonthLocksAreReadPerMonth()
        App.Scalar("INSERT INTO PS_YEARMONTH_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES (2001, 1, '*')")
        App.Scalar("INSERT INTO PS_YEARMONTH_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES (2001, 2, NULL)")
        App.Scalar("INSERT INTO PS_STORE_YEARMONTH_LOCK VALUES (2001, 3, '*', 'ADMIN', GETDATE())")
        ' Only a '*' flag locks a month. Month 2 has a row whose flag is NULL and gives False, and
        ' month 3 is locked only in the store table, which IsYearMonthLock does not read.
        Assert.True(generalModule.IsYearMonthLock(2001, 1))
        Assert.False(generalModule.IsYearMonthLock(2001, 2))
        Assert.False(generalModule.IsYearMonthLock(2001, 3))
        ' The store check takes a date string. 2001-03-31 falls in month 3, which is locked in the
        ' store table. 2001-01-15 falls in month 1, which is locked only in PS_YEARMONTH_LOCK, so
        ' it gives False.
        Assert.True(generalModule.IsYearMonthLock_Store("2001-03-31"))
        Assert.False(generalModule.IsYearMonthLock_Store("2001-01-15"))
    End Sub

    <Fact>
    Public Sub QueryDataTableRefillReplacesTheRows()
        Dim dt As New DataTable
        Using conn = Connection()
            generalModule.queryDataTable(conn, "SELECT PARAM, VALUE FROM CS_LOV_MASTER", dt)
            Dim first = dt.Rows.Count
            Assert.True(first > 0)
            ' The second fill uses the same DataTable, so an equal count shows its rows are
            ' replaced rather than appended.
            generalModule.queryDataTable(conn, "SELECT PARAM, VALUE FROM CS_LOV_MASTER", dt)
            Assert.Equal(first, dt.Rows.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ParametersOfEachTypeComeBackAsSent()
        Using conn = Connection()
            conn.Open()
            ' Each parameter comes straight back as a column. AddWithValue types them from the
            ' .NET value: 9000000000 exceeds Int32 and goes as bigint, String as nvarchar, Decimal
            ' as decimal, Date as datetime, Boolean as bit, and Double as float.
            Dim cmd As New SqlCommand("SELECT @i AS I, @l AS L, @d AS D, @s AS S, @t AS T, @b AS B, @f AS F, @n AS N", conn)
            cmd.Parameters.AddWithValue("@i", 42)
            cmd.Parameters.AddWithValue("@l", 9000000000L)
            cmd.Parameters.AddWithValue("@d", 1234.56D)
            ' The Thai text, including its single quotes, must come back character for character.
            cmd.Parameters.AddWithValue("@s", "ผู้ขาย 'A'")
            cmd.Parameters.AddWithValue("@t", New Date(2024, 2, 29, 13, 45, 0))
            cmd.Parameters.AddWithValue("@b", True)
            cmd.Parameters.AddWithValue("@f", 0.25)
            cmd.Parameters.AddWithValue("@n", DBNull.Value)
            Using r = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal(42, CInt(r("I")))
                Assert.Equal(9000000000L, CLng(r("L")))
                Assert.Equal(1234.56D, CDec(r("D")))
                Assert.Equal("ผู้ขาย 'A'", r("S").ToString())
                Assert.Equal(New Date(2024, 2, 29, 13, 45, 0), CDate(r("T")))
                Assert.True(CBool(r("B")))
                Assert.Equal(0.25, CDbl(r("F")))
                Assert.True(IsDBNull(r("N")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ProcedureOutputParameterComesBack()
        Using conn = Connection()
            conn.Open()
            Dim cmd = conn.CreateCommand()
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[PSP01_GEN_PO_NO_SEQUENCE]"
            cmd.Parameters.AddWithValue("@p_PO_DATE", "2024-03-05")
            cmd.Parameters.AddWithValue("@p_UNIT_PRICE", "D")
            ' SqlClient needs a nonzero Size on a variable-length output parameter, so 255 is
            ' given here.
            cmd.Parameters.Add("@out_seq", SqlDbType.VarChar, 255)
            cmd.Parameters("@out_seq").Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()
            ' The expected prefix is taken from the PO date 2024-03-05, giving year 24 and month
            ' 03, so "2403".
            Assert.StartsWith("2403", cmd.Parameters("@out_seq").Value.ToString())
        End Using
    End Sub

    <Fact>
    Public Sub RolledBackTransactionLeavesNoRowAndErrorsRaise()
        Using conn = Connection()
            conn.Open()
            Dim tran = conn.BeginTransaction()
            Dim cmd As New SqlCommand("INSERT INTO PS_BANK (PS_BANK_CODE, BANK_NAME) VALUES ('RB1', 'x')", conn, tran)
            cmd.ExecuteNonQuery()
            tran.Rollback()
        End Using
        ' Rollback ran before the connection was disposed, so a fresh connection must count no RB1
        ' row.
        Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_BANK WHERE PS_BANK_CODE = 'RB1'")))
        Dim ex = Assert.Throws(Of SqlException)(Sub() App.Scalar("SELECT NO_SUCH_COLUMN FROM PS_BANK"))
        ' The message is lowercased before the check because the column name may come back in a
        ' different case.
        Assert.Contains("no_such_column", ex.Message.ToLower())
    End Sub

    <Fact>
    Public Sub SelectExpressionsAsTheFormsWriteThem()
        App.Scalar("INSERT INTO PS_BANK (PS_BANK_CODE, BANK_AC, BANK_NAME) VALUES ('X1', NULL, 'ธนาคาร')")
        ' Traced: 'X1' + '-' + ISNULL(NULL, 'none') gives "X1-none". Style 103 gives dd/mm/yyyy,
        ' so "05/03/2024". STR(12.6, 5) rounds to 13, right-aligned in five characters. SUBSTRING
        ' counts from 1. LIKE 'x%' matches 'X1' only under a case-insensitive comparison. The
        ' alias "month" has no AS.
        Dim dt = Query("SELECT TOP 1 [PS_BANK_CODE] + '-' + ISNULL(BANK_AC, 'none') AS CODE_AC, " &
                       "CONVERT(varchar(10), CONVERT(datetime, '2024-03-05', 20), 103) AS D103, " &
                       "STR(12.6, 5) AS S, SUBSTRING(BANK_NAME, 1, 3) AS SUB, " &
                       "YEAR('2024-03-05') AS Y, MONTH('2024-03-05') AS M, DAY('2024-03-05') AS DD, " &
                       "YEAR(GETDATE()) AS NOW_Y, dbo.GET_CURRENT_MONTH() month " &
                       "FROM PS_BANK WHERE PS_BANK_CODE LIKE 'x' + '%' ORDER BY PS_BANK_CODE")
        Assert.Equal(1, dt.Rows.Count)
        Dim r = dt.Rows(0)
        Assert.Equal("X1-none", r("CODE_AC"))
        Assert.Equal("05/03/2024", r("D103"))
        Assert.Equal("   13", r("S"))
        Assert.Equal("ธนา", r("SUB"))
        Assert.Equal(2024, CInt(r("Y")))
        Assert.Equal(3, CInt(r("M")))
        Assert.Equal(5, CInt(r("DD")))
        Assert.Equal(Date.Today.Year, CInt(r("NOW_Y")))
        Assert.True(dt.Columns.Contains("month"))
    End Sub

    <Fact>
    Public Sub OldOuterJoinKeepsUnmatchedRows()
        App.Scalar("INSERT INTO PS_BANK (PS_BANK_CODE, BANK_NAME) VALUES ('OJ1', 'a')")
        App.Scalar("INSERT INTO PS_BANK (PS_BANK_CODE, BANK_NAME) VALUES ('OJ2', 'b')")
        App.Scalar("INSERT INTO CS_LOV_MASTER (PARAM, VALUE) VALUES ('OJ1', 'matched')")
        ' *= is the old left outer join, so every PS_BANK row is kept. OJ1 meets its CS_LOV_MASTER
        ' row, and OJ2 gets NULL. ORDER BY puts OJ1 first.
        Dim dt = Query("SELECT B.PS_BANK_CODE, L.VALUE FROM PS_BANK B, CS_LOV_MASTER L " &
                       "WHERE B.PS_BANK_CODE *= L.PARAM AND B.PS_BANK_CODE LIKE 'OJ%' ORDER BY B.PS_BANK_CODE")
        Assert.Equal(2, dt.Rows.Count)
        Assert.Equal("matched", dt.Rows(0)("VALUE"))
        Assert.True(IsDBNull(dt.Rows(1)("VALUE")))
    End Sub

    <Fact>
    Public Sub StatementFormsOfTheForms()
        Dim upsert = "IF EXISTS (SELECT * FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = 2002 AND MONTH = 4) " &
                     "BEGIN UPDATE PS_STORE_YEARMONTH_LOCK SET LOCK_FLAG = '*' WHERE YEAR = 2002 AND MONTH = 4 END " &
                     "ELSE BEGIN INSERT PS_STORE_YEARMONTH_LOCK VALUES (2002, 4, NULL, 'ADMIN', GETDATE()) END"
        ' On the first run no row exists, so the ELSE branch inserts one with a NULL flag. The
        ' second run finds that row and the UPDATE sets '*'. INSERT without INTO is T-SQL.
        App.Scalar(upsert)
        Assert.True(IsDBNull(App.Scalar("SELECT LOCK_FLAG FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = 2002 AND MONTH = 4")))
        App.Scalar(upsert)
        Assert.Equal("*", App.Scalar("SELECT LOCK_FLAG FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = 2002 AND MONTH = 4"))
        ' One batch holds two statements separated by a semicolon, and both must run. DELETE
        ' without FROM is T-SQL.
        App.Scalar("DELETE PS_STORE_YEARMONTH_LOCK WHERE YEAR = 2002; INSERT INTO PS_BANK (PS_BANK_CODE) VALUES ('ST1')")
        Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_STORE_YEARMONTH_LOCK WHERE YEAR = 2002")))
        Assert.Equal(1, CInt(App.Scalar("SELECT COUNT(*) FROM PS_BANK WHERE PS_BANK_CODE = 'ST1'")))
    End Sub
End Class
