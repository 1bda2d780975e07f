''' <summary>
''' Startup dialog that lists the database servers configured in CFG_MULTISERVER.INI. When one is
''' picked, it copies that server's connection settings into the shared Configuration fields and
''' then opens the login form. Load fills listServer from the server numbers returned by
''' Configuration.ConfigLoader, or from DATABASE_01 up to the configured count when that list is
''' empty. setServer relies on FiltedServerList keeping the same order as the list rows to map a
''' selected row back to its INI section. The Select button and a double-click both go through
''' setServer.
''' </summary>
Public Class selectServerForm

    ''' <summary>
    ''' Relative path, resolved against the process's current directory rather than the executable's
    ''' folder.
    ''' </summary>
    Public inipath As String = ".\CFG_MULTISERVER.INI"
    Public FiltedServerList As ArrayList
    Protected Overrides Sub OnPaintBackground(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' Copies a 400 by 250 block of the screen under the form into the background, then
        ' stretches the dialog image over the whole form. The screen copy shows through wherever
        ' that image is transparent.
        e.Graphics.CopyFromScreen(Me.PointToScreen(New Point(0, 0)), New Point(0, 0), New Size(400, 250))
        e.Graphics.DrawImage(My.Resources.dialog, New Rectangle(0, 0, Me.Width, Me.Height))
    End Sub

    Private Sub selectServerForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' False converts to 0, which is FormWindowState.Normal, so each activation restores a
        ' minimized or maximized window.
        Me.WindowState = False
    End Sub

    Private Sub selectServerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Icon = My.Resources.Icon
        LblVersion.Text = "Version : " & Application.ProductVersion
        Dim inifile As New IniFile(inipath)
        ' Val reads a leading number from the text. A missing key gives 5 sections, and a
        ' non-numeric value gives 0, which leaves the list empty.
        Dim DatabaseCount As Integer = Val(inifile.GetString("GENERAL", "DATABASE_COUNT", "5"))
        FiltedServerList = Configuration.ConfigLoader(inipath)
        If FiltedServerList.Count = 0 Then
            For i = 1 To DatabaseCount
                ' Section names are zero-padded to two digits, so i = 3 reads DATABASE_03. A
                ' section without DESCRIPTION still adds an empty row, which keeps rows aligned
                ' with section numbers.
                listServer.Items.Add(inifile.GetString("DATABASE_" & i.ToString("00"), "DESCRIPTION", ""))
            Next
        Else
            Dim ServerNo As Integer
            For Each ServerNo In FiltedServerList
                listServer.Items.Add(inifile.GetString("DATABASE_" & ServerNo.ToString("00"), "DESCRIPTION", ""))
            Next
        End If

    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        End
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        If setServer() Then
            ' Setting DialogResult ends this dialog once the login dialog, shown over it, has closed.
            Me.DialogResult = Windows.Forms.DialogResult.OK
            loginForm.ShowDialog()
        End If
    End Sub

    Private Function setServer() As Boolean
        Dim result As Boolean = False
        If listServer.SelectedIndex <> -1 Then
            Dim inifile As New IniFile(inipath)
            Dim id_server As Integer
            If FiltedServerList.Count > 0 Then
                ' Maps the row back to its server number: with the list {2, 5}, row 1 gives server
                ' 5 and section DATABASE_05.
                id_server = FiltedServerList(listServer.SelectedIndex)
            Else
                ' Without a filtered list, rows map straight to sections, so row 0 is DATABASE_01.
                id_server = listServer.SelectedIndex + 1
            End If
            Configuration.CFDescription = inifile.GetString("DATABASE_" & id_server.ToString("00"), "DESCRIPTION", "")
            ' Missing keys fall back to the text XXX rather than to an empty value.
            Configuration.CFDataSource = inifile.GetString("DATABASE_" & id_server.ToString("00"), "DATASOURCE", "XXX")
            Configuration.CFDatabase = inifile.GetString("DATABASE_" & id_server.ToString("00"), "DATABASE_FACTORY", "XXX")
            Configuration.CFAccountDatabase = inifile.GetString("DATABASE_" & id_server.ToString("00"), "DATABASE_ACCOUNT", "XXX")
            Configuration.CFGLDatabase = inifile.GetString("DATABASE_" & id_server.ToString("00"), "DATABASE_GL", "XXX")
            Configuration.CFUser = inifile.GetString("DATABASE_" & id_server.ToString("00"), "SQLUSER", "XXX")
            ' The password is the section's SQLPASSWORD key. Without the key CFPasswd stays
            ' unchanged.
            Configuration.CFPasswd = inifile.GetString("DATABASE_" & id_server.ToString("00"), "SQLPASSWORD", Configuration.CFPasswd)
            result = True
        Else
            ' With no row selected, setServer reports through msgErr and leaves every
            ' Configuration field unchanged.
            msgErr("กรุณาเลือก Server ก่อน")
            result = False
        End If
        Return result
    End Function

    Private Sub listServer_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles listServer.DoubleClick
        ' Takes the same path as the Select button.
        If setServer() Then
            Me.DialogResult = Windows.Forms.DialogResult.OK
            loginForm.ShowDialog()
        End If
    End Sub
End Class
