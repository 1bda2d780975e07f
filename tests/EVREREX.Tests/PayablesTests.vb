' The payables and costing jobs (APD, APP, COST menu items): each form opened from the main menu,
' used as a user does, checked against what reached the database.
Imports DevExpress.XtraGrid.Views.Grid

' Helpers of the payables tests: setting up rows, typing a value, posting a grid cell, reading a report.
Public MustInherit Class PayablesTest
    Protected Shared Sub Bank(ByVal code As String)
        ' The bank code is the key. The account becomes '001-2-' plus the code and the name 'BANK
        ' ' plus the code, so BK32 gives account 001-2-BK32.
        App.Scalar("INSERT INTO PS_BANK (PS_BANK_CODE, BANK_AC, BANK_NAME) VALUES (@p0, '001-2-' + @p0, 'BANK ' + @p0)", code)
    End Sub

    ''' <summary>
    ''' personType Nothing stores a NULL person type, which the APP05 save check refuses. bankCode
    ''' Nothing leaves the vendor without a bank. Every vendor gets account code 21100, and that
    ''' code later appears on the GL debit line of a posted payment.
    ''' </summary>
    Protected Shared Sub Vendor(ByVal code As String, Optional ByVal personType As Object = "JURISTIC", Optional ByVal bankCode As String = Nothing)
        ' CObj gives the If operator two Object operands. A String and DBNull have no common type,
        ' so If(bankCode, DBNull.Value) would not compile.
        App.Scalar("INSERT INTO PS_VENDER (VCODE, VNAME, VABV, VADR1, TAX_ID, PERSON_TYPE, ACODE, PS_BANK_CODE) " &
                   "VALUES (@p0, 'NAME ' + @p0, @p0, 'ADDR ' + @p0, '0105', @p1, '21100', @p2)", code, If(personType, DBNull.Value),
                   If(CObj(bankCode), DBNull.Value))
    End Sub

    ''' <summary>A bill (ACTYPE 0; 1 a credit note) of one item line plus refundable VAT: its amount is
    ''' items + vat.</summary>
    Protected Shared Sub Bill(ByVal psNo As String, ByVal vcode As String, ByVal items As Decimal, ByVal vat As Decimal, ByVal due As Date,
                    Optional ByVal actype As String = "0")
        ' PS_DATE and DUE_DATE both take due, and YEAR and MONTH come from due, so the bill
        ' belongs to due's month. actype is the last argument, @p6, even though ACTYPE is the
        ' first column.
        App.Scalar("INSERT INTO PS_PURCHASE (ACTYPE, PS_NO, VCODE, PS_DATE, DUE_DATE, VAT_FLAG, VAT_AMT, REFUND_FLAG, YEAR, MONTH) " &
                   "VALUES (@p6, @p0, @p1, @p2, @p2, '*', @p3, '*', @p4, @p5)", psNo, vcode, due, vat, due.Year, due.Month, actype)
        ' There is a single item line, item 1 on account 51100, with BAMT equal to items. A credit
        ' note is given negative items, as C61-1 is with -50.
        App.Scalar("INSERT INTO PS_PURCHASE_ITEM (ACTYPE, PS_NO, ITEM, ACODE, BAMT, VCODE) VALUES (@p3, @p0, 1, '51100', @p1, @p2)",
                   psNo, items, vcode, actype)
    End Sub

    ''' <summary>The form's date text (dd/MM/yyyy) as a date.</summary>
    Protected Shared Function ThDate(ByVal text As String) As Date
        ' InvariantCulture keeps the Gregorian calendar. Under a Thai culture, parsing would use
        ' the Buddhist calendar and the year would come out 543 years off.
        Return Date.ParseExact(text, "dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
    End Function

    Protected Shared Function Count(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
        ' The values array is passed on as it stands, and the scalar result of a count(*) query is
        ' converted with CInt.
        Return CInt(App.Scalar(sql, values))
    End Function

    ''' <summary>Goes into the box (the box left runs its Leave) and enters the value, as a user tabs
    ''' from box to box.</summary>
    Protected Shared Sub Type(ByVal box As Control, ByVal value As Object)
        box.Focus()
        ' CallByName with CallType.Let sets EditValue late-bound, so this one helper serves every
        ' editor that has that property. A control without it throws at run time.
        CallByName(box, "EditValue", CallType.Let, value)
    End Sub

    ''' <summary>Types text into a cell of the focused row and posts it (the view's ValidatingEditor runs),
    ''' the focus left where it is.</summary>
    Protected Shared Sub PostCell(ByVal view As GridView, ByVal field As String, ByVal text As String)
        Dim dgv = GridBody(view.GridControl)
        ' Only the column is chosen here. The row filled is whichever row is already focused, so a
        ' caller must focus or add the row first, as AddBill does with the navigator's "+".
        view.FocusedColumn = view.Columns(field)
        ' BeginEdit(True) opens the cell's editor with its text selected. EditingControl only
        ' exists after this call.
        dgv.BeginEdit(True)
        Dim combo = TryCast(dgv.EditingControl, ComboBox)
        ' A bound combo is given the value through SelectedValue, so the text must match the value
        ' member rather than the displayed text. Any other editor simply receives the text.
        If combo IsNot Nothing AndAlso combo.DataSource IsNot Nothing Then
            combo.SelectedValue = text
        Else
            dgv.EditingControl.Text = text
        End If
        ' Marking the cell dirty makes ending the edit commit the new value instead of dropping
        ' it.
        dgv.NotifyCurrentCellDirty(True)
        view.CloseEditor()
        ' UpdateCurrentRow posts the row after CloseEditor has ended the edit, so both the cell's
        ' validation and the row's posting run before the helper returns.
        view.UpdateCurrentRow()
    End Sub

    ''' <summary>The report a ReportViewerMini shows and its parameters ("NAME=value").</summary>
    Protected Shared Function Shown(ByVal viewer As ReportViewerMini) As String
        Dim report = viewer.CrystalReportViewer1.ReportSource
        Dim params As New List(Of String)
        ' Each parameter field adds one NAME=value entry per current discrete value, in the
        ' viewer's field order. A field with no current value adds nothing.
        For Each field As CrystalDecisions.Shared.ParameterField In viewer.CrystalReportViewer1.ParameterFieldInfo
            For Each v As CrystalDecisions.Shared.ParameterDiscreteValue In field.CurrentValues
                params.Add(field.ParameterFieldName & "=" & CStr(v.Value))
            Next
        Next
        ' The result is the report's class name, a space, then the entries joined by spaces, for
        ' example "APDR04_Report YEAR=2024 BVCODE=A EVCODE=0". When no report is shown, the text
        ' starts with the space.
        Return If(report Is Nothing, "", report.GetType().Name) & " " & String.Join(" ", params)
    End Function
End Class

''' <summary>A vendor's payment (APP05): its bills, bank, withholding tax, vouchers and ledger posting.</summary>
Public Class APP05Tests
    Inherits PayablesTest

    ''' <summary>Opens APP05 and picks the vendor, as a user starts a payment.</summary>
    Private Shared Function OpenFor(ByVal vcode As String) As APP05
        Dim f = App.Open(Of APP05)(App.Main().mnuAPP05)
        ' The vendor code is the only thing set. The payment number, the vendor's name and the
        ' offered unpaid bills all follow from that one EditValue change.
        UI.Run(Sub() f.TbxVCODE.EditValue = vcode)
        Return f
    End Function

    Private Shared Sub AddBill(ByVal f As APP05, ByVal psNo As String)
        ' "+" on the navigator adds an empty row and focuses it, so the PostCell that follows
        ' fills the bill number into that new row.
        ClickNavigator(f.GridControl1, "+")
        PostCell(f.GridView1, "PS_NO", psNo)
    End Sub

    <Fact>
    Public Sub PaymentIsSavedWithItsTaxAndVouchersAndFoundAgainByVendor()
        ' Bill B51-1 is 1000 of items plus 70 of VAT, so 1070 is owed before any tax is withheld.
        Bank("BK51") : Vendor("APV51") : Bill("B51-1", "APV51", 1000D, 70D, Date.Today)
        Dim f = OpenFor("APV51")
        Try
            UI.ClearSaid()
            Dim payNo = UI.Run(Function()
                                   Dim d = ThDate(f.TbxPAY_DATE.Text)
                                   ' The payment number is "P", then the pay date as yyMMdd, then
                                   ' the vendor code. For example, 5 March 2024 and APV51 give
                                   ' P240305APV51.
                                   Assert.Equal("P" & d.ToString("yyMMdd") & "APV51", f.TbxPAY_NO.Text)
                                   Assert.Equal("NAME APV51", f.TbxVABV.Text)
                                   ' the vendor's unpaid bills are offered for the grid
                                   Dim offered = CType(f.ResPS_NO.DataSource, DataTable)
                                   ' The offered AMOUNT includes VAT: 1000 + 70 = 1070.
                                   Assert.Equal(1070D, CDec(offered.Select("PS_NO = 'B51-1'")(0)("AMOUNT")))
                                   AddBill(f, "B51-1")
                                   Assert.Equal(1070D, CDec(f.TbxTotalAmount.EditValue))
                                   Type(f.CboBank, "BK51")
                                   ' 3% withheld from a base of 1,000: the payment is the rest
                                   Type(f.TbxTOTAL_AMT_3, 1000D)
                                   ' The bank is checked after Type has moved focus on from
                                   ' CboBank. The box named for the account shows the bank's name.
                                   Assert.Equal("BANK BK51", f.TbxBANK_AC.Text)
                                   Type(f.TbxTAX3DESC, "SERVICE")
                                   Assert.Equal(30D, CDec(f.TbxTAX_AMT.EditValue))
                                   ' Worked through: tax is 3% of 1000, which is 30, and the
                                   ' payment is 1070 - 30 = 1040.
                                   Assert.Equal(1040D, CDec(f.TbxPAY_AMT.EditValue))
                                   f.btnSAVE.PerformClick()
                                   ' The payment number is returned out of the UI block so the
                                   ' database checks that follow can use it.
                                   Return f.TbxPAY_NO.Text
                               End Function)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' The payment is stored as a PS_PURCHASE row with ACTYPE '8', its PS_NO the payment
            ' number and DO_NO the bank code.
            Assert.Equal(1040D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0 AND DO_NO = 'BK51'", payNo)))
            ' PS_PAYMENT links the payment number to the bill it paid.
            Assert.Equal("B51-1", App.Scalar("SELECT PS_NO FROM PS_PAYMENT WHERE PAY_TYPE = '8' AND PAY_NO = @p0", payNo))
            Dim whNo = UI.Run(Function() f.TbxWH_NO.Text)
            ' The certificate number shown on the form keys the withholding row, and that row also
            ' carries the payment number.
            Assert.Equal(30D, CDec(App.Scalar("SELECT TAX_AMT FROM PS_WITHHOLDING_TAX WHERE WH_NO = @p0 AND PAY_NO = @p1", whNo, payNo)))
            ' the voucher balances: the bill against bank and tax
            Assert.Equal(1070D, CDec(App.Scalar("SELECT sum(DR_AMT) FROM PS_VOUCHER WHERE PS_NO = @p0", payNo)))
            ' The two sides balance at 1070: the bill's 1070 on one side, and bank 1040 plus tax
            ' 30 on the other.
            Assert.Equal(1070D, CDec(App.Scalar("SELECT sum(CR_AMT) FROM PS_VOUCHER WHERE PS_NO = @p0", payNo)))

            ' found again: the vendor brings back the payment, its bill and its certificate
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       f.TbxVCODE.EditValue = "APV51"
                       ' Setting the vendor again reloads the saved payment: its bill row, bank,
                       ' amount and certificate number.
                       Assert.Equal("B51-1", f.DataTable1.Rows(0)("PS_NO"))
                       Assert.Equal("BK51", f.CboBank.Text)
                       Assert.Equal(1040D, CDec(f.TbxPAY_AMT.EditValue))
                       Assert.Equal(whNo, f.TbxWH_NO.Text)
                       ' Print switches to the second tab and shows the certificate report, whose
                       ' WH_NO parameter is the payment's certificate.
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       Assert.Equal("APR27B_FORM_Report WH_NO=" & whNo, Shown(f.ReportViewerMini1))
                       ' the bill taken off the loaded payment is no longer counted: nothing is left to save
                       ClickNavigator(f.GridControl1, "-")
                       Assert.Equal(0, CInt(f.TbxTotalItem.EditValue))
                       f.btnSAVE.PerformClick()
                       Assert.Equal("กรุณากรอก รายการ ก่อนสั่งบันทึก", UI.LastSaid())
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SaveRefusesAMissingVendorBankPersonTypeOrBillAndAmountsThatDoNotAddUp()
        ' This vendor has no person type. The bill is 500 + 35 = 535.
        Bank("BK52") : Vendor("APV52", personType:=Nothing) : Bill("B52-1", "APV52", 500D, 35D, Date.Today)
        Dim f = App.Open(Of APP05)(App.Main().mnuAPP05)
        Try
            Dim said = UI.Run(Function()
                                  Dim texts As New List(Of String)
                                  ' Messages are cleared before each click, so every entry in
                                  ' texts is that save's own last message.
                                  Dim save = Sub()
                                                 UI.ClearSaid()
                                                 f.btnSAVE.PerformClick()
                                                 texts.Add(UI.LastSaid())
                                             End Sub
                                  ' a key in the empty grid does nothing
                                  PressKey(GridBody(f.GridControl1), Keys.Enter)
                                  ' Each save supplies the field the previous save was refused
                                  ' for. The five messages therefore show the order of the checks:
                                  ' vendor, bank, person type, items, amounts.
                                  save()
                                  f.TbxVCODE.EditValue = "APV52"
                                  save()
                                  f.CboBank.Text = "BK52"
                                  save()
                                  f.Rdo_PERSON_TYPE.SelectedIndex = 0
                                  save()
                                  AddBill(f, "B52-1")
                                  ' 530 paid against bills of 535 is the mismatch that produces
                                  ' the last refusal.
                                  f.TbxPAY_AMT.EditValue = 530
                                  save()
                                  Return texts
                              End Function)
            Assert.Equal(New String() {"กรุณากรอก ผู้ขาย ก่อนสั่งบันทึก", "กรุณากรอก Bank ที่จ่าย ก่อนสั่งบันทึก",
                                       "กรุณากรอกเลือกประเภทบุคคล", "กรุณากรอก รายการ ก่อนสั่งบันทึก",
                                       "จำนวนเงินในบิลไม่ตรงกับที่จ่าย"}, said.ToArray())
            ' None of the five refused saves may have written a payment row.
            Assert.Equal(0, Count("SELECT count(*) FROM PS_PURCHASE WHERE ACTYPE = '8' AND VCODE = 'APV52'"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub PostingToTheLedgerAndDeletingUndoTheWholePayment()
        ' The bill is 200 + 14 = 214. The payment below is also 214 with no tax, so no withholding
        ' row is expected.
        Bank("BK53") : Vendor("APV53") : Bill("B53-1", "APV53", 200D, 14D, Date.Today)
        Dim f = OpenFor("APV53")
        Try
            Dim payNo = UI.Run(Function()
                                   AddBill(f, "B53-1")
                                   f.CboBank.Text = "BK53"
                                   f.TbxPAY_AMT.EditValue = 214
                                   ' The GL flag is ticked before the first save, so this save
                                   ' also posts to the ledger.
                                   f.ChkGLFlag.Checked = True
                                   f.btnSAVE.PerformClick()
                                   Return f.TbxPAY_NO.Text
                               End Function)
            ' posted under a GL number that the payment keeps and the form shows again
            Dim glNo = UI.Run(Function() f.TbxGLTransNo.Text)
            Assert.NotEqual("", glNo)
            ' The GL number is kept on the payment row, together with GL_FLAG '*'.
            Assert.Equal(glNo, App.Scalar("SELECT GL_TRANS_NO FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0 AND GL_FLAG = '*'", payNo))
            Assert.Equal(214D, CDec(App.Scalar("SELECT sum(DR_AMT) FROM GL_VOUCHER_DETAIL WHERE TRANS_NO = @p0 AND PS_NO = @p1", glNo, payNo)))
            Assert.Equal(214D, CDec(App.Scalar("SELECT sum(CR_AMT) FROM GL_VOUCHER_DETAIL WHERE TRANS_NO = @p0 AND PS_NO = @p1", glNo, payNo)))
            ' The 214 debit lands on account 21100, the account every test vendor is given.
            Assert.Equal("21100", App.Scalar("SELECT ACODE FROM GL_VOUCHER_DETAIL WHERE TRANS_NO = @p0 AND DR_AMT = 214", glNo))
            Assert.Equal(0, Count("SELECT count(*) FROM PS_WITHHOLDING_TAX WHERE PAY_NO = @p0", payNo))

            ' saved again: the same GL number, posted once
            UI.Run(Sub() f.btnSAVE.PerformClick())
            ' A second save reuses the stored GL number, and there is still just one GL_VOUCHER
            ' row for the payment.
            Assert.Equal(1, Count("SELECT count(*) FROM GL_VOUCHER WHERE PS_NO = @p0 AND TRANS_NO = @p1", payNo, glNo))

            ' delete asks first: Cancel keeps it, OK removes payment, vouchers and posting
            UI.Answer(DialogResult.Cancel)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            ' With Cancel as the answer, the delete leaves the payment's PS_PAYMENT row in place.
            Assert.Equal(1, Count("SELECT count(*) FROM PS_PAYMENT WHERE PAY_NO = @p0", payNo))
            UI.ClearSaid()
            UI.Answer(DialogResult.OK)
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, Count("SELECT count(*) FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0", payNo))
            Assert.Equal(0, Count("SELECT count(*) FROM PS_PAYMENT WHERE PAY_NO = @p0", payNo))
            Assert.Equal(0, Count("SELECT count(*) FROM PS_VOUCHER WHERE PS_NO = @p0", payNo))
            ' With OK as the answer, the payment, its bill link, its vouchers and its GL lines are
            ' all removed.
            Assert.Equal(0, Count("SELECT count(*) FROM GL_VOUCHER_DETAIL WHERE PS_NO = @p0", payNo))
            ' the bill is unpaid again and offered for the next payment
            UI.Run(Sub()
                       f.TbxVCODE.EditValue = "APV53"
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       ' The bill has no payment any more, so it is offered again and the grid
                       ' starts empty.
                       Assert.Equal(1, CType(f.ResPS_NO.DataSource, DataTable).Select("PS_NO = 'B53-1'").Length)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>The creditor ledger file (APD04): a vendor's year by month.</summary>
Public Class APD04Tests
    Inherits PayablesTest

    <Fact>
    Public Sub LedgerRowIsAddedFoundAgainByVendorAndDeleted()
        Vendor("APV41")
        Dim f = App.Open(Of APD04)(App.Main().mnuAPD04)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' The year box starts at the current calendar year.
                       Assert.Equal(Date.Now.Year.ToString, f.TbxYEAR.Text)
                       Type(f.TbxVCODE, "APV41")
                       ' Moving into the next box leaves the vendor box, which loads the vendor's
                       ' name. ADD shows that the vendor has no ledger row for the year.
                       Type(f.TbxBOY_BAL, 100D)
                       Assert.Equal("NAME APV41", f.TbxVNAME.Text)
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       Type(f.TbxJAN_BAMT, 50D)
                       Type(f.TbxJAN_PAMT, 30D)
                       ' The January balance typed is 100 + 50 - 30 = 120, consistent with the
                       ' totals checked after reload.
                       Type(f.TbxJAN_BAL, 120D)
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(120D, CDec(App.Scalar("SELECT JAN_BAL FROM PS_DEBIT_LEDGER WHERE VCODE = 'APV41' AND YEAR = @p0", Date.Now.Year)))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Type(f.TbxVCODE, "APV41")
                       ' Focusing BOY_BAL leaves the vendor box, so the saved row loads and the
                       ' button reads UPDATE.
                       f.TbxBOY_BAL.Focus()
                       Assert.Equal("UPDATE", f.btnSAVE.Text)
                       Assert.Equal(50D, CDec(f.TbxJAN_BAMT.EditValue))
                       ' the year's totals: the balance is the opening balance plus the bills less the payments
                       Assert.Equal(50D, CDec(f.TbxTOTAL_BAMT.EditValue))
                       ' Worked through: bills total 50, and the balance is 100 + 50 - 30 = 120.
                       Assert.Equal(120D, CDec(f.TbxTOTAL_BAL.EditValue))
                       ' a year without a row starts empty: the amounts shown are not taken into it
                       Type(f.TbxYEAR, (Date.Now.Year + 1).ToString)
                       f.TbxBOY_BAL.Focus()
                       Assert.Equal("ADD", f.btnSAVE.Text)
                       Assert.Equal("NAME APV41", f.TbxVNAME.Text)
                       Assert.Equal("", f.TbxJAN_BAMT.Text)
                       Type(f.TbxYEAR, Date.Now.Year.ToString)
                       f.TbxBOY_BAL.Focus()
                       ' After the current year is reloaded, Cancel deletes that year's row. The
                       ' count below shows no row of the vendor is left.
                       f.btnCANCEL.PerformClick()
                   End Sub)
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, Count("SELECT count(*) FROM PS_DEBIT_LEDGER WHERE VCODE = 'APV41'"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub UnknownVendorAndMissingYearAreRefusedAndTheReportGetsItsRange()
        Dim f = App.Open(Of APD04)(App.Main().mnuAPD04)
        Try
            Dim said = UI.Run(Function()
                                  Dim texts As New List(Of String)
                                  UI.ClearSaid()
                                  Type(f.TbxVCODE, "NO-SUCH")
                                  ' Leaving the box with an unknown code gives the not-found
                                  ' message at once, before any save.
                                  f.TbxBOY_BAL.Focus()
                                  texts.Add(UI.LastSaid())
                                  Type(f.TbxVCODE, "")
                                  f.btnSAVE.PerformClick()
                                  texts.Add(UI.LastSaid())
                                  Type(f.TbxYEAR, "")
                                  ' Both the vendor and the year are empty at this save, yet the
                                  ' message asks for the year. The year is therefore checked
                                  ' before the vendor.
                                  f.btnSAVE.PerformClick()
                                  texts.Add(UI.LastSaid())
                                  ' Print also needs the year, with its own message.
                                  f.BtnPrint.PerformClick()
                                  texts.Add(UI.LastSaid())
                                  Return texts
                              End Function)
            Assert.Equal(New String() {"ไม่พบรหัสเจ้าหนี้นี้", "กรุณากรอก [รหัสเจ้าหนี้] ก่อนบันทึกข้อมูล",
                                       "กรุณากรอก [ปี] ก่อนบันทึกข้อมูล", "กรุณากรอก [ปี] ก่อนแสดงรายงาน"}, said.ToArray())
            UI.Run(Sub()
                       Type(f.TbxYEAR, "2024")
                       Type(f.TbxBVCode, "A")
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       ' The report receives YEAR and BVCODE as typed, and EVCODE as 0 even though
                       ' no end vendor was typed.
                       Assert.Equal("APDR04_Report YEAR=2024 BVCODE=A EVCODE=0", Shown(f.ReportViewerMini1))
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>Bill placement for the pay date (APP03), bills paid (APP04) and a placed payment's bank and
''' withholding tax (APP02): the chain of a pay run.</summary>
Public Class PayRunTests
    Inherits PayablesTest

    ''' <summary>The pay date the forms work on (BEGIN's PAY_DATE setting).</summary>
    Private Shared Function PayDate() As Date
        App.Main()
        ' The PAY_DATE setting is kept as dd/MM/yyyy text, so ThDate parses it.
        Return ThDate(CStr(App.Scalar("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'PAY_DATE'")))
    End Function

    ''' <summary>Runs APP03 for the pay date; a date placed before (by any test) asks first: answered.</summary>
    Private Shared Sub Process(Optional ByVal lastMonths As Boolean = False, Optional ByVal answer As DialogResult = DialogResult.OK)
        Dim f = App.Open(Of APP03)(App.Main().mnuAPP03)
        Try
            ' The answer is given before the click, so the rerun's question can be answered
            ' without a user.
            UI.Answer(answer)
            UI.Run(Sub()
                       ' ChkPVS_FLAG decides whether bills of earlier months are placed too, as
                       ' the rerun in the first test shows.
                       f.ChkPVS_FLAG.Checked = lastMonths
                       f.BtnProcess.PerformClick()
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub BillsDueByThePayDateArePlacedOnTheirVendorsPaymentAndRerunAsksFirst()
        Dim d = PayDate()
        Dim payNo = "P" & d.ToString("yyMMdd") & "APV31"
        Bank("BK31") : Vendor("APV31", bankCode:="BK31")
        ' Only B31-DUE is due on the pay date. B31-OLD is a month earlier and B31-LATER is a day
        ' later.
        Bill("B31-DUE", "APV31", 100D, 7D, d)
        Bill("B31-OLD", "APV31", 200D, 14D, d.AddMonths(-1))
        Bill("B31-LATER", "APV31", 300D, 21D, d.AddDays(1))
        UI.ClearSaid()
        Process()
        Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
        ' A plain run places only the bill due on the pay date, neither the earlier bill nor the
        ' later one.
        Assert.Equal("B31-DUE", App.Scalar("SELECT string_agg(PS_NO, ',') FROM PS_PAYMENT WHERE PAY_TYPE = '8' AND PAY_NO = @p0", payNo))
        ' The placed amount is 100 + 7 = 107, on the vendor's bank BK31.
        Assert.Equal(107D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0 AND DO_NO = 'BK31'", payNo)))
        Assert.Equal(107D, CDec(App.Scalar("SELECT sum(DR_AMT) FROM PS_VOUCHER WHERE PS_NO = @p0", payNo)))

        ' the date is placed already: a rerun asks; Cancel changes nothing, OK places again, with the
        ' earlier months' bills when asked for
        Process(lastMonths:=True, answer:=DialogResult.Cancel)
        ' A Cancel answer to the rerun question leaves the one placed bill as it was.
        Assert.Equal(1, Count("SELECT count(*) FROM PS_PAYMENT WHERE PAY_NO = @p0", payNo))
        UI.ClearSaid()
        Process(lastMonths:=True)
        ' Said holds the rerun question and then the done message, in that order.
        Assert.Equal(New String() {"วันที่จ่ายนี้มีการประมวลผลวางบิลไปแล้ว ต้องการประมวลผลใหม่ใช่หรือไม่?", "ประมวลผลเรียบร้อยแล้ว"}, UI.Said.ToArray())
        Assert.Equal("B31-DUE,B31-OLD", App.Scalar("SELECT string_agg(PS_NO, ',' ORDER BY PS_NO) FROM PS_PAYMENT WHERE PAY_NO = @p0", payNo))
        ' With earlier months included, B31-OLD joins: 107 + 214 = 321. B31-LATER is still left
        ' out.
        Assert.Equal(321D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0", payNo)))
    End Sub

    <Fact>
    Public Sub PlacedPaymentTakesItsBankAndTaxThenItsBillsAreRecordedPaid()
        Dim d = PayDate()
        Dim payNo = "P" & d.ToString("yyMMdd") & "APV32"
        Bank("BK32") : Bank("BK32B") : Vendor("APV32", bankCode:="BK32")
        Bill("B32-1", "APV32", 1000D, 0D, d)
        Process()
        Dim f = App.Open(Of APP02)(App.Main().mnuAPP02)
        Try
            UI.ClearSaid()
            Dim said = UI.Run(Function()
                                  Dim texts As New List(Of String)
                                  ' Picking the vendor loads its placed payment, together with the
                                  ' vendor's bank BK32 and that bank's account.
                                  f.CboVCODE.SelectedItem = "APV32"
                                  Assert.Equal(payNo, f.TbxPAY_NO.Text)
                                  Assert.Equal("APV32", f.TbxVABV.Text)
                                  Assert.Equal("BK32", f.CboBANK_CODE.Text)
                                  Assert.Equal("001-2-BK32", f.TbxBANK_AC.Text)
                                  Assert.Equal(1000D, CDec(f.TbxTOTAL_AMT.EditValue))
                                  ' 3% withheld: paid and withheld must add up to the bills
                                  f.TbxTAX_AMT.EditValue = 30D
                                  ' Only the tax is entered, so paid plus withheld does not add up
                                  ' to the 1000 of bills and the save is refused.
                                  f.btnSAVE.PerformClick()
                                  texts.Add(UI.LastSaid())
                                  f.CboBANK_CODE.SelectedItem = "BK32B"
                                  f.TbxPAY_AMT.EditValue = 970D
                                  ' With 970 paid plus 30 withheld, the total is exactly the 1000
                                  ' of bills, and the save goes through on the changed bank BK32B.
                                  f.btnSAVE.PerformClick()
                                  texts.Add(UI.LastSaid())
                                  Return texts
                              End Function)
            Assert.Equal(New String() {"จำนวนเงินในบิลไม่ตรงกับที่จ่าย", "บันทึกข้อมูลเรียบร้อยแล้ว"}, said.ToArray())
            ' The saved payment row holds the bank in DO_NO, the amount paid in PS_AMT and the tax
            ' withheld in VAT_AMT.
            Assert.Equal("BK32B 970.00 30.00", App.Scalar("SELECT DO_NO + ' ' + CONVERT(varchar(20), PS_AMT) + ' ' + CONVERT(varchar(20), VAT_AMT) FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0", payNo))
        Finally
            UI.Run(Sub() f.Close())
        End Try

        Dim g = App.Open(Of APP04)(App.Main().mnuAPP04)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       ' a range without placed payments is refused
                       g.TbxVCODE_FROM.Text = "ZZ-NONE"
                       g.TbxVCODE_TO.Text = "ZZ-NONE"
                       g.BtnProcess.PerformClick()
                       ' A vendor range with no placed payment is refused with a message that
                       ' starts with the text checked here.
                       Assert.StartsWith("ไม่พบรายการวางบิลของงวดวันที่", UI.LastSaid())
                       g.TbxVCODE_FROM.Text = "APV32"
                       g.TbxVCODE_TO.Text = "APV32"
                       g.BtnProcess.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
            ' Recording the bills as paid writes the pay date onto bill B32-1.
            Assert.Equal(d, CDate(App.Scalar("SELECT PAY_DATE FROM PS_PURCHASE WHERE ACTYPE = '0' AND PS_NO = 'B32-1'")))
        Finally
            UI.Run(Sub() g.Close())
        End Try
    End Sub

    <Fact>
    Public Sub PaymentAndTaxWithSatangThatAddUpToTheBillsAreSaved()
        Dim d = PayDate()
        Dim payNo = "P" & d.ToString("yyMMdd") & "APV33"
        Bank("BK33") : Vendor("APV33", bankCode:="BK33")
        Bill("B33-1", "APV33", 1000.19D, 0D, d)
        Process()
        Dim f = App.Open(Of APP02)(App.Main().mnuAPP02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.CboVCODE.SelectedItem = "APV33"
                       f.TbxTAX_AMT.EditValue = 30.01D
                       ' 30.01 + 970.18 = 1000.19 exactly, matching the bill to the satang, so the
                       ' save is accepted.
                       f.TbxPAY_AMT.EditValue = 970.18D
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(970.18D, CDec(App.Scalar("SELECT PS_AMT FROM PS_PURCHASE WHERE ACTYPE = '8' AND PS_NO = @p0", payNo)))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>The withholding-tax certificate (APD05).</summary>
Public Class APD05Tests
    Inherits PayablesTest

    <Fact>
    Public Sub CertificateIsNumberedFoundAgainByItsNumberPrintedAndCancelled()
        Vendor("APV55")
        Vendor("APV54")
        ' A certificate is set up that already belongs to payment PAY-54. It must keep its number
        ' and payment after the new certificate is saved.
        App.Scalar("INSERT INTO PS_WITHHOLDING_TAX (WH_NO, PAY_NO, VCODE, PS_DATE, TAX_AMT) VALUES ('WH-54', 'PAY-54', 'APV54', GETDATE(), 30)")
        Dim f = App.Open(Of APD05)(App.Main().mnuAPD05)
        Try
            UI.ClearSaid()
            Dim whNo = UI.Run(Function()
                                  ' a payment's certificate loaded, then Clear: Save makes a new one
                                  Type(f.TbxWH_NO, "WH-54")
                                  f.TbxPS_DATE.Focus()
                                  ' After a certificate is loaded, Clear makes the next save
                                  ' number a new certificate instead of overwriting WH-54.
                                  f.btnCLEAR.PerformClick()
                                  Type(f.LueVCODE, "APV55")
                                  Assert.Equal("NAME APV55", f.TbxVNAME.Text)
                                  Type(f.TbxPS_DATE, PeriodDay(10))
                                  ' 3% of the base, computed on leaving the box
                                  Type(f.TbxTOTAL_AMT, 2500D)
                                  Type(f.TbxTAX3DESC, "TRANSPORT")
                                  ' Worked through: 3% of 2500 is 75.
                                  Assert.Equal(75D, CDec(f.TbxTAX_AMT.EditValue))
                                  f.btnSAVE.PerformClick()
                                  Return f.TbxWH_NO.Text
                              End Function)
            Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' numbered: branch, two-digit Buddhist year, running number
            Assert.Matches("^[12]?" & (ACC_YEAR + 543).ToString().Substring(2, 2) & "[0-9]{5}$", whNo)
            ' A certificate made in APD05 is stored with no payment number.
            Assert.Equal(75D, CDec(App.Scalar("SELECT TAX_AMT FROM PS_WITHHOLDING_TAX WHERE WH_NO = @p0 AND VCODE = 'APV55' AND TAX3_DESC = 'TRANSPORT' AND PAY_NO IS NULL", whNo)))
            Assert.Equal(30D, CDec(App.Scalar("SELECT TAX_AMT FROM PS_WITHHOLDING_TAX WHERE WH_NO = 'WH-54' AND VCODE = 'APV54' AND PAY_NO = 'PAY-54'")))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       ' Clear leaves the vendor lookup empty, Nothing rather than an empty code.
                       Assert.Null(f.LueVCODE.EditValue)
                       Type(f.TbxWH_NO, whNo)
                       f.TbxPS_DATE.Focus()
                       Assert.Equal("APV55", f.LueVCODE.EditValue)
                       ' Typing the new number and leaving the box brings back its vendor and its
                       ' base of 2500.
                       Assert.Equal(2500D, CDec(f.TbxTOTAL_AMT.EditValue))
                       f.BtnPrint.PerformClick()
                       Assert.Same(f.XtraTabPage2, f.XtraTabControl1.SelectedTabPage)
                       Assert.Equal("APR27B_FORM_Report WH_NO=" & whNo, Shown(f.ReportViewerMini1))
                       f.btnCANCEL.PerformClick()
                   End Sub)
            ' Contains is used because cancelling may say more than one thing, and the cancel
            ' message is only one of them.
            Assert.Contains("ยกเลิกข้อมูลเรียบร้อยแล้ว", UI.Said)
            Assert.Equal(0, Count("SELECT count(*) FROM PS_WITHHOLDING_TAX WHERE WH_NO = @p0", whNo))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub SaveRefusesMissingVendorDateOrDescriptionAndALockedMonth()
        Vendor("APV56")
        App.Scalar("INSERT INTO PS_WITHHOLDING_TAX (WH_NO, VCODE, PS_DATE, TOTAL_AMT_1, TAX_AMT_1, TAX1_DESC, PERSON_TYPE) " &
                   "VALUES ('WH-56', 'APV56', '1987-01-10', 100, 1, 'OLD', 'JURISTIC')")
        ' The certificate is dated 10 January 1987, and 1987/1 is locked.
        App.Scalar("INSERT INTO PS_YEARMONTH_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES (1987, 1, '*')")
        Dim f = App.Open(Of APD05)(App.Main().mnuAPD05)
        Try
            Dim said = UI.Run(Function()
                                  Dim texts As New List(Of String)
                                  Dim save = Sub()
                                                 UI.ClearSaid()
                                                 f.btnSAVE.PerformClick()
                                                 texts.Add(UI.LastSaid())
                                             End Sub
                                  save()
                                  Type(f.LueVCODE, "APV56")
                                  save()
                                  Type(f.TbxPS_DATE, PeriodDay(10))
                                  Type(f.TbxTOTAL_AMT_1, 100D)
                                  ' A 1% base is typed with nothing else for that line, so the
                                  ' third refusal concerns the 1% entry.
                                  save()
                                  ' a certificate of a locked month is shown but not saved again
                                  Type(f.TbxWH_NO, "NO-SUCH")
                                  f.TbxName.Focus()
                                  ' An unknown certificate number gives the not-found message on
                                  ' leaving the number box.
                                  texts.Add(UI.LastSaid())
                                  Type(f.TbxWH_NO, "WH-56")
                                  f.TbxName.Focus()
                                  Assert.Equal("10/01/1987", f.TbxPS_DATE.Text)
                                  ' The locked month's certificate is loaded and shown, but saving
                                  ' it again is refused with the lock message.
                                  save()
                                  Return texts
                              End Function)
            Assert.Equal(New String() {"กรุณากรอก [รหัสผู้ขาย] ก่อนบันทึกข้อมูล", "กรุณากรอก [วันที่หักภาษี ณ ที่จ่าย] ก่อนบันทึกข้อมูล",
                                       "กรุณากรอก [หักภาษี ณ ที่จ่าย 1%] ก่อนบันทึกข้อมูล", "ไม่พบหมายเลขนี้",
                                       "การทำงานในเดือน-ปี นี้ถูกล็อคแล้ว ไม่สามารถบันทึกข้อมูลได้"}, said.ToArray())
            ' No refused save in this test may have added a certificate for the vendor.
            Assert.Equal(0, Count("SELECT count(*) FROM PS_WITHHOLDING_TAX WHERE VCODE = 'APV56' AND WH_NO <> 'WH-56'"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>The A/P ledger's month run (APP11) and year carry (APP12).</summary>
Public Class LedgerRunTests
    Inherits PayablesTest

    <Fact>
    Public Sub MonthRunBooksBillsCreditNotesAndPaymentsOntoTheBalance()
        Dim period As New Date(ACC_YEAR, ACC_MONTH, 1)
        ' The three-letter English month in upper case names the ledger columns, so March gives
        ' MAR_BAMT, MAR_CAMT, MAR_PAMT and MAR_BAL.
        Dim mon = period.ToString("MMM", Globalization.CultureInfo.InvariantCulture).ToUpper()
        Vendor("APV61")
        App.Scalar("INSERT INTO PS_DEBIT_LEDGER (VCODE, YEAR, BOY_BAL) VALUES ('APV61', @p0, 1000)", ACC_YEAR)
        ' In January only BOY_BAL is set. In any other month the previous month's _BAL column is
        ' also 1000, so both cases start from 1000.
        If ACC_MONTH > 1 Then App.Scalar("UPDATE PS_DEBIT_LEDGER SET " & period.AddMonths(-1).ToString("MMM", Globalization.CultureInfo.InvariantCulture) & "_BAL = 1000 WHERE VCODE = 'APV61'")
        Bill("B61-1", "APV61", 100D, 7D, period)
        Bill("C61-1", "APV61", -50D, 0D, period, actype:="1")
        Bill("B61-0", "APV61", 200D, 14D, period.AddYears(-1))
        ' B61-0 belongs to last year but is paid in this period, so it counts among the month's
        ' payments, not its bills.
        App.Scalar("UPDATE PS_PURCHASE SET PAY_DATE = @p0 WHERE PS_NO = 'B61-0'", period)
        Dim f = App.Open(Of APP11)(App.Main().mnuAPP11)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.Equal(ACC_MONTH.ToString, f.TbxMonth.Text)
                       Type(f.TbxVCODE_FROM, "APV61")
                       Type(f.TbxVCODE_TO, "APV61")
                       f.BtnProcess.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
            ' Worked through: bills 107 (100 + 7), credit note -50, payments 214 (200 + 14), and
            ' balance 1000 + 107 - 50 - 214 = 843.
            Assert.Equal("107.00 -50.00 214.00 843.00", App.Scalar(
                "SELECT CONVERT(varchar(20), " & mon & "_BAMT) + ' ' + CONVERT(varchar(20), " & mon & "_CAMT) + ' ' + CONVERT(varchar(20), " & mon & "_PAMT) + ' ' + CONVERT(varchar(20), " & mon & "_BAL) " &
                "FROM PS_DEBIT_LEDGER WHERE VCODE = 'APV61' AND YEAR = @p0", ACC_YEAR))
            ' a month that is not one is refused
            UI.Run(Sub()
                       Type(f.TbxMonth, "")
                       f.BtnProcess.PerformClick()
                   End Sub)
            ' An empty month is refused with a message asking for the year and a month from 1 to
            ' 12.
            Assert.StartsWith("กรุณากรอก ปี และ เดือน (1-12) ให้ถูกต้อง", UI.LastSaid())
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub YearCarryOpensTheYearWithLastDecembersBalance()
        Vendor("APV62")
        ' Last year is given a December balance of 500 and an opening balance of 10. Only the 500
        ' should carry over.
        App.Scalar("INSERT INTO PS_DEBIT_LEDGER (VCODE, YEAR, BOY_BAL, DEC_BAL) VALUES ('APV62', @p0, 10, 500)", ACC_YEAR - 1)
        Dim f = App.Open(Of APP12)(App.Main().mnuAPP12)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.Equal((ACC_YEAR - 1).ToString, f.TbxLastYear.Text)
                       Type(f.TbxVCODE_FROM, "APV62")
                       Type(f.TbxVCODE_TO, "APV62")
                       f.BtnProcess.PerformClick()
                   End Sub)
            Assert.Equal("ประมวลผลเรียบร้อยแล้ว", UI.LastSaid())
            ' The new year opens with last year's DEC_BAL of 500, not last year's BOY_BAL of 10.
            Assert.Equal(500D, CDec(App.Scalar("SELECT BOY_BAL FROM PS_DEBIT_LEDGER WHERE VCODE = 'APV62' AND YEAR = @p0", ACC_YEAR)))
            ' a year without balances to carry says so
            UI.Run(Sub()
                       Type(f.TbxLastYear, "1990")
                       Type(f.TbxYear, "1991")
                       f.BtnProcess.PerformClick()
                   End Sub)
            ' A year with no ledger rows says that there are no creditor balances for that year.
            Assert.StartsWith("ไม่พบยอดเจ้าหนี้ของปี 1990", UI.LastSaid())
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>The payment and cheque files (APD02 and APD03 show what is stored, APP07 keeps cheques) and
''' the cost screens (COST01 transfers; each opens from the menu and gives it back).</summary>
Public Class PayFilesAndCostTests
    Inherits PayablesTest

    <Fact>
    Public Sub PaymentFileListsThePaymentRowsOnSearchAndClearEmptiesIt()
        App.Scalar("INSERT INTO PS_PAYMENT (PAY_TYPE, PAY_NO, PAY_ITEM, PAY_DATE, ACTYPE, PS_NO, VCODE) VALUES ('8', 'PN-21', 1, '2024-03-05', '0', 'B-21', 'APV21')")
        Dim f = App.Open(Of APD02)(App.Main().mnuAPD02)
        Try
            UI.Run(Sub()
                       Type(f.TbxPayType, "8")
                       f.btnSearch.PerformClick()
                       Dim row = f.DataTable1.Select("PAY_NO = 'PN-21'").Single()
                       ' The payment date reaches the table as dd/MM/yyyy text rather than as a
                       ' date.
                       Assert.Equal("05/03/2024", row("PAY_DATE"))
                       Assert.Equal("B-21", row("PS_NO"))
                       f.btnCLEAR.PerformClick()
                       Assert.Equal(0, f.DataTable1.Rows.Count)
                       ' Clear empties both the grid and the pay-type box.
                       Assert.Equal("", f.TbxPayType.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub ChequeFilesShowTheChequeOfTheNumberTyped()
        Vendor("APV22")
        Bank("BK22")
        App.Scalar("INSERT INTO PS_CHEQUE (CHEQUE_NO, PAY_DATE, CHEQUE_DATE, VCODE, VNAME, AMOUNT, CHEQUE_TYPE, BANK_CODE) " &
                   "VALUES ('CQ-22', '2024-03-05', '2024-03-10', 'APV22', 'NAME APV22', 1234.5, 'A', 'BK22')")
        Dim f = App.Open(Of APD03)(App.Main().mnuAPD03)
        Try
            UI.Run(Sub()
                       Type(f.TbxCHEQUE_NO, "CQ-22")
                       ' The cheque is looked up on the Enter key, and its dates come back as
                       ' dd/MM/yyyy text.
                       PressKey(f.TbxCHEQUE_NO, Keys.Enter, down:=False)
                       Assert.Equal("05/03/2024", f.TbxPAY_DATE.Text)
                       Assert.Equal("10/03/2024", f.TbxCHEQUE_DATE.Text)
                       Assert.Equal("NAME APV22", f.TbxVNAME.Text)
                       Assert.Equal("BK22", f.TbxBANK_CODE.Text)
                       f.btnCLEAR.PerformClick()
                       Assert.Equal("", f.TbxCHEQUE_NO.Text & f.TbxVCODE.Text)
                   End Sub)
        Finally
            UI.Run(Sub() f.Close())
        End Try
        Dim g = App.Open(Of APP07)(App.Main().mnuAPP07)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       Assert.True(g.CboBank.Properties.Items.Cast(Of Object)().Contains("BK22"))
                       ' Delete stays off until a stored cheque has been loaded.
                       Assert.False(g.btnCANCEL.Enabled)
                       Type(g.TbxCHEQUE_NO, "CQ-22")
                       g.TbxVCODE.Focus()
                       Assert.Equal(1234.5D, CDec(g.TbxAMOUNT.EditValue))
                       Assert.Equal("BK22", g.CboBank.Text)
                       Assert.True(g.btnCANCEL.Enabled)
                       Type(g.TbxVCODE, "NO-SUCH")
                       g.TbxAMOUNT.Focus()
                       ' An unknown vendor is reported when the vendor box is left, before any
                       ' save.
                       Assert.Equal("ไม่พบรหัสผู้ขายนี้", UI.LastSaid())
                       Type(g.TbxVCODE, "APV22")
                       g.TbxAMOUNT.Focus()
                       Assert.Equal("NAME APV22", g.TbxVNAME.Text)
                       ' the loaded cheque is stored again with what was changed
                       Type(g.TbxAMOUNT, 2000D)
                       Type(g.CboType, "2")
                       g.btnSAVE.PerformClick()
                       ' The loaded cheque is saved with its new amount and type. The query below
                       ' shows that CQ-22 was updated in place.
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       ' a new cheque: refused without its date, then stored
                       g.btnCLEAR.PerformClick()
                       Assert.False(g.btnCANCEL.Enabled)
                       Type(g.TbxCHEQUE_NO, "CQ-23")
                       Type(g.TbxPAY_DATE, "06/03/2024")
                       Type(g.TbxVCODE, "APV22")
                       Type(g.TbxAMOUNT, 300D)
                       Type(g.CboType, "1")
                       Type(g.CboBank, "BK22")
                       g.btnSAVE.PerformClick()
                       ' A new cheque with every other field filled is refused until it has a
                       ' cheque date.
                       Assert.Equal("กรุณากรอก [วันที่ใน Cheque] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       Type(g.TbxCHEQUE_DATE, "11/03/2024")
                       g.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("2000.00 2 BK22", App.Scalar("SELECT CONVERT(varchar(20), AMOUNT) + ' ' + CHEQUE_TYPE + ' ' + BANK_CODE FROM PS_CHEQUE WHERE CHEQUE_NO = 'CQ-22'"))
            Assert.Equal("300.00 APV22 NAME APV22", App.Scalar("SELECT CONVERT(varchar(20), AMOUNT) + ' ' + VCODE + ' ' + VNAME FROM PS_CHEQUE WHERE CHEQUE_NO = 'CQ-23' AND CHEQUE_DATE = '2024-03-11' AND CHEQUE_TYPE = '1'"))
            ' found again by its number; deleted only when the question is answered Yes
            UI.Run(Sub()
                       g.btnCLEAR.PerformClick()
                       Type(g.TbxCHEQUE_NO, "CQ-23")
                       g.TbxPAY_DATE.Focus()
                       Assert.Equal("11/03/2024", g.TbxCHEQUE_DATE.Text)
                       Assert.Equal(300D, CDec(g.TbxAMOUNT.EditValue))
                       UI.Answer(DialogResult.No)
                       g.btnCANCEL.PerformClick()
                       ' With No as the answer, the question shows the cheque number and the
                       ' cheque stays, as the count below confirms.
                       Assert.Equal("ต้องการลบ Cheque หมายเลข CQ-23 หรือไม่ ?", UI.LastSaid())
                   End Sub)
            Assert.Equal(1, Count("SELECT count(*) FROM PS_CHEQUE WHERE CHEQUE_NO = 'CQ-23'"))
            UI.Run(Sub() g.btnCANCEL.PerformClick())
            ' The second delete removes CQ-23 and empties the number and vendor boxes.
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, Count("SELECT count(*) FROM PS_CHEQUE WHERE CHEQUE_NO = 'CQ-23'"))
            Assert.Equal("", UI.Run(Function() g.TbxCHEQUE_NO.Text & g.TbxVCODE.Text))
        Finally
            UI.Run(Sub() g.Close())
        End Try
    End Sub

    <Fact>
    Public Sub CostTransferCopiesTheMonthsWithdrawalsOnceAndRefusesAMissingPeriod()
        App.Scalar("INSERT INTO PS_WITHDRAW (YEAR, MONTH, GCODE, PCODE, ISSUE_QTY, OBJECT_PRC, ISSUE_TYPE) VALUES " &
                   "(1977, 3, 'G71', 'P71', 2, 10, '1'), (1977, 3, 'G71', 'P71', 3, 20, '1'), (1977, 4, 'G71', 'P71', 1, 5, '1')")
        Dim f = App.Open(Of COST01)(App.Main().mnuCOST01)
        Try
            UI.ClearSaid()
            Dim transfer = Sub(year As String, bmonth As String, emonth As String)
                               UI.Run(Sub()
                                          Type(f.TbxYEAR, year)
                                          Type(f.TbxBMONTH, bmonth)
                                          Type(f.TbxEMONTH, emonth)
                                          f.btnTRANSFER.PerformClick()
                                      End Sub)
                           End Sub
            transfer("1977", "3", "3")
            ' The same transfer is run twice, so a second run must not add a row.
            transfer("1977", "3", "3")
            Assert.Equal("ดำเนินการเรียบร้อยแล้ว", UI.LastSaid())
            ' Worked through: qty 2 + 3 = 5, amount 20 + 60 = 80, price 80 / 5 = 16.
            Assert.Equal("5.00 80.00 16.00", App.Scalar("SELECT CONVERT(varchar(20), QTY) + ' ' + CONVERT(varchar(20), AMT) + ' ' + CONVERT(varchar(20), PRC) FROM PS_COST WHERE YEAR = 1977 AND MONTH = 3 AND PCODE = 'P71'"))
            Assert.Equal(1, Count("SELECT count(*) FROM PS_COST WHERE YEAR = 1977 AND PCODE = 'P71'"))
            UI.ClearSaid()
            transfer("", "3", "3")
            transfer("1977", "", "3")
            transfer("1977", "3", "")
            ' Each run leaves one field empty, and the three messages name the year, the start
            ' month and the end month in that order.
            Assert.Equal(New String() {"กรุณากรอก ปี ก่อน", "กรุณากรอก เดือนเริ่มต้น ก่อน", "กรุณากรอก เดือนสิ้นสุด ก่อน"}, UI.Said.ToArray())
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub

    <Fact>
    Public Sub CostScreensOpenFromTheMenuAndGiveItBackWhenClosed()
        Dim main = App.Main()
        For Each item In New DevExpress.XtraBars.BarItem() {main.mnuCOST, main.mnuCOST02, main.mnuCOST10, main.mnuCOSTX}
            Dim f = UI.Run(Function()
                               item.PerformClick()
                               ' The form is read as the main window's active MDI child right
                               ' after the menu click.
                               Return main.ActiveMdiChild
                           End Function)
            ' The first word of the item's caption must be the type name of the form it opened.
            Assert.Equal(item.Caption.Split(" "c)(0), f.GetType().Name)
            Assert.False(UI.Run(Function() item.Enabled))
            UI.Run(Sub() f.Close())
            ' The item is disabled while its form is open and enabled again once the form is
            ' closed.
            Assert.True(UI.Run(Function() item.Enabled))
        Next
    End Sub
End Class

''' <summary>The COST file (COST): one PS_COST row by year, month, GCODE, PCODE and issue type.</summary>
Public Class COSTTests
    Inherits PayablesTest

    <Fact>
    Public Sub CostRowsAreAddedFoundAgainByTheirKeysUpdatedAndDeleted()
        Dim f = App.Open(Of COST)(App.Main().mnuCOST)
        Try
            UI.ClearSaid()
            Dim keys = Sub(pcode As String, issueType As String)
                           Type(f.tbxMONTH, "3")
                           Type(f.tbxYEAR, "1978")
                           Type(f.tbxGCODE, "G81")
                           Type(f.tbxPCODE, pcode)
                           Type(f.tbxISSUE_TYPE, issueType)
                           ' The five key boxes are filled, then focus moves to QTY, so leaving
                           ' the last key runs the lookup of an existing row.
                           f.tbxQTY.Focus()
                       End Sub
            UI.Run(Sub()
                       keys("P81", "1")
                       Type(f.tbxQTY, "4")
                       Type(f.tbxPRC, "2.5")
                       ' The amount typed, 10, is 4 × 2.5.
                       Type(f.tbxAMT, "10")
                       Type(f.tbxCVT_AMT, "10")
                       Type(f.tbxGROUP_PCODE, "P8")
                       Type(f.tbxGROUP_DEP, "G8")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       f.btnCLEAR.PerformClick()
                       keys("P82", "")
                       Type(f.tbxQTY, "1")
                       f.btnSAVE.PerformClick()
                       ' The issue type is part of the key, so an empty one is refused. The same
                       ' row is then saved with issue type 2.
                       Assert.Equal("กรุณากรอก [ISSUE-TYPE] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       Type(f.tbxISSUE_TYPE, "2")
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("4.00 2.50 10.00 10.00 P8 G8 ADMIN", App.Scalar("SELECT CONVERT(varchar(20), QTY) + ' ' + CONVERT(varchar(20), PRC) + ' ' + CONVERT(varchar(20), AMT) + ' ' + CONVERT(varchar(20), CVT_AMT) + ' ' + GROUP_PCODE + ' ' + GROUP_DEP + ' ' + USER_ID FROM PS_COST WHERE YEAR = 1978 AND MONTH = 3 AND GCODE = 'G81' AND PCODE = 'P81' AND ISSUE_TYPE = '1'"))
            ' The second row was saved under PCODE P82 and issue type 2, with quantity 1.
            Assert.Equal(1D, CDec(App.Scalar("SELECT QTY FROM PS_COST WHERE YEAR = 1978 AND PCODE = 'P82' AND ISSUE_TYPE = '2'")))
            ' the keys bring the row back; saved again it is updated, not added; deleted after asking
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       keys("P81", "1")
                       ' Typing the keys again brings back the first row's quantity and group
                       ' department.
                       Assert.Equal(4D, CDec(f.tbxQTY.Text))
                       Assert.Equal("G8", f.tbxGROUP_DEP.Text)
                       Type(f.tbxAMT, "12")
                       f.btnSAVE.PerformClick()
                       UI.Answer(DialogResult.No)
                       f.btnCANCEL.PerformClick()
                       ' With No as the answer, the delete question shows and the row stays.
                       Assert.Equal("ต้องการลบข้อมูลนี้ใช่หรือไม่ ?", UI.LastSaid())
                   End Sub)
            Assert.Equal(12D, CDec(App.Scalar("SELECT AMT FROM PS_COST WHERE YEAR = 1978 AND PCODE = 'P81'")))
            ' There are still two rows, so saving the reloaded row updated it rather than adding a
            ' third.
            Assert.Equal(2, Count("SELECT count(*) FROM PS_COST WHERE YEAR = 1978 AND GCODE = 'G81'"))
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            Assert.Equal(0, Count("SELECT count(*) FROM PS_COST WHERE YEAR = 1978 AND PCODE = 'P81'"))
            ' Deleting the row also empties the key and amount boxes.
            Assert.Equal("", UI.Run(Function() f.tbxPCODE.Text & f.tbxQTY.Text))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>Employees who damaged goods (COST10): one PS_COST_DAMAGE row by year, GCODE and employee.</summary>
Public Class COST10Tests
    Inherits PayablesTest

    <Fact>
    Public Sub DamageRecordsAreStoredFoundAgainByTheirKeysAndDeleted()
        Dim f = App.Open(Of COST10)(App.Main().mnuCOST10)
        Try
            UI.ClearSaid()
            Dim keys = Sub(employee As String)
                           Type(f.tbxYEAR, "1979")
                           Type(f.TextEdit1, employee)
                           Type(f.tbxGCODE, "G91")
                           ' Focus moves on to the amount box, so leaving the last key box runs
                           ' the lookup.
                           f.TextEdit2.Focus()
                       End Sub
            UI.Run(Sub()
                       keys("E91")
                       Type(f.TextEdit2, "150")
                       Type(f.TextEdit3, "150")
                       f.btnSAVE.PerformClick()
                       Assert.Equal("บันทึกข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
                       f.btnCLEAR.PerformClick()
                       keys("")
                       Type(f.TextEdit2, "80")
                       f.btnSAVE.PerformClick()
                       ' The employee is part of the key, so an empty one is refused. The same
                       ' record is then saved for E92.
                       Assert.Equal("กรุณากรอก [EMPLOYEE] ก่อนบันทึกข้อมูล", UI.LastSaid())
                       Type(f.TextEdit1, "E92")
                       f.btnSAVE.PerformClick()
                   End Sub)
            Assert.Equal("150.00 150.00 ADMIN", App.Scalar("SELECT CONVERT(varchar(20), AMT) + ' ' + CONVERT(varchar(20), CVT_AMT) + ' ' + USER_ID FROM PS_COST_DAMAGE WHERE YEAR = 1979 AND GCODE = 'G91' AND EMPLOYEE = 'E91'"))
            Assert.Equal(80D, CDec(App.Scalar("SELECT AMT FROM PS_COST_DAMAGE WHERE YEAR = 1979 AND GCODE = 'G91' AND EMPLOYEE = 'E92'")))
            ' the keys bring the record back; deleted only when the question is answered Yes
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       keys("E91")
                       Assert.Equal(150D, CDec(f.TextEdit2.Text))
                       Assert.Equal("ADMIN", f.tbxUSER_ID.Text)
                       UI.Answer(DialogResult.No)
                       f.btnCANCEL.PerformClick()
                       ' The question names the employee to be deleted. With No as the answer,
                       ' both records stay, as the count below confirms.
                       Assert.Equal("ต้องการลบข้อมูลของพนักงาน E91 หรือไม่ ?", UI.LastSaid())
                   End Sub)
            Assert.Equal(2, Count("SELECT count(*) FROM PS_COST_DAMAGE WHERE YEAR = 1979 AND GCODE = 'G91'"))
            UI.Run(Sub() f.btnCANCEL.PerformClick())
            Assert.Equal("ลบข้อมูลเรียบร้อยแล้ว", UI.LastSaid())
            ' The second click deletes E91's record, and E92's is left.
            Assert.Equal(0, Count("SELECT count(*) FROM PS_COST_DAMAGE WHERE EMPLOYEE = 'E91'"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class

''' <summary>COST02 writes the COST rows of a year and months to a data file.</summary>
Public Class COST02Tests
    Inherits PayablesTest

    <Fact>
    Public Sub ExecuteWritesEachDepartmentsQuantityAndAveragePriceToTheFileAndRefusesAMissingFileName()
        App.Scalar("INSERT INTO PS_COST (YEAR, MONTH, GCODE, PCODE, QTY, AMT) VALUES " &
                   "(1976, 3, 'G61', 'P61', 2, 20), (1976, 4, 'G61', 'P61', 3, 40), (1976, 4, 'G62', 'P62', 1, 5), (1976, 5, 'G61', 'P61', 9, 9)")
        Dim file = IO.Path.GetTempFileName()
        Dim f = App.Open(Of COST02)(App.Main().mnuCOST02)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.UC_CMB_MONTH1.cmbMonth.Text = "3"
                       ' The transfer covers months 3 to 4 of 1976.
                       f.UC_CMB_MONTH2.cmbMonth.Text = "4"
                       Type(f.tbxYEAR, "1976")
                       Type(f.TextEdit1, "1")
                       Type(f.TextEdit2, file)
                       f.btnTRANSFER.PerformClick()
                   End Sub)
            Assert.Equal("ดำเนินการเรียบร้อยแล้ว 2 รายการ", UI.LastSaid())
            ' One line per department. For G61, qty 2 + 3 = 5, amount 20 + 40 = 60, average price
            ' 60 / 5 = 12. For G62, qty 1, amount 5, price 5.
            Assert.Equal(New String() {"G61,P61,5.00,12.00", "G62,P62,1.00,5.00"}, IO.File.ReadAllLines(file))
            UI.Run(Sub()
                       f.btnCLEAR.PerformClick()
                       Type(f.tbxYEAR, "1976")
                       Type(f.TextEdit1, "2")
                       f.btnTRANSFER.PerformClick()
                   End Sub)
            ' Clear empties the file name, so the next transfer is refused and asks for the file.
            Assert.Equal("กรุณากรอก เก็บลงแฟ้ม ก่อน", UI.LastSaid())
        Finally
            UI.Run(Sub() f.Close())
            ' The temporary file is deleted after the form has closed, whether or not the
            ' assertions passed.
            IO.File.Delete(file)
        End Try
    End Sub
End Class

''' <summary>COSTX keeps temporary cost material codes of a year and month.</summary>
Public Class COSTXTests
    Inherits PayablesTest

    <Fact>
    Public Sub CodesNumberedFromTheStartCodeAreStoredListedAndDeletedAndAMissingYearIsRefused()
        ' ISNULL shows a missing group or amount as "-", which keeps the second code's row
        ' comparable as text.
        Const row = "SELECT UNIT + ' ' + ISNULL(GROUP_CODE, '-') + ' ' + CONVERT(varchar(20), QTY) + ' ' + ISNULL(CONVERT(varchar(20), AMT), '-') FROM PS_COST_TEMP WHERE YEAR = 1975 AND MONTH = 6 AND GCODE = @p0"
        Dim f = App.Open(Of COSTX)(App.Main().mnuCOSTX)
        Try
            UI.ClearSaid()
            UI.Run(Sub()
                       f.UC_CMB_MONTH1.cmbMonth.Text = "6"
                       Type(f.tbxYEAR, "1975")
                       Type(f.TextEdit1, "KG")
                       Type(f.TextEdit2, "T0009")
                       Type(f.TextEdit9, "G1")
                       ' The start code becomes the first material code, and the unit typed goes
                       ' along with it.
                       Assert.Equal("T0009 KG", f.tbxGCODE.Text & " " & f.TextEdit8.Text)
                       Type(f.TextEdit10, "2")
                       Type(f.TextEdit11, "30")
                       Type(f.TextEdit12, "15")
                       ' This button saves the entry, which is the first save message, and then
                       ' moves to the next code.
                       f.SimpleButton1.PerformClick()
                       ' The number part goes up by one, from T0009 to T0010, and the unit is
                       ' kept.
                       Assert.Equal("T0010 KG", f.tbxGCODE.Text & " " & f.TextEdit8.Text)
                       Type(f.TextEdit10, "1")
                       ' The second code is saved with only a quantity, and the grid then lists
                       ' both codes.
                       f.btnSAVE.PerformClick()
                       Assert.Equal(2, f.GridView1.RowCount)
                   End Sub)
            Assert.Equal("KG G1 2.00 30.00", App.Scalar(row, "T0009"))
            Assert.Equal("KG - 1.00 -", App.Scalar(row, "T0010"))
            UI.Run(Sub()
                       ClickGridRow(f.GridView1, 0)
                       ' Clicking the first grid row loads T0009 with its price of 15 and its
                       ' user.
                       Assert.Equal("T0009 15.00 ADMIN", f.tbxGCODE.Text & " " & f.TextEdit12.Text & " " & f.tbxUSER_ID.Text)
                       f.SimpleButton2.PerformClick()
                       Type(f.tbxYEAR, "")
                       f.SimpleButton1.PerformClick()
                   End Sub)
            Assert.Equal(New String() {"บันทึกข้อมูลเรียบร้อยแล้ว", "บันทึกข้อมูลเรียบร้อยแล้ว", "ต้องการลบข้อมูลนี้ใช่หรือไม่ ?",
                                       "ลบข้อมูลเรียบร้อยแล้ว", "กรุณากรอก ปี ก่อน"}, UI.Said.ToArray())
            Assert.Equal("T0010", App.Scalar("SELECT GCODE FROM PS_COST_TEMP WHERE YEAR = 1975"))
            ' Only T0010 is left for 1975, and the refused save with no year added nothing.
            Assert.Equal(1, Count("SELECT count(*) FROM PS_COST_TEMP WHERE YEAR = 1975"))
        Finally
            UI.Run(Sub() f.Close())
        End Try
    End Sub
End Class
