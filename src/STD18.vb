' Looks up PS_PERSON_INOUT rows for one year and transaction type and shows them through
' DataTable1. On load the year box gets the current year, and pressing Enter in either box runs
' LoadTable only when both boxes hold non-blank text. Clear empties the table and the year.
' Closing the form re-enables its menu entry on mainMenu.
Imports System.Data.SqlClient

Public Class STD18
    ''' <summary>
    ''' One connection is kept per form instance and shared by every query. Fill opens and closes it
    ''' when it is closed.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection(Configuration.GetAccSqlConnString)

    Private Sub LoadTable()

        Try

            Dim objAdap As New SqlDataAdapter
            objAdap.SelectCommand = sqlconn.CreateCommand

            ' REF_DATE comes back as dd/mm/yyyy text (style 103), not as a date value.
            objAdap.SelectCommand.CommandText = " select [YEAR], TRANS_TYPE, REFNO, ITEM, REFERENCE, VEMP_CODE, OBJECT_NO, PCODE, QTY  " & vbTab & ", UNIT_PRC, ACODE, GCODE, SEC_FLAG, [MONTH], convert(varchar(10),REF_DATE,103) REF_DATE, [USER_ID], UPDATE_DATE  from PS_PERSON_INOUT  where [YEAR] = @YEAR and TRANS_TYPE = @TRANS_TYPE "

            objAdap.SelectCommand.Parameters.AddWithValue("@YEAR", Me.TbxYear.Text.Trim)
            objAdap.SelectCommand.Parameters.AddWithValue("@TRANS_TYPE", Me.TbxTransType.Text.Trim)

            ' Clearing first stops earlier results from mixing with the new rows.
            Me.DataTable1.Clear()
            objAdap.Fill(Me.DataTable1)

        Catch ex As Exception
            ' A connection or query failure only shows its message. The table then stays as left
            ' by the Clear above.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub STD18_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD18.Enabled = True
    End Sub

    Private Sub STD18_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TbxYear.Text = DateTime.Now.Year.ToString(New System.Globalization.CultureInfo("en-US"))
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        Me.DataTable1.Clear()
        Me.TbxYear.Text = ""
        Me.TbxYear.Focus()
    End Sub

    Private Sub TbxYear_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxYear.KeyUp
        ' Both texts are trimmed, so whitespace-only input does not trigger a query.
        If e.KeyCode = Keys.Enter And Me.TbxYear.Text.Trim <> "" And Me.TbxTransType.Text.Trim <> "" Then
            Call LoadTable()
        End If
    End Sub

    Private Sub TbxTransType_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxTransType.KeyUp
        If e.KeyCode = Keys.Enter And Me.TbxYear.Text.Trim <> "" And Me.TbxTransType.Text.Trim <> "" Then
            Call LoadTable()
        End If
    End Sub
End Class
