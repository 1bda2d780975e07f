' A Windows form that takes an optional range of employee codes and a required page-break choice,
' then passes them as parameters to an embedded report viewer. Leaving either code box looks that
' code up and fills the matching name box. One connection field gets its connection string on load
' and is opened and closed around each lookup. Closing the form re-enables its main-menu entry.
Imports System
Imports System.Data.SqlClient

Public Class STR21
    Private sqlconn As New SqlConnection

    ''' <summary>
    ''' Resets all inputs and the displayed report; called on load and by the clear button.
    ''' </summary>
    Private Sub ClearControl()
        TbxBEMPCODE.Text = ""
        TbxBEmpName.Text = ""
        TbxEEMPCODE.Text = ""
        TbxEEmpName.Text = ""
        TbxNEXTPAGE.Text = ""
        ReportViewerMini1.ClearReport()
    End Sub
    Private Sub STR21_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString()
        ReportViewerMini1.InitReport(New STR21_Report())
        Call ClearControl()
    End Sub

    Private Sub STR21_FormClosed(sender As System.Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTR21.Enabled = True
    End Sub

    Private Sub btnProcess_Click(sender As System.Object, e As System.EventArgs) Handles btnProcess.Click

        ' Only the page-break field is required; both codes may be left blank.
        If TbxNEXTPAGE.Text = "" Then
            MsgBox("กรุณากรอก [เปลี่ยนคนให้ขึ้นหน้าใหม่หรือไม่]")
            TbxNEXTPAGE.Focus()
            Exit Sub
        End If
        ReportViewerMini1.ClearReport()

        Try
            Me.Cursor = Cursors.WaitCursor

            ' A blank code is sent as "0". Other codes are trimmed, so a code of only spaces
            ' passes the blank check and is sent as an empty string.
            ReportViewerMini1.AddParameterWithValue("BEMPCODE", IIf(TbxBEMPCODE.Text = "", "0", TbxBEMPCODE.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("EEMPCODE", IIf(TbxEEMPCODE.Text = "", "0", TbxEEMPCODE.Text.Trim))
            ReportViewerMini1.AddParameterWithValue("NEXTPAGE", TbxNEXTPAGE.Text)

            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnClear_Click(sender As System.Object, e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        ReportViewerMini1.ClearReport()
    End Sub
    ''' <summary>
    ''' Fills the given box with the name from the first row whose PCODE matches, searching
    ''' employees and subcontractors together. With no match, the box is cleared and a message is
    ''' shown.
    ''' </summary>
    Private Sub FINDPNAME(EMPCODE As String, inputTextBox As DevExpress.XtraEditors.TextEdit)
        Try
            sqlconn.Open()
            Dim resultReader As SqlDataReader
            Dim SqlCommand As SqlCommand = sqlconn.CreateCommand
            SqlCommand.CommandText = " SELECT E.PCODE, E.PNAME FROM  " & _
                                     vbTab & "(SELECT PCODE, PNAME, GNAME FROM PS_EMPLOYEE  " & _
                                     vbTab & " UNION  " & _
                                     vbTab & " SELECT PCODE, PNAME, GNAME FROM PS_SUBCONTRACT) E " & _
                                     " WHERE E.PCODE = @PCODE "
            SqlCommand.Parameters.AddWithValue("@PCODE", EMPCODE)
            resultReader = SqlCommand.ExecuteReader
            If resultReader.Read Then
                inputTextBox.Text = resultReader.Item("PNAME").ToString
            Else
                inputTextBox.Text = ""
                MsgBox("ไม่พบรหัสพนักงานที่ระบุ")
            End If
            resultReader.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            ' Closing in Finally runs even after an error, so the shared connection is closed
            ' before the next lookup opens it again.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub TbxBEMPCODE_Leave(sender As System.Object, e As System.EventArgs) Handles TbxBEMPCODE.Leave
        ' An empty code clears the name box without querying.
        If TbxBEMPCODE.Text = "" Then TbxBEmpName.Text = "" : Exit Sub
        Call FINDPNAME(TbxBEMPCODE.Text.Trim, TbxBEmpName)
    End Sub

    Private Sub TbxEEMPCODE_Leave(sender As System.Object, e As System.EventArgs) Handles TbxEEMPCODE.Leave
        If TbxEEMPCODE.Text = "" Then TbxEEmpName.Text = "" : Exit Sub
        Call FINDPNAME(TbxEEMPCODE.Text.Trim, TbxEEmpName)
    End Sub
End Class
