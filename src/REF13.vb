' A Windows form for viewing, saving and deleting project records. Leaving the project code box
' looks up the project and fills the other fields. Leaving the customer code box fills in the
' customer name. The Save and Cancel buttons call stored procedures inside a transaction. Every
' database step shares the one connection field, opening it just before its work and closing it
' afterward, so two steps cannot overlap on it. After a successful save or delete the screen is
' cleared, and a save also reloads the project lookup list.
Imports System.Data.SqlClient

Public Class REF13

#Region "VARIABLE"
    ''' <summary>
    ''' Shared by every handler below; each one opens and closes it around its own work, so calling
    ''' Open while it is still open would throw.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' Code and name columns, ordered by code, for the project lookup; used on load and again after
    ''' each successful save.
    ''' </summary>
    Dim lookupSQL As String = "SELECT [PROJECT], [PROJECT_NAME] FROM PS_PROJECT ORDER BY [PROJECT] "
#End Region

#Region "FORM LOAD"
    ''' <summary>
    ''' Sets the main menu's item for this form back to enabled when the form closes.
    ''' </summary>
    Private Sub REF13_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuREF13.Enabled = True
    End Sub

    Private Sub REF13_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set here before any handler calls Open.
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        clearData()

        sqlconn.Open()
        ' The lookup control is given an already open connection that is closed right after, so it
        ' has to do its reading during this call.
        tbxPROJECT.initializeData(sqlconn, lookupSQL, 1, 2, "Project", "Name", 80, 270)
        sqlconn.Close()
    End Sub
#End Region

#Region "CLEAR SCREEN DATA"
    Private Sub clearData()
        tbxPROJECT.Text = ""
        tbxPROJECT_NAME.Text = ""
        tbxCCODE.Text = ""
        tbxCNAME.Text = ""
        tbxMAX_PRO.Text = ""
        tbxMIN_PRO.Text = ""
        chkCANCEL_FLAG.Checked = False
        tbxCANCEL_DATE.Text = ""
        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

    End Sub
#End Region

