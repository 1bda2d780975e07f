' Two event handlers that read the product table through the form's shared sqlconn connection. The
' search button filters products by the three text boxes and shows the result in GridControl2. A
' click on GridControl1 rebuilds the ResPCODE lookup list of product codes, headed by a blank row.
Imports System.Data.SqlClient
Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        Try
            Dim sqldap As New SqlDataAdapter
            sqldap.SelectCommand = sqlconn.CreateCommand
            ' A filter is skipped when its trimmed box is empty, since @X = '' is then true. PCODE
            ' matches as a prefix and PNAME and PSIZE anywhere, so "A1" finds "A12" but not "BA1".
            sqldap.SelectCommand.CommandText = " select PCODE, PNAME, PSIZE  " & _
                                               "from PS_PRODUCT_CODE  " & _
                                               "where (PCODE like @PCODE+'%' or @PCODE = '')    " & _
                                               "and (PNAME like '%'+@PNAME+'%' or @PNAME = '')    " & _
                                               "and (PSIZE like '%'+@PSIZE+'%' or @PSIZE = '') "
            sqldap.SelectCommand.Parameters.AddWithValue("@PCODE", TbxSearchPCODE.Text.Trim)
            sqldap.SelectCommand.Parameters.AddWithValue("@PNAME", TbxSearchPNAME.Text.Trim)
            sqldap.SelectCommand.Parameters.AddWithValue("@PSIZE", TbxSearchPSIZE.Text.Trim)
            Dim DtSearchSTP16 As New DataTable
            sqldap.Fill(DtSearchSTP16)
            GridControl2.DataSource = DtSearchSTP16
            ' Columns are rebuilt from the new table each search, replacing any earlier layout.
            GridView2.PopulateColumns()
        Catch ex As Exception
            ' On failure the grid keeps its previous rows.
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The query uses no form input, so every click rebuilds the same list.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        Try
            Dim sqldap As New SqlDataAdapter
            sqldap.SelectCommand = sqlconn.CreateCommand
            ' The LEFT JOIN yields one row per stock or issued-item row; DISTINCT folds these back to
            ' one row per product. A product with neither still appears once.
            sqldap.SelectCommand.CommandText = " SELECT DISTINCT P.PCODE, P.PNAME, P.PSIZE  " & _
                                               "FROM PS_PRODUCT_CODE P LEFT JOIN  " & vbTab & "(SELECT PCODE, STOCK_QTY, LAST_PRC LPRC, CONVERT(VARCHAR(10),LAST_DATE,103) LDATE, LAST_VCODE LVCODE, NULL OBJECT_NO  " & vbTab & "FROM PS_STOCK_REMAIN  " & vbTab & "UNION ALL  " & vbTab & "SELECT PCODE, 0 STOCK_QTY, FIRST_PRC LPRC, CONVERT(VARCHAR(10),OBJECT_DATE,103) LDATE, OBJECT_VCODE LVCODE, OBJECT_NO  " & vbTab & "FROM PS_PERSON_STUFF) PS ON P.PCODE = PS.PCODE  " & _
                                               "ORDER BY P.PCODE "
            Dim DtSearchSTP16 As New DataTable
            sqldap.Fill(DtSearchSTP16)
            ' The blank row is inserted after Fill, so it sits above the sorted codes and gives
            ' the lookup an empty choice.
            Dim drTemp As DataRow = DtSearchSTP16.NewRow()
            drTemp("PCODE") = ""
            drTemp("PNAME") = ""
            drTemp("PSIZE") = ""
            DtSearchSTP16.Rows.InsertAt(drTemp, 0)
            ResPCODE.DataSource = DtSearchSTP16
            ResPCODE.DisplayMember = "PCODE"
            ' Display and value are both PCODE, so choosing the blank row selects "".
            ResPCODE.ValueMember = "PCODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
