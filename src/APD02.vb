' Loads PS_PAYMENT rows into DataTable1 when Enter is pressed in the pay-type box or Search is
' clicked, clears them on Clear, and re-enables its main-menu entry on close.
Imports System.Data.SqlClient
Public Class APD02
    ''' <summary>
    ''' The adapter's Fill opens and closes this connection itself, so it is never opened here.
    ''' </summary>
    Dim sqlconn As New SqlConnection(CStr(GetAccSqlConnString()))
    Private Sub LoadTable()
        Try
            Dim sqlcom As New SqlDataAdapter
            sqlcom.SelectCommand = sqlconn.CreateCommand
            ' Style 103 turns PAY_DATE into dd/mm/yyyy text.
            sqlcom.SelectCommand.CommandText = " select PAY_TYPE, PAY_NO, PAY_ITEM, convert(varchar(10),PAY_DATE,103) PAY_DATE, ACTYPE  " & _
                                               "	,PS_NO, VCODE, OLD_TYPE, OLD_NO, [USER_ID], UPDATE_DATE  from PS_PAYMENT "
            ' Clearing first makes a repeat search replace rows instead of appending them.
            DataTable1.Clear()
            sqlcom.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub APD02_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.mainMenu.mnuAPD02.Enabled = True
    End Sub

    Private Sub APD02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        DataTable1.Clear()
        TbxPayType.Text = ""
        TbxPayType.Focus()
    End Sub

    Private Sub TbxPayType_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPayType.KeyUp
        ' Blank or spaces-only text skips the load.
        If e.KeyCode = Keys.Enter And Not TbxPayType.Text.Trim = "" Then
            LoadTable()
        End If
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadTable()
    End Sub
End Class
