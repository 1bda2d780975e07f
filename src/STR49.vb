' Checks, when the process button is clicked, whether PS_PERSON_PROCESS_LOG already has a row for
' the year and month typed in the text boxes, and if so shows a notice and stops. The one shared
' connection is opened and closed within each check. Closing the form re-enables its menu entry.
Imports System.Data.SqlClient

Imports DevExpress.XtraReports.UI
Imports DevExpress.Data
Imports DevExpress.XtraBars

Public Class STR49
    Dim sqlconn As New SqlConnection()

    Dim datatable1 As New DataTable

    ''' <summary>
    ''' Returns True only when the reader yields at least one row. Any exception is shown in a
    ''' message box and leaves False, so a failed query reads as not processed.
    ''' </summary>
    Private Function checkProcessMonthYear() As Boolean
        Dim retVal As Boolean = False
        Try
            '-- Open connection....
            Me.sqlconn.Open()

            Dim dataCommand As SqlCommand = Me.sqlconn.CreateCommand
            dataCommand.CommandText = " SELECT UPDATE_YEAR, UPDATE_MONTH FROM PS_PERSON_PROCESS_LOG " _
                                        & "WHERE UPDATE_YEAR = @UPDATE_YEAR AND UPDATE_MONTH = @UPDATE_MONTH "
            ' Trimmed text is sent as string parameters, so " 2024" matches as "2024".
            dataCommand.Parameters.AddWithValue("@UPDATE_YEAR", Me.TbxYear.Text.Trim())
            dataCommand.Parameters.AddWithValue("@UPDATE_MONTH", Me.TbxMonth.Text.Trim())

            Dim dataReader As SqlDataReader = dataCommand.ExecuteReader

            If dataReader.Read Then
                retVal = True
            Else
                retVal = False
            End If

            dataReader.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally, even after an error, lets the next check open the same
            ' connection again.
            Me.sqlconn.Close()
        End Try

        Return retVal
    End Function

    Private Sub STR49_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry so the form can be opened again.
        mainMenu.mnuSTR49.Enabled = True
    End Sub

    Private Sub btnPROCESS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPROCESS.Click
        If checkProcessMonthYear() = True Then
            MessageBox.Show("เดือนนี้ประมวลผลไปเรียบร้อยแล้ว")
            Return
        End If
    End Sub
End Class
