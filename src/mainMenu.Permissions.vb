Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    '=====================================================
    '-New Section for Define User's Permission 
    Private Sub SetUserPermission()
        ' Only groups "50", "15" and "1" keep the store and setup entries below. The test is an
        ' exact string match, so a value such as "01" or " 1" counts as another group.
        If LoginUserGroup <> "50" AndAlso _
              LoginUserGroup <> "15" AndAlso LoginUserGroup <> "1" Then
            ' This block only ever disables entries. Allowed groups keep their designer state, and
            ' running it again after a group change will not re-enable anything. Disabled items
            ' stay visible but cannot be clicked.
            mnuSubStore2.Enabled = False : mnuSubStore3.Enabled = False : mnuSubStore4.Enabled = False
            mnuSubStore5.Enabled = False : mnuSubStore6.Enabled = False
            mnuSubStore7.Enabled = False : mnuSTP16.Enabled = False : mnuSTP02.Enabled = False : mnuSTP03.Enabled = False
            mnuSTR03.Enabled = False : mnuSTR03X.Enabled = False : mnuSTR04.Enabled = False : mnuSTR05.Enabled = False
            mnuSTR05B.Enabled = False : mnuSTR06.Enabled = False
            mnuSTR07.Enabled = False : mnuSTR08.Enabled = False
        End If
        '-Manager Flag 0= None anthing for Add/Edit data. 1 = Include anthing for Add/Edit data.
        '-If not set ="*" mean user only view. can't Add & Edit data.
        If LoginManagerFlag = "*" Then
            ' Only the exact value "*" enables this entry. Any other flag, including "0", "1" or
            ' an empty string, disables it.
            mnuSTP00.Enabled = True
        Else
            ' Both branches set the state, so calling this again always reflects the current flag.
            mnuSTP00.Enabled = False
        End If
        '--------------------------------
    End Sub
    '=====================================================
    Private Sub mainMenu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub
    '=====================================================

End Class
