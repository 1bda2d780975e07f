''' <summary>
''' Windows form that looks up rows of PS_PSVENDER by exact ACTYPE and a PS_NO prefix, and fills
''' DataTable1 with them. The shared connection gets its string in PSD08_Load, so a search only
''' works after the form has loaded. Closing the form re-enables its main-menu item.
''' </summary>
Public Class PSD08

    ''' <summary>
    ''' Shared by LoadDetail; Fill opens and closes it around each query.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection

    Private Sub ClearControl() Handles btnCLEAR.Click

        DataSet1.Clear()

    End Sub

    Private Sub LoadDetail()
        Try

            Dim adepter As New SqlClient.SqlDataAdapter
            adepter.SelectCommand = sqlconn.CreateCommand
            ' PS_NO is a prefix match: "12" finds "12" and "123", and blank text finds every
            ' non-null PS_NO for that ACTYPE.
            adepter.SelectCommand.CommandText = " select ACTYPE, PS_NO, VCODE, VNAME, VREF, [USER_ID], UPDATE_DATE " & _
                                                " from PS_PSVENDER " & _
                                                " where ACTYPE = @ACTYPE " & _
                                                "   and PS_NO like @PS_NO + '%' "

            adepter.SelectCommand.Parameters.AddWithValue("@ACTYPE", TbxACTYPE.Text.Trim)
            adepter.SelectCommand.Parameters.AddWithValue("@PS_NO", TbxPS_NO.Text.Trim)
            ' Without clearing first, Fill would add the new results to the old rows.
            DataTable1.Clear()
            adepter.Fill(DataTable1)

        Catch ex As Exception
            ' Any failure is only shown to the user, so DataTable1 may be left empty or partly
            ' filled.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub PSD08_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets the user open this form again from the menu.
        My.Forms.mainMenu.mnuPSD08.Enabled = True
    End Sub

    Private Sub PSD08_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(Configuration.GetAccSqlConnString())
    End Sub

    Private Sub btnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSearch.Click
        LoadDetail()
    End Sub
End Class
