' Lets the user change the working accounting month and year held in ACC_MONTH and ACC_YEAR. On
' load the two boxes are filled from UC_MY1. Apply copies the boxes into those values and the main
' menu's status captions. The database buttons either reload the pair through GetACCMonthYear or
' store it through a stored procedure, then update the same captions.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns

Public Class CHG_MY
    ''' <summary>
    ''' Its connection string is set in Load, and only the save handler opens and closes it.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub CHG_MY_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuCHG_MY.Enabled = True
    End Sub

    Private Sub CHG_MY_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(GetAccSqlConnString())
        tbxNewMonth.Text = UC_MY1.tbxMonth.Text
        tbxNewYear.Text = UC_MY1.tbxYear.Text
        tbxNewMonth.Focus()
    End Sub

    Private Sub btnAPPLY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAPPLY.Click

        If tbxNewMonth.Text <> "" And tbxNewYear.Text <> "" Then
            ' Only emptiness is checked. Convert.ToInt16 raises FormatException on text such as
            ' "ab", so numeric entry is assumed.
            ACC_MONTH = Convert.ToInt16(tbxNewMonth.Text)
            ACC_YEAR = Convert.ToInt16(tbxNewYear.Text)
            mainMenu.barLblMonth.Caption = ACC_MONTH.ToString
            mainMenu.barLblYear.Caption = ACC_YEAR.ToString
            Me.Close()
        Else
            msgErr("กรุณากรอกเดือนและปี")
        End If

    End Sub

    Private Sub tbxNewYear_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxNewYear.Leave
        If tbxNewYear.Text <> "" Then
            ' Round-tripping through Int16 normalises the text, so "02024" becomes "2024".
            tbxNewYear.Text = Convert.ToInt16(tbxNewYear.Text).ToString
        End If
    End Sub

    Private Sub tbxUSE_DB_MY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxUSE_DB_MY.Click
        ' On success GetACCMonthYear has already set ACC_MONTH and ACC_YEAR, which are copied to
        ' the boxes and captions while the form stays open.
        If Not GetACCMonthYear() Then
            msgErr("อ่านค่าเดือนปีจากฐานข้อมูลผิดพลาด")
            Exit Sub
        Else
            tbxNewMonth.Text = ACC_MONTH.ToString
            tbxNewYear.Text = ACC_YEAR.ToString
            mainMenu.barLblMonth.Caption = ACC_MONTH.ToString
            mainMenu.barLblYear.Caption = ACC_YEAR.ToString
        End If
    End Sub

    Private Sub tbxSAVE_DB_MY_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxSAVE_DB_MY.Click
        If tbxNewMonth.Text = "" Or tbxNewYear.Text = "" Then
            msgErr("กรุณากรอกเดือนและปี")
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcommand As SqlCommand = sqlconn.CreateCommand
            sqlcommand.CommandType = CommandType.StoredProcedure
            sqlcommand.CommandText = "[UPDATE_PS_LOV_MASTER]"

            ' Add Parameters to SPROC
            sqlcommand.Parameters.AddWithValue("@P_TYPE", "SYSDATA")
            sqlcommand.Parameters.AddWithValue("@P_SUBTYPE", DBNull.Value)
            sqlcommand.Parameters.AddWithValue("@P_ITEM_NAME", "CURRENT_MONTH")
            sqlcommand.Parameters.AddWithValue("@P_ITEM_VALUE", tbxNewMonth.Text)
            sqlcommand.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            sqlcommand.ExecuteNonQuery()

            ' The one command runs twice, reusing type, subtype and user parameters. With no
            ' transaction, a month row saved before a failing year call stays saved.
            sqlcommand.Parameters("@P_ITEM_NAME").Value = "CURRENT_YEAR"
            sqlcommand.Parameters("@P_ITEM_VALUE").Value = tbxNewYear.Text

            sqlcommand.ExecuteNonQuery()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Exit Sub still runs Finally, so the connection closes and the globals and form stay
            ' unchanged.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' Val reads leading digits, so "12a" gives 12, unlike Convert.ToInt16 in Apply.
        ACC_MONTH = CInt(Val(tbxNewMonth.Text))
        ACC_YEAR = CInt(Val(tbxNewYear.Text))

        ' Runs after Finally on the success path only.
        mainMenu.barLblMonth.Caption = ACC_MONTH.ToString
        mainMenu.barLblYear.Caption = ACC_YEAR.ToString
        Me.Close()

    End Sub

End Class
