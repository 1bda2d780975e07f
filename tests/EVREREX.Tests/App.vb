' Test helper: starts the program once as a user does (server choice, sign-in, main window),
' opens main-menu items, and reads the program's database.
Public Module App
    Private started As Boolean

    ''' <summary>The main window after the seeded user has signed in: the program starts as it does
    ''' for a user, its server list and sign-in answered.</summary>
    Public Function Main() As mainMenu
        If Not started Then
            started = True
            UI.WhenShown(Of selectServerForm)(Sub(f)
                                                  f.listServer.SelectedIndex = 0
                                                  f.btnSelect.PerformClick()
                                              End Sub)
            UI.WhenShown(Of loginForm)(Sub(f)
                                           f.tbxUserID.Text = "ADMIN"
                                           f.tbxPassword.Text = "admin"
                                           f.btnOK.PerformClick()
                                       End Sub)
            UI.Start(Function() Global.EVREREX.My.MyProject.Forms.mainMenu)
            Dim until = Date.Now.AddSeconds(60)
            Do Until UI.Run(Function() Global.EVREREX.My.MyProject.Forms.mainMenu.Visible) OrElse Date.Now > until
                UI.Pump()
            Loop
        End If
        ' Default instances are kept per thread: the program's are the UI thread's.
        Return UI.Run(Function() Global.EVREREX.My.MyProject.Forms.mainMenu)
    End Function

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
        App.Main()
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
