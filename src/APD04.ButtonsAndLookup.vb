' Handles vendor lookup and the form's buttons. Leaving the vendor code box clears the form, looks
' the code up among vendors whose CANCEL_FLAG is null and fills in the name. When a year is also
' filled in, it reloads the detail rows and totals through LoadDetail and summary. The save, clear
' and delete buttons reset or refresh the same controls. Print sends the year and vendor range to
' the report viewer, and editing any monthly amount box recomputes the totals.
Imports System.Data.SqlClient
Partial Public Class APD04
    Inherits System.Windows.Forms.Form

    Private Sub TbxVCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVCODE.Leave
        ' The form is cleared before the lookup, so an unknown code leaves only the code box
        ' filled.
        ClearControl()
        If (TbxVCODE.Text.Trim <> "") Then
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = "select VCODE, VNAME from PS_VENDER where CANCEL_FLAG is null and VCODE = @VCODE"
                cmd.Parameters.AddWithValue("@VCODE", TbxVCODE.Text.Trim)
                Dim rd As SqlDataReader = cmd.ExecuteReader
                If (rd.Read) Then
                    TbxVNAME.Text = rd.Item("VNAME").ToString
                Else
                    MsgBox("ไม่พบรหัสเจ้าหนี้นี้")
                    TbxVCODE.Focus()
                    ' The Finally block still closes the connection on this early Return, and
                    ' LoadDetail is skipped. If an exception is caught instead, execution
                    ' continues to the year check below.
                    Return
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            If (TbxYEAR.Text.Trim <> "") Then
                LoadDetail()
                summary()
            End If
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        TbxBVCode.Text = ""
        TbxEVCode.Text = ""
        TbxVCODE.Text = ""
        TbxVCODE.Focus()
    End Sub

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click
        ' Nothing is written unless ValidateSave returns True. The reload afterwards shows the
        ' stored rows and totals.
        If (ValidateSave()) Then
            SaveData()
            LoadDetail()
            summary()
        End If
    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click
        If MessageBox.Show("ต้องการลบข้อมูลนี้ใช่หรือไม่ ?", "ยืนยันการทำงาน", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            ' The delete runs only on an explicit Yes. The clear and focus reset the form for a
            ' new vendor code.
            DeleteData()
            ClearControl()
            TbxVCODE.Text = ""
            TbxVCODE.Focus()
        End If
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If (TbxYEAR.Text = "") Then
            MsgBox("กรุณากรอก [ปี] ก่อนแสดงรายงาน")
            TbxYEAR.Focus()
            Return
        End If
        Try
            Cursor = Cursors.WaitCursor


            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)
            ' An empty begin or end vendor code is sent as the string "0", so the report always
            ' receives both range parameters.
            ReportViewerMini1.AddParameterWithValue("BVCODE", IIf(TbxBVCode.Text = "", "0", TbxBVCode.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("EVCODE", IIf(TbxEVCode.Text = "", "0", TbxEVCode.Text.Trim))
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
        ' This runs after the Try block whether or not the report call failed, so the report tab
        ' is shown either way.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    ''' <summary>
    ''' There are 48 boxes here, 12 months for each of the BAMT, BAL, CAMT and PAMT fields. They all
    ''' share this handler, so a change in any one recomputes the totals.
    ''' </summary>
    Private Sub TbxJAN_BAMT_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxJAN_BAMT.EditValueChanged, TbxFEB_BAMT.EditValueChanged, TbxMAR_BAMT.EditValueChanged, TbxAPR_BAMT.EditValueChanged, TbxMAY_BAMT.EditValueChanged, TbxJUN_BAMT.EditValueChanged, TbxJUL_BAMT.EditValueChanged, TbxAUG_BAMT.EditValueChanged, TbxSEP_BAMT.EditValueChanged, TbxOCT_BAMT.EditValueChanged, TbxNOV_BAMT.EditValueChanged, TbxDEC_BAMT.EditValueChanged, TbxJAN_BAL.EditValueChanged, TbxFEB_BAL.EditValueChanged, TbxMAR_BAL.EditValueChanged, TbxAPR_BAL.EditValueChanged, TbxMAY_BAL.EditValueChanged, TbxJUN_BAL.EditValueChanged, TbxJUL_BAL.EditValueChanged, TbxAUG_BAL.EditValueChanged, TbxSEP_BAL.EditValueChanged, TbxOCT_BAL.EditValueChanged, TbxNOV_BAL.EditValueChanged, TbxDEC_BAL.EditValueChanged, TbxJAN_CAMT.EditValueChanged, TbxFEB_CAMT.EditValueChanged, TbxMAR_CAMT.EditValueChanged, TbxAPR_CAMT.EditValueChanged, TbxMAY_CAMT.EditValueChanged, TbxJUN_CAMT.EditValueChanged, TbxJUL_CAMT.EditValueChanged, TbxAUG_CAMT.EditValueChanged, TbxSEP_CAMT.EditValueChanged, TbxOCT_CAMT.EditValueChanged, TbxNOV_CAMT.EditValueChanged, TbxDEC_CAMT.EditValueChanged, TbxJAN_PAMT.EditValueChanged, TbxFEB_PAMT.EditValueChanged, TbxMAR_PAMT.EditValueChanged, TbxAPR_PAMT.EditValueChanged, TbxMAY_PAMT.EditValueChanged, TbxJUN_PAMT.EditValueChanged, TbxJUL_PAMT.EditValueChanged, TbxAUG_PAMT.EditValueChanged, TbxSEP_PAMT.EditValueChanged, TbxOCT_PAMT.EditValueChanged, TbxNOV_PAMT.EditValueChanged, TbxDEC_PAMT.EditValueChanged

        summary()

    End Sub

End Class
