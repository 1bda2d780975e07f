' Lets the user look up stock log entries by year and month. Leaving the year box clears the
' details and fills the month list with the months logged for that year. Picking a month then
' loads that entry's user and update date. Every query uses one shared connection, and each method
' opens and closes it itself, so calls must not overlap.
Imports System.Data.SqlClient
Public Class STD12

    ''' <summary>
    ''' Shared by genMonth and LoadDetail; its connection string is set only in STD12_Load, so both
    ''' need the form to have loaded first.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub clearData()
        ' Emptying the month items keeps a list from an earlier year from being picked after the
        ' year changes.
        CmbMonth.Text = "" : CmbMonth.Properties.Items.Clear()
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""
    End Sub

    Private Sub genMonth(ByVal year As String)
        Try

            sqlconn.Open()
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            ' Months arrive sorted by the database; with no DISTINCT, a month logged twice appears
            ' twice in the list.
            sqlCmd.CommandText = "SELECT UPDATE_MONTH from PS_STOCK_LOG WHERE UPDATE_YEAR = @YEAR ORDER BY UPDATE_MONTH"
            sqlCmd.Parameters.AddWithValue("@YEAR", year)
            Dim dr As SqlDataReader = sqlCmd.ExecuteReader()

            CmbMonth.Properties.Items.Clear()
            While dr.Read()

                CmbMonth.Properties.Items.Add(dr("UPDATE_MONTH").ToString)

            End While

        Catch ex As Exception
            ' On an error, such as a failed open, the message is shown and the list keeps whatever
            ' items were read so far.
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally leaves the connection closed, so the next Open call can succeed.
            sqlconn.Close()
        End Try
    End Sub

    Private Function VALIDATEVIEW() As Boolean


        If Me.TbxYear.Text.Trim = "" Then
            MsgBox("Please input [YEAR]")
            Me.TbxYear.Focus()
            Return False
        End If

        If Me.CmbMonth.Text.Trim = "" Then
            Return False
        End If


        Return True

    End Function

    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim _cmd As SqlCommand = sqlconn.CreateCommand
            _cmd.CommandText = " SELECT UPDATE_YEAR, UPDATE_MONTH  , USER_ID," & _
                                " CONVERT(VARCHAR(10),UPDATE_DATE,103) UPDATE_DATE " & _
                                " FROM PS_STOCK_LOG " & _
                                " WHERE UPDATE_YEAR = @YEAR AND UPDATE_MONTH = @MONTH"
            _cmd.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)
            _cmd.Parameters.AddWithValue("@MONTH", CmbMonth.Text.Trim)
            Dim dr As SqlDataReader = _cmd.ExecuteReader
            ' Only the first matching row is used; with no match the fields keep their cleared
            ' values.
            If dr.Read Then
                Me.tbxUPDATE_DATE.Text = dr("UPDATE_YEAR").ToString
                Me.CmbMonth.Text = dr("UPDATE_MONTH").ToString
                Me.tbxUSER_ID.Text = dr("USER_ID").ToString
                Me.tbxUPDATE_DATE.Text = dr("UPDATE_DATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub STD12_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuSTD12.Enabled = True

    End Sub

    Private Sub STD12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString
        clearData()
        TbxYear.Text = ""
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        TbxYear.Text = ""
    End Sub

    Private Sub TbxYear_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxYear.Leave
        clearData()
        ' A year of only spaces passes this check and is then queried trimmed.
        If Me.TbxYear.Text = "" Then Exit Sub
        genMonth(Me.TbxYear.Text.Trim)
    End Sub

    Private Sub CmbMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbMonth.SelectedIndexChanged
        ' Loads only when both keys are filled, since LoadDetail filters on both.
        If Me.TbxYear.Text.Trim <> "" And Me.CmbMonth.Text <> "" Then
            LoadDetail()
        End If
    End Sub
End Class
