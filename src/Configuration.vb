' Reads a multi-server INI file, picks the database section whose configured network prefix
' matches this machine's IPv4 network, and stores that section's connection settings in
' module-level fields. The connection-string builders only join whatever those fields hold when
' called, so ConfigLoader has to run first. getServerList calls ConfigLoader itself, then fills a
' DevExpress combo box with section descriptions filtered by the description that was just loaded.
' setSelectedBranch later picks an entry in that combo from a one-character branch code.
' fillLookup is a separate helper that binds a query result to a lookup editor.
Imports EVREREX.DateFunction
Imports System.Data.SqlClient

Module Configuration
    ''' <summary>
    ''' These fields have no declared type, so they are Object. ConfigLoader assigns the CF fields
    ''' only when exactly one server matches; otherwise they keep their earlier values, which are
    ''' Nothing on first load.
    ''' </summary>
    Public CFDescription
    Public CFDataSource
    Public CFDatabase
    Public CFAccountDatabase
    Public CFGLDatabase
    Public CFUser
    Public CFPasswd
    Public CF_ACC_BRANCH_CODE
    Public LoginUser, LoginName, LoginLevel, LoginManagerFlag, LoginAccountFlag, LoginUserGroup
    Public AuthenStatus As Boolean

    ''' <summary>
    ''' Returns the 1-based section numbers of matching servers. An empty list means selection was
    ''' turned off, no IPv4 address was found or nothing matched, and in each of those cases the CF
    ''' fields are left untouched.
    ''' </summary>
    Public Function ConfigLoader(inipath As String) As ArrayList
        'load ip that available in config file
        Dim localhostIP() As System.Net.IPAddress = System.Net.Dns.GetHostEntry(String.Empty).AddressList
        Dim ipAdds As New List(Of String)
        For Each fip As System.Net.IPAddress In localhostIP
            If fip.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                ipAdds.Add(fip.ToString())
                Exit For
            End If
        Next
        'list to keep available server number
        Dim lstServer As New ArrayList
        Dim cfgfile As New IniFile(inipath)
        Dim ipList As New ArrayList
        ' A missing file shows a message, and End then stops the whole application, so callers
        ' never get a return value in that case.
        If cfgfile.IsCFGFileExit = False Then
            MsgBox("Program Config File not Exit.")
            End
        End If
        ' Val turns non-numeric text into 0, so the section loops below run zero times. A missing
        ' key falls back to 5 sections.
        Dim dbCount As Integer = Val(cfgfile.GetString("GENERAL", "DATABASE_COUNT", "5"))
        Dim autoSelect As String = cfgfile.GetString("GENERAL", "AUTO_SELECT_SERVER", "")
        ' Only the text FALSE, in any letter case, turns selection off. An empty or missing key,
        ' or any other value, lets matching go ahead.
        If autoSelect.ToUpper.CompareTo("FALSE") = 0 Or ipAdds.Count = 0 Then
            'do nothing now
            Return lstServer
        Else
            'loop to find server configure these same network id
            For i = 1 To dbCount
                ' Section names use two-digit numbers, so server 3 is read from section
                ' DATABASE_03.
                ipList.Add(cfgfile.GetString("DATABASE_" & i.ToString("00"), "IPFORMAT", "192.168.1"))
            Next
            Dim serverID As Integer = 0
            For i = 0 To ipList.Count - 1
                For Each address As String In ipAdds
                    ' The network id is the address without its last octet, so a.b.c.d becomes
                    ' a.b.c. It is compared exactly, including case, with each section's IPFORMAT
                    ' value.
                    Dim network_id As String = address.Substring(0, address.LastIndexOf("."))
                    If String.Compare(ipList(i).ToString, network_id) = 0 Then
                        ' Adds i + 1 because ipList is 0-based while sections are numbered from 1.
                        ' Every section with the same prefix is added.
                        lstServer.Add(i + 1)
                    End If
                Next
            Next
            ' When more than one section matches, nothing is loaded either; the list is returned
            ' so the caller can offer a choice.
            If lstServer.Count = 0 Then
                'do nothing
                Return lstServer
            ElseIf lstServer.Count = 1 Then
                serverID = CType(lstServer.Item(0), Integer)
                Try
                    ' A missing connection key falls back to XXX, but the description falls back
                    ' to an empty string, and getServerList compares against that value.
                    CFDescription = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "DESCRIPTION", "")
                    CFDataSource = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "DATASOURCE", "XXX")
                    CFDatabase = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "DATABASE_FACTORY", "XXX")
                    CFAccountDatabase = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "DATABASE_ACCOUNT", "XXX")
                    CFGLDatabase = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "DATABASE_GL", "XXX")
                    CFUser = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "SQLUSER", "XXX")
                    ' CFPasswd comes from the section's SQLPASSWORD key; without the key it keeps its
                    ' previous value, which is Nothing on first load.
                    CFPasswd = cfgfile.GetString("DATABASE_" & serverID.ToString("00"), "SQLPASSWORD", CFPasswd)
                Catch ex As Exception
                    MsgBox(ex.Message)
                End Try
            End If
        End If
        Return lstServer
    End Function

    ''' <summary>
    ''' Returns an untyped value. All three builders share the data source, user and password, and
    ''' they differ only in the initial catalog: factory, account or GL database. The data source is
    ''' also reused as the workstation id.
    ''' </summary>
    Public Function GetSqlConnString()
        Dim SqlConnString As String = "workstation id=" + CFDataSource +
                        ";packet size=4096;user id=" + CFUser + ";Password=" + CFPasswd + _
                        ";data source=" + CFDataSource + ";persist security info=False;initial catalog=" + CFDatabase
        Return SqlConnString
    End Function
    Public Function GetAccSqlConnString()
        Dim SqlConnString As String = "workstation id=" + CFDataSource +
                        ";packet size=4096;user id=" + CFUser + ";Password=" + CFPasswd + _
                        ";data source=" + CFDataSource + ";persist security info=False;initial catalog=" + CFAccountDatabase
        Return SqlConnString
    End Function
    Public Function GetGLSqlConnString()
        Dim SqlConnString As String = "workstation id=" + CFDataSource +
                        ";packet size=4096;user id=" + CFUser + ";Password=" + CFPasswd + _
                        ";data source=" + CFDataSource + ";persist security info=False;initial catalog=" + CFGLDatabase
        Return SqlConnString
    End Function

    ''' <summary>
    ''' SqlDataAdapter.Fill opens a closed connection and restores its state afterwards, so inconn
    ''' may be open or closed. The lookup must already define at least two columns, because columns
    ''' 0 and 1 are reassigned rather than created. col1Name serves as both the displayed text and
    ''' the value. Any error is shown in a message box and is not rethrown.
    ''' </summary>
    Public Sub fillLookup(ByVal inconn As SqlConnection, ByVal sqlcmd As String, ByVal inputLookup As DevExpress.XtraEditors.LookUpEdit, ByVal col1Name As String, ByVal col2Name As String)
        Try
            Dim sqlCom As SqlCommand = inconn.CreateCommand
            sqlCom.CommandText = sqlcmd
            Dim sqlDa As New SqlDataAdapter
            sqlDa.SelectCommand = sqlCom

            Dim dt As New DataTable
            sqlDa.Fill(dt)
            inputLookup.Properties.DataSource = dt
            inputLookup.Properties.Columns(0).FieldName = col1Name
            inputLookup.Properties.Columns(1).FieldName = col2Name
            inputLookup.Properties.DisplayMember = col1Name
            inputLookup.Properties.ValueMember = col1Name
            ' Closing the popup and clearing EditValue ensures no selection from the earlier data
            ' stays shown.
            inputLookup.ClosePopup()
            inputLookup.EditValue = Nothing
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Public Sub getServerList(ByVal ComboEdit As DevExpress.XtraEditors.ComboBoxEdit)
        ' The path is relative to the current working directory. ConfigLoader may overwrite
        ' CFDescription before the filtering below reads it.
        Dim path As String = ".\CFG_MULTISERVER.INI"
        Dim avaServer As ArrayList = Configuration.ConfigLoader(path)
        Dim cfgfile As New IniFile(path)
        Try
            Dim dbCount As Integer = Val(cfgfile.GetString("GENERAL", "DATABASE_COUNT", "5"))

            Dim config As String = String.Empty
            ' When no server was matched automatically, every section's description is considered
            ' and filtered by the loaded description. A description outside the recognised set
            ' lets every section through.
            If avaServer.Count = 0 Then
                For i = 1 To dbCount
                    config = cfgfile.GetString("DATABASE_" & i.ToString("00"), "DESCRIPTION", "")
                    If CFDescription.ToString() = "SAMRONG - HEAD OFFICE" Then
                        If config = "SAMRONG - HEAD OFFICE" Or config = "WELLGROW - BRANCH1" Or config = "WELLGROW - BLANKING1" Or config = "WELLGROW - BLANKING2" Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    ElseIf CFDescription.ToString() = "SAMRONG - MATERIAL BOI" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    ElseIf CFDescription.ToString() = "WELLGROW - BRANCH1" Or CFDescription.ToString() = "WELLGROW - BLANKING1" Or CFDescription.ToString() = "WELLGROW - BLANKING2" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    ElseIf CFDescription.ToString() = "NAVANAKORN - BRANCH2" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    Else
                        ComboEdit.Properties.Items.Add(config)
                    End If
                Next
            Else
                ' When servers did match, only those sections are considered, and every match is
                ' listed while no description is loaded. For the two head-office-style
                ' descriptions, the head-office section adds three fixed branch entries as well,
                ' so those entries appear even if their own sections did not match.
                For Each i As Integer In avaServer
                    config = cfgfile.GetString("DATABASE_" & i.ToString("00"), "DESCRIPTION", "")
                    If CFDescription Is Nothing Then
                        ComboEdit.Properties.Items.Add(config)
                    ElseIf CFDescription.ToString() = "SAMRONG - HEAD OFFICE" Or CFDescription.ToString() = "WINTER - WELLGROW" Then
                        If config = "SAMRONG - HEAD OFFICE" Then
                            ComboEdit.Properties.Items.Add(config)
                            ComboEdit.Properties.Items.Add("WELLGROW - BRANCH1")
                            ComboEdit.Properties.Items.Add("WELLGROW - BLANKING1")
                            ComboEdit.Properties.Items.Add("WELLGROW - BLANKING2")
                        End If
                    ElseIf CFDescription.ToString() = "SAMRONG - MATERIAL BOI" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    ElseIf CFDescription.ToString() = "WELLGROW - BRANCH1" Or CFDescription.ToString() = "WELLGROW - BLANKING1" Or CFDescription.ToString() = "WELLGROW - BLANKING2" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    ElseIf CFDescription.ToString() = "NAVANAKORN - BRANCH2" Then
                        If config = CFDescription.ToString() Then
                            ComboEdit.Properties.Items.Add(config)
                        End If
                    Else
                        ComboEdit.Properties.Items.Add(config)
                    End If
                Next
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    Public Function getBranch() As String
        Dim Branch As String = ""
        Return Branch
    End Function
    ''' <summary>
    ''' Maps a branch code to a description and selects the first combo item containing it. Codes
    ''' outside the Select leave selectString empty, and every string contains the empty string, so
    ''' code 6 selects index 0. A blank code changes nothing, and the comparison is case-sensitive,
    ''' so A does not match a.
    ''' </summary>
    Public Sub setSelectedBranch(ByVal comboEdit As DevExpress.XtraEditors.ComboBoxEdit, ByVal branchID As String)
        Dim selectString As String = ""
        If branchID.Trim() <> "" Then
            Select Case branchID
                Case "1"
                    selectString = "SAMRONG - HEAD OFFICE"
                Case "2"
                    selectString = "WELLGROW - BRANCH1"
                Case "3"
                    selectString = "WELLGROW - BLANKING1"
                Case "4"
                    selectString = "NAVANAKORN - BRANCH2"
                Case "5"
                    selectString = "WELLGROW - BLANKING2"
                Case "7"
                    selectString = "SAMRONG - MATERIAL BOI"
                Case "9"
                    selectString = "WINTER - WELLGROW"
                Case "a"
                    selectString = "ARCHON64 - NAVA"
            End Select
            If comboEdit.Properties.Items.Count > 0 Then
                For i = 0 To comboEdit.Properties.Items.Count - 1
                    If comboEdit.Properties.Items(i).ToString().Contains(selectString) Then
                        comboEdit.SelectedIndex = i
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub
End Module
