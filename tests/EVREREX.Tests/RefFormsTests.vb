' The reference and setup forms (issue 7): each opened from its main-menu item, its job done through
' the form, then the rules its code checks.

''' <summary>What a user does with the keyboard on these forms: type into a box and move on.</summary>
Friend Module Keys7
    ''' <summary>A key unique to this run, at most n characters.</summary>
    Public Function NewKey(ByVal prefix As String, Optional ByVal n As Integer = 10) As String
        Dim s = prefix & Guid.NewGuid().ToString("N").ToUpper()
        Return s.Substring(0, n)
    End Function

    ''' <summary>Types the text into the box (focused first), then leaves it for the next box.</summary>
    Public Sub TypeIn(ByVal box As Control, ByVal text As String, ByVal nextBox As Control)
        box.Focus()
        box.Text = text
        nextBox.Focus()
    End Sub
End Module

Public Class REF05Tests
    <Fact>
    Public Sub AddedModelIsFoundAgainThroughTheSearchBox()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim cust = NewKey("C")
        Dim proj = NewKey("P")
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer')", cust)
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, PROJECT_NAME) VALUES (@p0, 'Project')", proj)
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.False(main.mnuREF05.Enabled)
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       TypeIn(f.tbxPROJECT, proj, f.lkupCustCode)
                       TypeIn(f.lkupCustCode, cust, f.tbxLOT_CHR)
                       f.tbxCAR_NAME.Text = "CAR"
                       f.tbxRE_ORDER.Text = "12"
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("Save Data Completed.", UI.LastSaid())
            Assert.Equal("CAR", App.Scalar("SELECT CAR_NAME FROM PS_MODEL WHERE MODEL = @p0", model))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal(proj, f.tbxPROJECT.Text)
                       Assert.Equal(cust, f.lkupCustCode.Text)
                       Assert.Equal("12", f.tbxRE_ORDER.Text)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        UI.Run(Sub() Assert.True(main.mnuREF05.Enabled))
    End Sub

    <Fact>
    Public Sub DeleteCancelsTheModelAndReUseTakesItBack()
        Dim main = App.Main()
        Dim model = NewKey("M")
        App.Scalar("INSERT INTO PS_MODEL (MODEL, PROJECT, CCODE) VALUES (@p0, 'P', 'C')", model)
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       f.btnCANCEL.PerformClick()
                       Assert.True(f.ChkCancelled.Checked)
                       Assert.Equal("RE-USE", f.btnCANCEL.Text)
                       Assert.Equal(Date.Today.ToString("dd/MM/yyyy"), f.tbxCANCELDATE.Text)
                   End Sub)
            Assert.Equal("Delete Data Completed.", UI.LastSaid())
            Assert.Equal("*", App.Scalar("SELECT CANCEL FROM PS_MODEL WHERE MODEL = @p0", model))
            UI.Run(Sub()
                       f.btnCANCEL.PerformClick()
                       Assert.False(f.ChkCancelled.Checked)
                       Assert.Equal("DELETE", f.btnCANCEL.Text)
                   End Sub)
            Assert.Equal("Recover Data Completed.", UI.LastSaid())
            Assert.IsType(Of DBNull)(App.Scalar("SELECT CANCEL FROM PS_MODEL WHERE MODEL = @p0", model))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub UnknownProjectAndCustomerAndEmptyFieldsAreRefused()
        Dim main = App.Main()
        Dim model = NewKey("M")
        Dim cancelled = NewKey("P")
        App.Scalar("INSERT INTO PS_PROJECT (PROJECT, CANCEL_FLAG) VALUES (@p0, '*')", cancelled)
        ' The customer list holds cancelled customers too; picking one is refused on leaving.
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CANCEL) VALUES (@p0, '*')", cancelled)
        Dim f = App.Open(Of REF05)(main.mnuREF05)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รุ่น] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       TypeIn(f.tbxModel.popupTextbox, model, f.tbxPROJECT)
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก [รหัสโปรเจคต์] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       TypeIn(f.tbxPROJECT, cancelled, f.lkupCustCode)
                       Assert.Equal("ไม่พบรหัสโปรเจคต์นี้!!!", UI.LastSaid())
                       Assert.Equal("", f.tbxPROJECT.Text)
                       TypeIn(f.lkupCustCode, cancelled, f.tbxLOT_CHR)
                       Assert.Equal("ไม่พบรหัสลูกค้านี้!!!", UI.LastSaid())
                       Assert.Equal("", f.lkupCustCode.Text)
                   End Sub)
            Assert.Equal(0, CInt(App.Scalar("SELECT COUNT(*) FROM PS_MODEL WHERE MODEL = @p0", model)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

Public Class REF13Tests
    <Fact>
    Public Sub SavedProjectIsFoundAgainThroughItsBox()
        Dim main = App.Main()
        Dim proj = NewKey("P")
        Dim cust = NewKey("C")
        App.Scalar("INSERT INTO PS_CUSTOMER (CCODE, CNAME) VALUES (@p0, 'Customer 13')", cust)
        Dim f = App.Open(Of REF13)(main.mnuREF13)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       f.tbxPROJECT_NAME.Text = "Project 13"
                       TypeIn(f.tbxCCODE, cust, f.tbxMIN_PRO)
                       Assert.Equal("Customer 13", f.tbxCNAME.Text)
                       f.tbxMIN_PRO.Text = "5"
                       f.tbxMAX_PRO.Text = "50"
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกขึ้มูลเรียบร้อย", UI.LastSaid())
            Assert.Equal("Project 13", App.Scalar("SELECT PROJECT_NAME FROM PS_PROJECT WHERE PROJECT = @p0", proj))
            UI.Run(Sub()
                       Assert.Equal("", f.tbxPROJECT_NAME.Text)
                       TypeIn(f.tbxPROJECT.PopupContainerEdit1, proj, f.tbxPROJECT_NAME)
                       Assert.Equal("Project 13", f.tbxPROJECT_NAME.Text)
                       Assert.Equal("Customer 13", f.tbxCNAME.Text)
                       Assert.Equal("50", f.tbxMAX_PRO.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class
