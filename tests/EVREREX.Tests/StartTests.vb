' The start job: server choice, sign-in and the main window, and the settings rules behind it.
Imports System.IO

Public Class StartTests
    <Fact>
    Public Sub SignInOpensTheMainWindowWithTheUserAndPeriod()
        Dim main = App.Main()
        UI.Run(Sub()
                   Assert.True(main.Visible)
                   ' After sign-in the shared LoginUser holds ADMIN. The wrong-password test below
                   ' checks that the same value survives a failed attempt.
                   Assert.Equal("ADMIN", CStr(Configuration.LoginUser))
                   ' The period comes from the system date. Month.ToString has no leading zero, so
                   ' March gives "3", and the bar caption is expected in the same form.
                   Assert.Equal(Date.Today.Month.ToString, main.barLblMonth.Caption)
                   Assert.Equal(Date.Today.Year.ToString, main.barLblYear.Caption)
                   Assert.True(main.mnuSTP00.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndThemeKeepsItsChoice()
        Dim main = App.Main()
        UI.ClearSaid()
        ' The No answer is set up before the click, so the exit question is answered at once and
        ' Run does not wait on a dialog.
        UI.Answer(DialogResult.No)
        UI.Run(Sub()
                   ' Because the answer is No, the exit is dropped and the main window stays
                   ' visible.
                   main.mnuExit.PerformClick()
                   Assert.True(main.Visible)
                   ' DefaultLookAndFeel1 is a non-public instance field of the main window, so it
                   ' is read through reflection to get at the skin that was applied.
                   Dim look = CType(main.GetType().GetField("DefaultLookAndFeel1", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(main), DevExpress.LookAndFeel.DefaultLookAndFeel)
                   ' Choosing "Blue" and then an empty value must leave the skin at Blue. An empty
                   ' theme choice does not clear the earlier one.
                   main.cmbTheme.EditValue = "Blue"
                   main.cmbTheme.EditValue = ""
                   Assert.Equal("Blue", look.LookAndFeel.SkinName)
               End Sub)
        ' LastSaid is read after Run returns, and the exit question, which contains this Thai
        ' phrase, must be the last message said.
        Assert.Contains("ออกจากโปรแกรม", UI.LastSaid())
    End Sub

    <Fact>
    Public Sub WrongPasswordSaysSoAndStays()
        App.Main()
        UI.ClearSaid()
        Dim stayed As Boolean
        ' The handler is set up before ShowDialog because ShowDialog blocks. The handler fills in
        ' the form, clicks OK and records Visible before it closes the dialog.
        UI.WhenShown(Of loginForm)(Sub(f)
                                       f.tbxUserID.Text = "ADMIN"
                                       f.tbxPassword.Text = "wrong"
                                       f.btnOK.PerformClick()
                                       ' Visible is read straight after OK. True means the wrong
                                       ' password did not dismiss the dialog.
                                       stayed = f.Visible
                                       ' Closing the form ends ShowDialog, which lets Run return.
                                       f.Close()
                                   End Sub)
        UI.Run(Sub()
                   Using f As New loginForm
                       f.ShowDialog()
                   End Using
               End Sub)
        Assert.True(stayed)
        Assert.NotEqual("", UI.LastSaid())
        ' A failed sign-in must leave LoginUser as it was, ADMIN.
        Assert.Equal("ADMIN", CStr(Configuration.LoginUser))
    End Sub
End Class

Public Class ConfigurationTests
    Private Shared Function WriteIni(ByVal text As String) As String
        ' GetTempFileName creates an empty file and returns its path. The INI text then replaces
        ' its content.
        Dim path = System.IO.Path.GetTempFileName()
        File.WriteAllText(path, text)
        Return path
    End Function

    Private Shared Function ThisNetwork() As String
        ' GetHostEntry(String.Empty) resolves this machine, and the first IPv4 address in its list
        ' is used.
        For Each ip In System.Net.Dns.GetHostEntry(String.Empty).AddressList
            If ip.AddressFamily = Net.Sockets.AddressFamily.InterNetwork Then
                Dim s = ip.ToString()
                Return s.Substring(0, s.LastIndexOf("."))
            End If
        Next
        Return ""
    End Function

    <Fact>
    Public Sub ConfigLoaderPicksTheOneServerOfThisNetwork()
        ' DATABASE_02 carries this machine's network as its IPFORMAT, and DATABASE_01 carries a
        ' different one. The test expects DATABASE_02 to be the one selected.
        Dim ini = WriteIni("[GENERAL]" & vbLf & "DATABASE_COUNT=2" & vbLf &
                           "[DATABASE_01]" & vbLf & "DESCRIPTION=OTHER" & vbLf & "IPFORMAT=10.99.99" & vbLf &
                           "[DATABASE_02]" & vbLf & "DESCRIPTION=HERE" & vbLf & "IPFORMAT=" & ThisNetwork() & vbLf &
                           "DATABASE_ACCOUNT=ACC2" & vbLf & "SQLPASSWORD=PW2" & vbLf)
        ' The shared connection settings are copied before ConfigLoader overwrites them, so the
        ' Finally block can put them back.
        Dim kept = {CFDescription, CFDataSource, CFDatabase, CFAccountDatabase, CFGLDatabase, CFUser, CFPasswd}
        Try
            Dim found = Configuration.ConfigLoader(ini)
            ' ConfigLoader returns the numbers of the selected databases, so {2} means only
            ' DATABASE_02 was picked.
            Assert.Equal(New Object() {2}, found.ToArray())
            Assert.Equal("HERE", CStr(Configuration.CFDescription))
            Assert.Equal("ACC2", CStr(Configuration.CFAccountDatabase))
            ' The INI gives DATABASE_02 no data source, yet the loader leaves CFDataSource at
            ' "XXX". DATABASE_ACCOUNT and SQLPASSWORD, by contrast, are copied from the section.
            Assert.Equal("XXX", CStr(Configuration.CFDataSource))
            Assert.Equal("PW2", CStr(Configuration.CFPasswd))
        Finally
            ' The program's connection settings are shared by every test that follows.
            CFDescription = kept(0) : CFDataSource = kept(1) : CFDatabase = kept(2)
            CFAccountDatabase = kept(3) : CFGLDatabase = kept(4) : CFUser = kept(5) : CFPasswd = kept(6)
        End Try
    End Sub

    <Fact>
    Public Sub ConfigLoaderSelectsNothingWhenAutoSelectIsFalse()
        ' AUTO_SELECT_SERVER=false must leave the result empty, even though DATABASE_01 matches
        ' this machine's network and the INI has no DATABASE_COUNT.
        Dim ini = WriteIni("[GENERAL]" & vbLf & "AUTO_SELECT_SERVER=false" & vbLf &
                           "[DATABASE_01]" & vbLf & "IPFORMAT=" & ThisNetwork() & vbLf)
        Assert.Empty(Configuration.ConfigLoader(ini))
    End Sub

    <Fact>
    Public Sub ServerListOffersTheConfiguredServers()
        App.Main()
        UI.Run(Sub()
                   Dim combo As New DevExpress.XtraEditors.ComboBoxEdit
                   Configuration.getServerList(combo)
                   ' With the configuration the tests run under, getServerList offers exactly one
                   ' entry, the local machine.
                   Assert.Equal(New Object() {"LOCAL - THIS MACHINE"}, combo.Properties.Items.Cast(Of Object)().ToArray())
               End Sub)
    End Sub

    <Fact>
    Public Sub SelectedBranchMatchesByNameAndUnknownCodeTakesTheFirst()
        UI.Run(Sub()
                   Dim combo As New DevExpress.XtraEditors.ComboBoxEdit
                   combo.Properties.Items.AddRange(New Object() {"LOCAL", "WELLGROW - BRANCH1 (x)", "SAMRONG - HEAD OFFICE"})
                   ' The branch code is matched against the item names. Code "1" gives index 2
                   ' (SAMRONG - HEAD OFFICE), "2" gives index 1 (WELLGROW - BRANCH1 (x)), and an
                   ' unknown "Z" falls back to index 0.
                   Configuration.setSelectedBranch(combo, "1")
                   Assert.Equal(2, combo.SelectedIndex)
                   Configuration.setSelectedBranch(combo, "2")
                   Assert.Equal(1, combo.SelectedIndex)
                   Configuration.setSelectedBranch(combo, "Z")
                   Assert.Equal(0, combo.SelectedIndex)
               End Sub)
    End Sub
End Class
