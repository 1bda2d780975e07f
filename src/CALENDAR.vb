' A Windows form that looks up one PS_CALENDAR row by the process date typed in TbxPROCESS_DATE
' and shows its three work dates, user IDs and update dates. Leaving the date box, or pressing
' PageUp or PageDown in it, clears the detail boxes and then calls LoadDetail. PageUp and PageDown
' first replace the typed date with the nearest earlier or later stored process date. Every query
' shares the one sqlconn field, opening it and closing it in Finally.
Imports System.Data.SqlClient
Public Class CALENDAR
    ''' <summary>
    ''' A single connection serves every query, so each one must be closed before the next opens it.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccSqlConnString)

    Private Sub ClearControl()
        TbxWORK_DATE1.Text = ""
        TbxWORK_DATE2.Text = ""
        TbxWORK_DATE3.Text = ""
        TbxUSER_ID1.Text = ""
        TbxUSER_ID2.Text = ""
        TbxUSER_ID3.Text = ""
        TbxUPDATE_DATE1.Text = ""
        TbxUPDATE_DATE2.Text = ""
        TbxUPDATE_DATE3.Text = ""
    End Sub

    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

            ' Style 103 turns each work date into 10-character dd/mm/yyyy text. The UPDATE_DATE
            ' columns are not converted, so they show in the default ToString format of the
            ' returned value.
            sqlcmd.CommandText = " select PROCESS_DATE, convert(varchar(10),WORK_DATE1,103) WORK_DATE1, USER_ID1, UPDATE_DATE1  " & _
                                 "	, convert(varchar(10),WORK_DATE2,103) WORK_DATE2, USER_ID2, UPDATE_DATE2  " & _
                                 "	, convert(varchar(10),WORK_DATE3,103) WORK_DATE3, USER_ID3, UPDATE_DATE3  " & _
                                 "from PS_CALENDAR where PROCESS_DATE = @PROCESS_DATE "
            ' The typed text goes through DateFunction.ThDate2DBDate before it is bound as the
            ' key.
            sqlcmd.Parameters.AddWithValue("@PROCESS_DATE", DateFunction.ThDate2DBDate(TbxPROCESS_DATE.Text.Trim))
            Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()

            If dr.Read() Then
                TbxWORK_DATE1.Text = dr("WORK_DATE1").ToString
                TbxWORK_DATE2.Text = dr("WORK_DATE2").ToString
                TbxWORK_DATE3.Text = dr("WORK_DATE3").ToString
                TbxUSER_ID1.Text = dr("USER_ID1").ToString
                TbxUSER_ID2.Text = dr("USER_ID2").ToString
                TbxUSER_ID3.Text = dr("USER_ID3").ToString
                TbxUPDATE_DATE1.Text = dr("UPDATE_DATE1").ToString
                TbxUPDATE_DATE2.Text = dr("UPDATE_DATE2").ToString
                TbxUPDATE_DATE3.Text = dr("UPDATE_DATE3").ToString
            Else
                ' When no row matches, the boxes stay as the caller cleared them.
                MsgBox("ไม่มีข้อมูลของวันที่นี้")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CALENDAR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        mainMenu.mnuCALENDAR.Enabled = True
    End Sub

    Private Sub CALENDAR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ClearControl()
    End Sub

    Private Sub TbxPROCESS_DATE_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxPROCESS_DATE.KeyUp
        ' PageUp takes the latest date strictly before the typed one, because of TOP 1 with DESC
        ' order. If there is none, the text is unchanged and the same date is reloaded.
        If e.KeyData = Keys.PageUp Then
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

                sqlcmd.CommandText = " SELECT TOP 1 convert(varchar(10),PROCESS_DATE,103) PROCESS_DATE " & _
                                     "  FROM PS_CALENDAR " & _
                                     "  WHERE PROCESS_DATE < @PROCESS_DATE " & _
                                     "  ORDER BY PROCESS_DATE DESC "
                sqlcmd.Parameters.AddWithValue("@PROCESS_DATE", DateFunction.ThDate2DBDate(TbxPROCESS_DATE.Text.Trim))
                Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()

                If dr.Read() Then
                    ' The value comes back in style 103, so it matches the 10-character form that
                    ' LoadDetail converts.
                    TbxPROCESS_DATE.Text = dr("PROCESS_DATE").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


            '-ClearControls   
            ClearControl()
            ' This call runs only after Finally has closed sqlconn, because LoadDetail opens the
            ' same connection itself.
            LoadDetail()
        ElseIf e.KeyData = Keys.PageDown Then
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand()

                sqlcmd.CommandText = " SELECT TOP 1 convert(varchar(10),PROCESS_DATE,103) PROCESS_DATE " & _
                                     "  FROM PS_CALENDAR " & _
                                     "  WHERE PROCESS_DATE > @PROCESS_DATE " & _
                                     "  ORDER BY PROCESS_DATE ASC "
                sqlcmd.Parameters.AddWithValue("@PROCESS_DATE", DateFunction.ThDate2DBDate(TbxPROCESS_DATE.Text.Trim))
                Dim dr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()

                If dr.Read() Then
                    TbxPROCESS_DATE.Text = dr("PROCESS_DATE").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


            '-ClearControls   
            ClearControl()
            LoadDetail()
        End If
    End Sub

    Private Sub TbxPROCESS_DATE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPROCESS_DATE.Leave
        ClearControl()

        ' Text shorter than 10 characters skips the lookup. For example, "1/1/2024" has 8
        ' characters and loads nothing, while "01/01/2024" has 10 and is looked up.
        If TbxPROCESS_DATE.Text.Trim = "" Or TbxPROCESS_DATE.Text.Length < 10 Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub btnCLEAR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCLEAR.Click
        ClearControl()
        ' Unlike Leave, the clear button also empties the date key and returns focus to it.
        TbxPROCESS_DATE.Text = ""

        TbxPROCESS_DATE.Focus()
    End Sub
End Class
