' Cancels a received record by running the STP04_DELETE stored procedure once for each row in
' DataTable1, all inside one transaction, and then resets the form when the commit succeeds. A
' second handler moves focus away from the submaker checkbox whenever it gains focus.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Partial Public Class STP04
    Inherits System.Windows.Forms.Form

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        ' Cancellation goes on only when validateSave returns True and a reference number has been
        ' entered.
        If Not validateSave() Then Return

        If TbxRefNo.Text.Trim = "" Then
            msgErr("กรุณากรอก REF NO.")
            TbxRefNo.Focus()
            Exit Sub
        End If
        If msgQA("ต้องการยกเลิกข้อมูลเลขที่รับ " & TbxRefNo.Text.Trim & " หรือไม่?") = Windows.Forms.DialogResult.Yes Then
            Dim Rbool As Boolean = False
            Dim bool As Boolean = False
            Dim objectitem As String = "ไอเท็มที่ "
            Dim sqlTrans As SqlTransaction = Nothing
            Try
                sqlconn.Open()
                ' All per-row deletions share one transaction, so a failure on any row rolls back
                ' every earlier row and leaves nothing partly cancelled.
                sqlTrans = sqlconn.BeginTransaction()
                For Each dr As DataRow In DataTable1.Rows
                    Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                    sqlcomm.Transaction = sqlTrans
                    sqlcomm.Connection = sqlconn
                    sqlcomm.CommandType = CommandType.StoredProcedure
                    sqlcomm.CommandText = "[STP04_DELETE]"
                    sqlcomm.Parameters.AddWithValue("@P_REFNO", TbxRefNo.Text.Trim)
                    ' The year is characters 7 to 10 of the start-date text, so "15/03/2566" gives
                    ' "2566". Shorter text throws inside the Try and is rolled back.
                    sqlcomm.Parameters.AddWithValue("@P_YEAR", TbxSDate.Text.Trim.Substring(6, 4))
                    ' A blank ITEM or OBJECT_NO is sent as DBNull rather than as an empty string.
                    sqlcomm.Parameters.AddWithValue("@P_ITEM", IIf(dr("ITEM").ToString.Trim = "", DBNull.Value, dr("ITEM").ToString.Trim))
                    sqlcomm.Parameters.AddWithValue("@P_OBJECT_NO", IIf(dr("OBJECT_NO").ToString.Trim = "", DBNull.Value, dr("OBJECT_NO").ToString.Trim))
                    sqlcomm.Parameters.AddWithValue("@P_ISSUE_DATE", ThDate2DBDate(TbxSDate.Text.Trim))
                    sqlcomm.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                    sqlcomm.ExecuteNonQuery()
                Next
                sqlTrans.Commit()
                ' Set only after the commit, so the form reset below runs only on success.
                Rbool = True
            Catch ex As Exception
                If sqlTrans IsNot Nothing Then sqlTrans.Rollback()
                msgErr(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            If Rbool Then
                msgOK("ยกเลิกรายการเรียบร้อย")
                ' On success the form is cleared, the object-number box is re-enabled and
                ' getLastNo is called.
                clearData()
                clearGData()
                DataTable1.Clear()
                tbxGOBJECT_NO.Enabled = True
                getLastNo()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Entering the checkbox always sends focus on to tbxGOBJECT_NO.
    ''' </summary>
    Private Sub ChkSubmakerFlag_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSubmakerFlag.Enter
        tbxGOBJECT_NO.Focus()
    End Sub

End Class
