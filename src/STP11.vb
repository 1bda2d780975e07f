' A Windows form that reads year-end stock rows for a range of product codes and one year into
' DataTable1. It then sends each row's stock quantity to a stored procedure inside a single
' transaction, and reloads the rows afterwards. Search and save share one SqlConnection field,
' which is opened just before each database step and closed right after it. Closing the form turns
' the STP11 entry on mainMenu back on.
Imports System.Data.SqlClient
Public Class STP11

    ''' <summary>
    ''' Shared by search and save. It gets its connection string in STP11_Load, so database calls
    ''' depend on that handler having run first.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub STP11_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTP11.Enabled = True
    End Sub

    Private Sub STP11_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        clearData()
        ' Every later Open call on sqlconn uses this connection string.
        sqlconn.ConnectionString = GetAccSqlConnString()
    End Sub

    Private Sub clearData()
        DataTable1.Clear()
    End Sub

    ''' <summary>
    ''' The caller must open conn first. The code range is inclusive at both ends and compared as
    ''' strings, so "A100" to "A200" returns every code from A100 through A200 in ascending order.
    ''' The LEFT JOIN keeps stock rows that have no product entry, with PNAME and PSIZE null. ISNULL
    ''' turns a missing price or quantity into 0.
    ''' </summary>
    Private Sub getPList(ByVal conn As SqlConnection, ByVal BPCODE As String, ByVal EPCODE As String, ByVal YEAR As Integer)
        Try

            Dim comm As SqlCommand = conn.CreateCommand
            comm.CommandText = " SELECT S.PCODE, P.PNAME, P.PSIZE, ISNULL(S.EOY_PRC,0) PPRC, ISNULL(S.EOY_QTY,0) PEQTY, ISNULL(S.STOCK_QTY,0) PBQTY, S.[YEAR] " & _
                               " FROM PS_STOCK_REMAIN S LEFT JOIN PS_PRODUCT_CODE P ON S.PCODE = P.PCODE " & _
                               " WHERE S.PCODE >= @BPCODE " & _
                               " AND S.PCODE <= @EPCODE AND S.YEAR = @YEAR " & _
                               " ORDER BY S.PCODE ASC"
            comm.Parameters.AddWithValue("@BPCODE", BPCODE)
            comm.Parameters.AddWithValue("@EPCODE", EPCODE)
            comm.Parameters.AddWithValue("@YEAR", YEAR)

            Dim da As New SqlDataAdapter
            da.SelectCommand = comm

            ' Fill adds rows to what the table already holds, so the old rows are removed first.
            DataTable1.Clear()
            da.Fill(DataTable1)
        Catch ex As Exception
            ' Any error is only shown in a message, and the table keeps whatever Fill managed to
            ' load.
            msgErr(ex.Message())
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        If TbxBPcode.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทเริ่มต้น")
            TbxBPcode.Focus()
        ElseIf TbxEPcode.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทสิ้นสุด")
            TbxEPcode.Focus()
        ElseIf TbxYear.Text.Trim = "" Then
            msgErr("กรุณาปีค.ศ.")
            TbxYear.Focus()
        ElseIf TbxBPcode.Text.Trim <> "" And TbxEPcode.Text.Trim <> "" Then
            clearData()
            ' Opens the connection only when it is closed, and closes it again after the load, so
            ' the field never stays open between clicks.
            If sqlconn.State = ConnectionState.Closed Then
                sqlconn.Open()
            End If
            getPList(sqlconn, TbxBPcode.Text.Trim, TbxEPcode.Text.Trim, TbxYear.Text.Trim)
            If sqlconn.State = ConnectionState.Open Then
                sqlconn.Close()
            End If
        Else
            clearData()
        End If
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        If TbxBPcode.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทเริ่มต้น")
        ElseIf TbxEPcode.Text.Trim = "" Then
            msgErr("กรุณากรอกรหัสแยกประเภทสิ้นสุด")
        ElseIf TbxYear.Text.Trim = "" Then
            msgErr("กรุณาปีค.ศ.")
        ElseIf DataTable1.Rows.Count = 0 Then
            msgErr("ไม่มีรายการที่สามารถบันทึกข้อมูลได้ในตาราง")
        Else
            Dim isSave As Boolean = False
            Dim trans As SqlTransaction = Nothing

            Try
                sqlconn.Open()
                ' All rows share one transaction, so either every row is saved or none is.
                trans = sqlconn.BeginTransaction
                For Each R As DataRow In DataTable1.Rows
                    Dim comm As SqlCommand = sqlconn.CreateCommand

                    comm.CommandText = "[STP11_PROC001]"
                    comm.CommandType = Data.CommandType.StoredProcedure
                    comm.Transaction = trans
                    comm.Parameters.AddWithValue("@P_PCODE", R("PCODE").ToString.Trim)
                    ' PBQTY is the STOCK_QTY column, sent as trimmed text.
                    comm.Parameters.AddWithValue("@P_STOCKQTY", R("PBQTY").ToString().Trim)
                    comm.Parameters.AddWithValue("@P_YEAR", R("YEAR").ToString().Trim)
                    comm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    comm.ExecuteNonQuery()
                Next

                trans.Commit()
                isSave = True
            Catch ex As Exception
                ' trans is still Nothing if Open or BeginTransaction failed, so there is nothing
                ' to roll back in that case.
                If trans IsNot Nothing Then trans.Rollback()
                msgErr(ex.Message)
            Finally
                ' Closing here, even after a failure, leaves the connection closed for the reload
                ' below.
                sqlconn.Close()
            End Try

            ' After a successful save, the rows are read again so the table shows what is now
            ' stored.
            If isSave Then
                msgOK("บันทึกข้อมูลเรียบร้อย")
                DataTable1.Clear()
                If sqlconn.State = ConnectionState.Closed Then
                    sqlconn.Open()
                End If
                getPList(sqlconn, TbxBPcode.Text.Trim, TbxEPcode.Text.Trim, TbxYear.Text.Trim)
                If sqlconn.State = ConnectionState.Open Then
                    sqlconn.Close()
                End If
            End If
        End If


    End Sub

    ''' <summary>
    ''' Only the two code boxes are emptied; the year box keeps its value.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxBPcode.Text = ""
        TbxEPcode.Text = ""
    End Sub
End Class
