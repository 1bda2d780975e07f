Imports System.Data.SqlClient

Public Class COST02
    ''' <summary>
    ''' The one connection is shared by the form's handlers. btnTRANSFER_Click opens it and its
    ''' Finally closes it, so it stays closed between transfers.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub COST02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this screen's main-menu entry on close so it can be opened again.
        mainMenu.mnuCOST02.Enabled = True
    End Sub

    Private Sub COST02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once on load, before any transfer can open the connection.
        sqlconn.ConnectionString = GetAccSqlConnString()
        ' clearData blanks the year, which is then filled in again just below.
        clearData()
        ' As on COST01: the current year, and both months the current one.
        tbxYEAR.Text = Date.Now.Year.ToString
        UC_CMB_MONTH1.cmbMonth.Text = Date.Now.Month.ToString
        UC_CMB_MONTH2.cmbMonth.Text = Date.Now.Month.ToString
    End Sub

    ''' <summary>
    ''' This blanks the year, the choice and the file path, but the two month boxes keep their
    ''' values.
    ''' </summary>
    Private Sub clearData()
        tbxYEAR.Text = ""
        TextEdit1.Text = ""
        TextEdit2.Text = ""
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim dlg As New SaveFileDialog
        If dlg.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Only the chosen path is stored here. The file is written on transfer, where
            ' WriteAllLines creates it or overwrites it.
            TextEdit2.Text = dlg.FileName
        End If
    End Sub

    ''' <summary>
    ''' Writes the COST rows of the year and months to the file, one line a row, its fields separated
    ''' by commas: choice 1 (the note) GCODE,PCODE,quantity,average price (value / quantity) of each
    ''' department's material; choice 2 GCODE,value of each department.
    ''' </summary>
    Private Sub btnTRANSFER_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTRANSFER.Click
        ' Each check shows a message and stops before the connection is ever opened.
        If tbxYEAR.Text = "" Then
            MsgBox("กรุณากรอก ปี ก่อน")
            Exit Sub
        End If
        ' The choice must be exactly "1" or "2", so "1 " with a trailing space is rejected.
        If TextEdit1.Text <> "1" And TextEdit1.Text <> "2" Then
            MsgBox("กรุณากรอก เลือกที่ต้องการ (1 หรือ 2) ก่อน")
            Exit Sub
        End If
        If TextEdit2.Text = "" Then
            MsgBox("กรุณากรอก เก็บลงแฟ้ม ก่อน")
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            If TextEdit1.Text = "1" Then
                ' NULLIF turns a zero quantity into NULL, so the price comes out NULL instead of
                ' failing on division. For example, AMT 250 over QTY 4 gives 62.50.
                sqlcmd.CommandText = "SELECT GCODE, PCODE, SUM(QTY) QTY, ROUND(SUM(AMT) / NULLIF(SUM(QTY), 0), 2) PRC FROM PS_COST " & _
                                     "WHERE [YEAR] = @YEAR AND [MONTH] BETWEEN @BMONTH AND @EMONTH GROUP BY GCODE, PCODE ORDER BY GCODE, PCODE"
            Else
                sqlcmd.CommandText = "SELECT GCODE, SUM(AMT) AMT FROM PS_COST " & _
                                     "WHERE [YEAR] = @YEAR AND [MONTH] BETWEEN @BMONTH AND @EMONTH GROUP BY GCODE ORDER BY GCODE"
            End If
            sqlcmd.Parameters.AddWithValue("@YEAR", tbxYEAR.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@BMONTH", UC_CMB_MONTH1.cmbMonth.Text)
            sqlcmd.Parameters.AddWithValue("@EMONTH", UC_CMB_MONTH2.cmbMonth.Text)
            Dim lines As New List(Of String)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            While dr.Read
                ' The array size follows the query's column count: four for choice 1 and two for
                ' choice 2.
                Dim fields(dr.FieldCount - 1) As String
                For i As Integer = 0 To dr.FieldCount - 1
                    ' Convert.ToString gives an empty string for DBNull, so a NULL price becomes
                    ' an empty last field, as in "G1,P1,0,". Invariant culture keeps "." as the
                    ' decimal mark, so commas only ever separate fields.
                    fields(i) = Convert.ToString(dr(i), Globalization.CultureInfo.InvariantCulture)
                Next
                lines.Add(String.Join(",", fields))
            End While
            ' The file is written only after every row has been read, so a query with no rows
            ' gives an empty file.
            IO.File.WriteAllLines(TextEdit2.Text, lines.ToArray)
            MsgBox("ดำเนินการเรียบร้อยแล้ว " & lines.Count & " รายการ")
        Catch ex As Exception
            ' An error from the connection, the query or the file write shows its message here.
            ' Nothing is written if the error comes before WriteAllLines.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
