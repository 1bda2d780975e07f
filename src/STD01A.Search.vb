' Looks up products by partial name match in PS_PRODUCT_CODE over the shared sqlconn, which each
' query handler opens and closes in its Finally block. One handler puts the first matching code
' into TbxPCODE. Another loads matching codes, names and English names into DataTable3, which the
' clear handler empties.
Imports System.Data.SqlClient
Partial Public Class STD01A
    Inherits System.Windows.Forms.Form

    Private Sub BtnSearchByPname_Click(ByVal sender As Object, ByVal e As EventArgs)
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            Dim sqlReader As SqlDataReader
            sqlCmd.CommandText = "SELECT PCODE FROM PS_PRODUCT_CODE WHERE [PNAME] LIKE '%'+@PNAME+'%' "
            sqlCmd.Parameters.AddWithValue("@PNAME", CboPNAME.Text.Trim)
            sqlReader = sqlCmd.ExecuteReader
            ' Only the first row is read, and the query has no ORDER BY, so with several matches
            ' the chosen code is not fixed.
            If sqlReader.Read = True Then
                TbxPCODE.Text = sqlReader.Item("PCODE").ToString.Trim
            Else
                ' With no match the code box is blanked and does not keep the previous code.
                TbxPCODE.Text = ""
            End If
        Catch ex As Exception
            DateFunction.msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub btnSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSearch.Click
        ' Blank or all-space input skips the query, so the previous results stay shown.
        If TbxPnameSearch.Text.Trim = "" Then
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            Dim sqlDa As SqlDataAdapter
            sqlCmd.CommandText = "SELECT PCODE, PNAME, PNAME_ENG FROM PS_PRODUCT_CODE WHERE [PNAME] LIKE '%'+@PNAME+'%'  ORDER BY PCODE "
            sqlCmd.Parameters.AddWithValue("@PNAME", TbxPnameSearch.Text.Trim)
            sqlDa = New SqlDataAdapter
            sqlDa.SelectCommand = sqlCmd
            ' Clearing first stops rows from the previous search from staying beside the new ones.
            DataTable3.Clear()
            sqlDa.Fill(DataTable3)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub btnClearSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClearSearch.Click
        TbxPnameSearch.Text = ""
        DataTable3.Clear()
    End Sub

End Class
