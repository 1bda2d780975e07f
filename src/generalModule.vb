' Holds the current accounting month and year and shared helpers for SQL Server queries and
' DevExpress lookup and grid controls. GetACCMonthYear, IsYearMonthLock_Store and IsYearMonthLock
' share one module-level connection: each sets its connection string from
' Configuration.GetAccSqlConnString, opens it, reads at most one row and closes it in Finally.
' queryDataTable and setLookUpData use a connection supplied by the caller. Errors are shown in
' message boxes rather than thrown, so callers see only a default or partial result.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid

Module generalModule
    ''' <summary>
    ''' Both stay 0 until GetACCMonthYear reads a row; other code reads them through ACC_MONTH and
    ''' ACC_YEAR.
    ''' </summary>
    Private accMonth As Integer
    Private accYear As Integer
    ''' <summary>
    ''' Shared by the three database functions. Each one resets ConnectionString, which is not
    ''' allowed while the connection is open, so these calls must not overlap.
    ''' </summary>
    Private sqlconn As New SqlConnection
    Public Property ACC_MONTH() As Integer
        Get
            Return accMonth
        End Get
        Set(ByVal value As Integer)
            accMonth = value
        End Set
    End Property

    Public Property ACC_YEAR() As Integer
        Get
            Return accYear
        End Get
        Set(ByVal value As Integer)
            accYear = value
        End Set
    End Property

    ''' <summary>
    ''' Only sets Enabled to True on this fixed set of mainMenu items; nothing here disables any
    ''' item.
    ''' </summary>
    Public Sub releaseAllMenu()
        mainMenu.mnuPED00.Enabled = True
        mainMenu.mnuPED01.Enabled = True

        mainMenu.mnuREF03.Enabled = True
        mainMenu.mnuREF05.Enabled = True
        mainMenu.mnuREF06.Enabled = True
        mainMenu.mnuREF07.Enabled = True
        mainMenu.mnuREF13.Enabled = True
        mainMenu.mnuREF17.Enabled = True
        mainMenu.mnuREF22.Enabled = True

        mainMenu.mnuSTF01.Enabled = True
        mainMenu.mnuSTF02.Enabled = True

        mainMenu.mnuCHG_MY.Enabled = True

        mainMenu.mnuCOP01.Enabled = True
        mainMenu.mnuCOST.Enabled = True
        mainMenu.mnuCOST01.Enabled = True
        mainMenu.mnuCOST02.Enabled = True
        mainMenu.mnuCOST10.Enabled = True
        mainMenu.mnuCOSTX.Enabled = True
    End Sub

    ''' <summary>
    ''' Returns False only when an exception occurs. If the query yields no row, it still returns
    ''' True and the month and year keep their previous values.
    ''' </summary>
    Public Function GetACCMonthYear() As Boolean
        Dim accConnStr As String
        Dim flag As Boolean = True


        accConnStr = Configuration.GetAccSqlConnString

        sqlconn.ConnectionString = accConnStr
        Try
            Dim sqlcomm As SqlCommand
            Dim dataReaderY As SqlDataReader
            sqlconn.Open()
            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandText = "select dbo.GET_CURRENT_MONTH() month, dbo.GET_CURRENT_year() year"
            dataReaderY = sqlcomm.ExecuteReader

            If dataReaderY.Read Then
                ' Item returns an Object that is converted implicitly to Integer; a failed
                ' conversion lands in the Catch and makes the result False.
                ACC_MONTH = dataReaderY.Item("month")
                ACC_YEAR = dataReaderY.Item("year")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            flag = False
        Finally
            sqlconn.Close()
        End Try
        Return flag
    End Function

    ''' <summary>
    ''' Clearing first makes Fill replace the rows instead of appending them. If Fill then fails, dt
    ''' is left empty and only the message is shown. Fill opens a closed connection itself and
    ''' closes it again afterwards.
    ''' </summary>
    Public Sub queryDataTable(ByVal sqlconnect As SqlConnection, ByVal qryStr As String, ByVal dt As DataTable)
        Try
            Dim sqlSelect As System.Data.SqlClient.SqlCommand = sqlconnect.CreateCommand
            sqlSelect.CommandText = qryStr

            Dim sqldataAd As System.Data.SqlClient.SqlDataAdapter
            sqldataAd = New System.Data.SqlClient.SqlDataAdapter
            sqldataAd.SelectCommand = sqlSelect
            dt.Clear()
            sqldataAd.Fill(dt)
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills a new DataTable on every call and binds it as the lookup's data source. The editor
    ''' must already define at least two columns, otherwise Columns(1) throws and the error is only
    ''' reported.
    ''' </summary>
    Public Sub setLookUpData(ByVal conn As SqlConnection, ByVal sqlStr As String, ByVal col1Name As String, ByVal col2Name As String, ByVal dispColName As String, ByVal valColName As String, ByVal userLookup As LookUpEdit)
        Dim tg_dt As New DataTable
        Try
            Dim sqlSelect As System.Data.SqlClient.SqlCommand = conn.CreateCommand
            sqlSelect.CommandText = sqlStr

            Dim sqldataAd As System.Data.SqlClient.SqlDataAdapter
            sqldataAd = New System.Data.SqlClient.SqlDataAdapter
            sqldataAd.SelectCommand = sqlSelect
            sqldataAd.Fill(tg_dt)

            userLookup.Properties.DataSource = tg_dt
            userLookup.Properties.Columns(0).FieldName = col1Name
            userLookup.Properties.Columns(1).FieldName = col2Name
            userLookup.Properties.DisplayMember = dispColName
            userLookup.Properties.ValueMember = valColName
            userLookup.ClosePopup()
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        End Try
    End Sub

    Public Function FindGridRow(ByVal GridCtr As GridControl, ByVal GridViewCtr As Views.Grid.GridView, ByVal ColumnName As String, ByVal SearchText As String) As Integer
        Dim mView As DevExpress.XtraGrid.Views.Base.ColumnView = GridCtr.MainView
        Dim res As Integer = 0
        Try
            Dim col = mView.Columns(ColumnName)
            ' Searches from row handle 0. When no row matches, the negative invalid row handle is
            ' focused and returned; if an exception is thrown first, 0 is returned.
            res = mView.LocateByValue(0, col, SearchText)

            GridViewCtr.FocusedRowHandle = res
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Return res
    End Function

    ''' <summary>
    ''' Returns the trimmed text, or DBNull.Value when it is blank, for use as a SQL parameter: "
    ''' A1 " gives "A1" and "   " gives DBNull. A Nothing argument throws.
    ''' </summary>
    Public Function ParamText(ByVal t As String)
        If t.Trim = "" Then
            Return DBNull.Value
        Else
            Return t.Trim
        End If
    End Function

    ''' <summary>
    ''' True only when the database function returns exactly "Y". Any other value, a NULL result
    ''' (ToString gives ""), no row or an error all give False.
    ''' </summary>
    Public Function IsYearMonthLock_Store(ByVal DBDate As String) As Boolean

        Dim accConnStr As String
        Dim flag As Boolean = False


        accConnStr = Configuration.GetAccSqlConnString

        sqlconn.ConnectionString = accConnStr
        Try
            Dim sqlcomm As SqlCommand, Dat As String
            Dim dataReader As SqlDataReader
            sqlconn.Open()

            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandText = "select dbo.ISYEARMONTH_LOCKED_STORE(@DATE) LOCK_FLAG"

            sqlcomm.Parameters.AddWithValue("@DATE", DBDate)

            dataReader = sqlcomm.ExecuteReader

            If dataReader.Read Then
                Dat = dataReader.Item("LOCK_FLAG").ToString
                If Dat = "Y" Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
        Return flag
    End Function

    ''' <summary>
    ''' Same lookup as IsYearMonthLock_Store, but keyed by numeric year and month instead of a date
    ''' string, with the same "Y"-only rule for True.
    ''' </summary>
    Public Function IsYearMonthLock(ByVal Year As Integer, ByVal Month As Integer) As Boolean

        Dim accConnStr As String
        Dim flag As Boolean = False


        accConnStr = Configuration.GetAccSqlConnString

        sqlconn.ConnectionString = accConnStr
        Try
            Dim sqlcomm As SqlCommand, Dat As String
            Dim dataReader As SqlDataReader
            sqlconn.Open()

            sqlcomm = sqlconn.CreateCommand

            sqlcomm.CommandText = "select dbo.ISYEARMONTH_LOCKED(@Year, @Month) LOCK_FLAG"

            sqlcomm.Parameters.AddWithValue("@YEAR", Year)
            sqlcomm.Parameters.AddWithValue("@MONTH", Month)

            dataReader = sqlcomm.ExecuteReader

            If dataReader.Read Then
                Dat = dataReader.Item("LOCK_FLAG").ToString
                If Dat = "Y" Then
                    flag = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
        Return flag
    End Function
End Module
