Imports System.Data.SqlClient
Public Class REF07
    Private sqlconn As New SqlClient.SqlConnection
    Private lookupSQL As String = "SELECT [MODEL], [PROJECT] FROM PS_MODEL ORDER BY [MODEL] "
    Private custSQL As String = "SELECT CCODE, CNAME FROM PS_CUSTOMER ORDER BY CCODE"
    Private projectSQL As String = "SELECT PROJECT, PROJECT_NAME FROM PS_PROJECT ORDER BY PROJECT"
    Private Sub REF07_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuREF07.Enabled = True
    End Sub

    Private Sub REF07_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The connection string must be set here, before refreshData opens the connection.
        sqlconn.ConnectionString = GetAccSqlConnString()

        'clear old data
        clearData()
        refreshData()
    End Sub
    Private Sub refreshData()
        ' One connection serves all three lookup loads and is closed afterwards; it must be closed
        ' again before the next refreshData, because opening an already open connection throws.
        sqlconn.Open()

        tbxMODEL.initializeData(sqlconn, lookupSQL, 1, 1, "MODEL", "Project", 80, 270)
        tbxCCODE.initializeData(sqlconn, custSQL, 1, 2, "Code", "Customer Name", 80, 350)
        tbxPROJECT.initializeData(sqlconn, projectSQL, 1, 2, "Project", "Project Name", 80, 350)

        sqlconn.Close()
    End Sub
    Private Sub clearData()
        tbxCANCEL_DATE.Text = ""
        tbxCCODE.Text = ""
        tbxITEM.Text = ""
        tbxMODEL.Text = ""
        tbxPART_CODE.Text = ""
        tbxPCS_CAR.Text = ""
        tbxPROJECT.Text = ""
        tbxUPDATE_DATE.Text = ""
        tbxUSER_ID.Text = ""
    End Sub
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()
        ' Reloading the lookups makes models, customers and projects added since the screen opened
        ' show up.
        refreshData()
    End Sub
    Private Sub getRecordData()
        sqlconn.Open()
        Try
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            sqlcmd.CommandText = ""

        Catch ex As Exception

        End Try

    End Sub
End Class
