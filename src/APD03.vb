Imports System.Data.SqlClient

Public Class APD03
    Dim sqlconn As New SqlClient.SqlConnection(GetAccSqlConnString())


    ''' <summary>
    ''' Leaves TbxCHEQUE_NO untouched, so a lookup keeps the number the user typed; only
    ''' btnCLEAR_Click also blanks it.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxPAY_DATE.Text = ""
        Me.TbxCHEQUE_DATE.Text = ""
        Me.TbxVCODE.Text = ""
        Me.TbxVNAME.Text = ""
        Me.TbxAMOUNT.Text = ""
        Me.TbxCHEQUE_TYPE.Text = ""
        Me.TbxBANK_CODE.Text = ""


    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlClient.SqlCommand

            sqlcomm = sqlconn.CreateCommand

            ' Style 103 in CONVERT turns both dates into day-first dd/mm/yyyy text, so the text
            ' boxes get ready-formatted strings rather than date values.
            sqlcomm.CommandText = " select CHEQUE_NO, convert(varchar(10),PAY_DATE,103) PAY_DATE, convert(varchar(10),CHEQUE_DATE,103) CHEQUE_DATE  " _
                                & "	, VCODE, VNAME, AMOUNT, CHEQUE_TYPE, BANK_CODE  from PS_CHEQUE  where CHEQUE_NO = @CHEQUE_NO "

            ' Binds the trimmed number as a parameter, matching the trimmed non-blank check in
            ' TbxCHEQUE_NO_KeyUp.
            sqlcomm.Parameters.AddWithValue("@CHEQUE_NO", TbxCHEQUE_NO.Text.Trim)

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcomm.ExecuteReader()

            ' Only the first matching row is shown; with no match, the fields are left empty.
            ClearControl()
            If dr.Read Then
                Me.TbxCHEQUE_NO.Text = dr("CHEQUE_NO").ToString
                Me.TbxPAY_DATE.Text = dr("PAY_DATE").ToString
                Me.TbxCHEQUE_DATE.Text = dr("CHEQUE_DATE").ToString
                Me.TbxVCODE.Text = dr("VCODE").ToString
                Me.TbxVNAME.Text = dr("VNAME").ToString
                Me.TbxAMOUNT.Text = dr("AMOUNT").ToString
                Me.TbxCHEQUE_TYPE.Text = dr("CHEQUE_TYPE").ToString
                Me.TbxBANK_CODE.Text = dr("BANK_CODE").ToString

            End If
        Catch ex As Exception
            ' Any failure in opening, querying or reading ends up here as a message box, leaving
            ' whatever the fields held.
            MsgBox(ex.Message)

        Finally
            ' Closing here on every path lets the shared connection be opened again by the next
            ' lookup, since Open fails on an already-open connection.
            sqlconn.Close()

        End Try

    End Sub

    Private Sub APD03_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on when the form closes.
        mainMenu.mnuAPD03.Enabled = True

    End Sub

    Private Sub APD03_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
    End Sub

    Private Sub TbxCHEQUE_NO_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxCHEQUE_NO.KeyUp
        ' Lookups run only when Enter is released with a non-blank cheque number.
        If e.KeyCode = Keys.Return And TbxCHEQUE_NO.Text.Trim <> "" Then
            LoadDetail()
        End If
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        Me.TbxCHEQUE_NO.Text = ""
        Me.TbxCHEQUE_NO.Focus()
    End Sub
End Class