#Region "GET PROJECT DATA"
    ''' <summary>
    ''' Fills the fields for the code in the project box. On a miss, clearData wipes every field,
    ''' including the typed code, so the code is put back from projectID and the user can go on
    ''' entering a new project.
    ''' </summary>
    Private Sub getProjectData(ByVal projectID As String)

        ' Open sits before the Try, so a failed Open leaves the method without reaching msgErr or
        ' the Finally.
        sqlconn.Open()
        Try
            Dim read As SqlDataReader
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            ' Style 103 turns the dates into dd/mm/yyyy text. The LEFT JOIN keeps the project row
            ' even when no customer matches, so CNAME then reads as an empty string.
            sqlCmd.CommandText = "SELECT P.[PROJECT], P.[RECORD_NUMBER], P.[PROJECT_NAME], P.[CCODE], C.[CNAME], P.[MIN_PRO], P.[MAX_PRO], P.[CANCEL_FLAG], " & _
                                    "CONVERT(VARCHAR(10), P.[CANCEL_DATE], 103) [CANCEL_DATE], P.[USER_ID], CONVERT(VARCHAR(10), P.[UPDATE_DATE], 103) [UPDATE_DATE]  " & _
                                "FROM [PS_PROJECT] P LEFT JOIN [PS_CUSTOOMER] C ON P.[CCODE] = C.[CCODE] " & _
                                "WHERE P.[PROJECT] = @P_PROJECT "
            sqlCmd.Parameters.AddWithValue("@P_PROJECT", tbxPROJECT.Text)

            read = sqlCmd.ExecuteReader()

            If read.Read Then
                tbxPROJECT_NAME.Text = read("PROJECT_NAME").ToString
                tbxCCODE.Text = read("CCODE").ToString
                tbxCNAME.Text = read("CNAME").ToString
                tbxMAX_PRO.Text = read("MAX_PRO").ToString
                tbxMIN_PRO.Text = read("MIN_PRO").ToString
                ' Only the text "*" counts as cancelled; a NULL flag becomes an empty string
                ' through ToString and leaves the box unchecked.
                chkCANCEL_FLAG.Checked = IIf(read("CANCEL_FLAG").ToString = "*", True, False)
                tbxCANCEL_DATE.Text = read("CANCEL_DATE").ToString
                tbxUSER_ID.Text = read("USER_ID").ToString
                tbxUPDATE_DATE.Text = read("UPDATE_DATE").ToString
            Else
                clearData()
                tbxPROJECT.Text = projectID

            End If

            read.Close()

        Catch ex As Exception
            msgErr(ex.Message)

        Finally
            sqlconn.Close()

        End Try

    End Sub
#End Region

#Region "DATA ENTRY CONTROL"
#Region "PROJECT CODE"
    Private Sub tbxPROJECT_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tbxPROJECT.KeyDown
        ' Moving focus to the name box makes the project box fire Leave, which runs the lookup.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Return Or e.KeyCode = Keys.Tab Then
            tbxPROJECT_NAME.Focus()
        End If
    End Sub

    Private Sub tbxPROJECT_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxPROJECT.Leave
        ' A blank code skips the lookup, so leaving the box empty keeps whatever the other fields
        ' already hold.
        If tbxPROJECT.Text = "" Then Exit Sub

        getProjectData(tbxPROJECT.Text)

    End Sub

#End Region

#Region "CCODE"
    ''' <summary>
    ''' An unknown code clears both boxes and shows an error, so after leaving, the code box is
    ''' either empty or holds a code found in PS_CUSTOMER.
    ''' </summary>
    Private Sub tbxCCODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCCODE.Leave
        If tbxCCODE.Text = "" Then
            tbxCNAME.Text = ""
            Exit Sub
        End If

        sqlconn.Open()
        Try
            Dim read As SqlDataReader
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.CommandText = "SELECT CCODE, CNAME FROM PS_CUSTOMER WHERE CCODE = @P_CCODE"
            sqlCmd.Parameters.AddWithValue("@P_CCODE", tbxCCODE.Text.Trim)

            read = sqlCmd.ExecuteReader()

            If read.Read Then
                tbxCNAME.Text = read("CNAME").ToString

            Else
                tbxCCODE.Text = ""
                tbxCNAME.Text = ""
                msgErr("ไม่พบรหัสลูกค้าที่ระบุ")

            End If

            read.Close()

        Catch ex As Exception
            msgErr(ex.Message)

        Finally
            sqlconn.Close()

        End Try
    End Sub
#End Region

#End Region

#Region "CONTROL FORM"
    ''' <summary>
    ''' Checks the required fields in this order: project code, name, customer code, MIN PRO, MAX
    ''' PRO. The first one that is blank after Trim gets focus and an error, and the check returns
    ''' False. For the project code, focus goes to the lookup control's inner PopupContainerEdit1.
    ''' </summary>
    Private Function checkSave() As Boolean

        If tbxPROJECT.Text.Trim = "" Then
            tbxPROJECT.PopupContainerEdit1.Focus()
            msgErr("กรุณากรอก PROJECT Code")
            Return False
        End If

        If tbxPROJECT_NAME.Text.Trim = "" Then
            tbxPROJECT_NAME.Focus()
            msgErr("กรุณากรอก Project Name")
            Return False
        End If

        If tbxCCODE.Text.Trim = "" Then
            tbxCCODE.Focus()
            msgErr("กรุณากรอก CCODE")
            Return False
        End If

        If tbxMIN_PRO.Text.Trim = "" Then
            tbxMIN_PRO.Focus()
            msgErr("กรุณากรอก MIN PRO")
            Return False
        End If

        If tbxMAX_PRO.Text.Trim = "" Then
            tbxMAX_PRO.Focus()
            msgErr("กรุณากรอก MAX PRO")
            Return False
        End If

        Return True
    End Function

    Private Sub btnSAVE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSAVE.Click

        If Not checkSave() Then Exit Sub

        Dim result As Boolean = False

        Dim tran As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            tran = sqlconn.BeginTransaction
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.Transaction = tran
            sqlCmd.CommandType = CommandType.StoredProcedure
            ' The timeout is in seconds.
            sqlCmd.CommandTimeout = 1000
            sqlCmd.CommandText = "[REF13_SAVE]"
            sqlCmd.Parameters.AddWithValue("@P_PROJECT", tbxPROJECT.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@P_PROJECT_NAME", tbxPROJECT_NAME.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@P_CCODE", tbxCCODE.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@P_MAX_PRO", tbxMAX_PRO.Text.Trim)
            sqlCmd.Parameters.AddWithValue("@P_MIN_PRO", tbxMIN_PRO.Text.Trim)
            ' A checked box sends "*", and an unchecked one sends DBNull.Value, so the procedure
            ' receives NULL.
            sqlCmd.Parameters.AddWithValue("@P_CANCEL_FLAG", IIf(chkCANCEL_FLAG.Checked = True, "*", DBNull.Value))
            sqlCmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlCmd.ExecuteNonQuery()

            tran.Commit()
            result = True

        Catch ex As Exception
            ' tran stays Nothing when Open or BeginTransaction itself failed, so Rollback is only
            ' attempted on a started transaction.
            If tran IsNot Nothing Then tran.Rollback()
            msgErr(ex.Message)

        Finally
            sqlconn.Close()

        End Try

        ' This runs after the Finally has closed the connection, so the Open for the lookup reload
        ' does not clash with it.
        If result Then
            msgOK("บันทึกขึ้มูลเรียบร้อย")
            clearData()

            sqlconn.Open()
            tbxPROJECT.initializeData(sqlconn, lookupSQL, 1, 2, "Project", "Name", 80, 270)
            sqlconn.Close()

        End If

    End Sub

    Private Sub btnCANCEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCANCEL.Click

        ' Deleting requires the same filled fields as saving, followed by an explicit Yes from
        ' msgQA.
        If Not checkSave() Then Exit Sub

        If msgQA("ต้องการลบข้อมูล Project " & tbxPROJECT.Text.Trim & " หรือไม่?") <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        Dim result As Boolean = False

        Dim tran As SqlTransaction = Nothing
        Try
            sqlconn.Open()
            tran = sqlconn.BeginTransaction
            Dim sqlCmd As SqlCommand = sqlconn.CreateCommand
            sqlCmd.Transaction = tran
            sqlCmd.CommandTimeout = 1000
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[REF13_DELETE]"
            sqlCmd.Parameters.AddWithValue("@P_PROJECT", tbxPROJECT.Text.Trim)
            sqlCmd.ExecuteNonQuery()

            tran.Commit()
            result = True

        Catch ex As Exception
            If tran IsNot Nothing Then tran.Rollback()
            result = False
            msgErr(ex.Message)

        Finally
            sqlconn.Close()

        End Try

        ' Unlike save, a delete clears the screen without reloading the project lookup list.
        If result Then
            msgOK("ลบข้อมูลเรียบร้อย")
            clearData()

        End If
    End Sub

    ''' <summary>
    ''' Only resets the on-screen fields; the database is not touched.
    ''' </summary>
    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        clearData()

    End Sub

#End Region

End Class
