' Test helper: starts the program once as a user does (server choice, sign-in, main window),
' opens main-menu items, and reads the program's database.
Public Module App
    Private started As Boolean

    ''' <summary>The main window after the seeded user has signed in.</summary>
    Public Function Main() As mainMenu
        If Not started Then
            SignIn("ADMIN", "admin")
            started = True
        End If
        Return Global.EVREREX.My.MyProject.Forms.mainMenu
    End Function

    ''' <summary>Starts the program and answers the server list and the sign-in with the given user.</summary>
    Public Sub SignIn(ByVal user As String, ByVal password As String)
        UI.WhenShown(Of selectServerForm)(Sub(f)
                                              f.listServer.SelectedIndex = 0
                                              f.btnSelect.PerformClick()
                                          End Sub)
        UI.WhenShown(Of loginForm)(Sub(f)
                                       f.tbxUserID.Text = user
                                       f.tbxPassword.Text = password
                                       f.btnOK.PerformClick()
                                   End Sub)
        UI.Run(Sub() Global.EVREREX.My.MyProject.Forms.mainMenu.Show())
        UI.Pump()
    End Sub

    ''' <summary>Clicks a main-menu item and returns the MDI child it opened.</summary>
    Public Function Open(Of T As Form)(ByVal item As DevExpress.XtraBars.BarItem) As T
        Dim main = App.Main()
        Return UI.Run(Function()
                          item.PerformClick()
                          Return main.MdiChildren.OfType(Of T)().Last()
                      End Function)
    End Function

    ''' <summary>The first column of the first row of a query on the program's database.</summary>
    Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using conn As New SqlConnection(Configuration.GetAccSqlConnString())
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function
End Module
