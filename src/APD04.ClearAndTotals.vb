' Clears and totals a form of yearly figures kept per month. Each month has four boxes (_BAMT,
' _CAMT, _PAMT and _BAL), and an opening balance box sits before them. ClearControl empties these
' boxes together with the name and audit boxes. summary reads the month boxes back through Val and
' writes the four TOTAL boxes, so it must run after the month boxes hold their values.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Controls
Imports CrystalDecisions.Windows.Forms
Imports DevExpress.XtraReports.UI
Partial Public Class APD04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets Text to empty on the name box, the opening balance, all four boxes of every month from
    ''' JAN to DEC, and the user id and update date boxes. The four TOTAL boxes are not touched
    ''' here, so they keep whatever summary last wrote into them.
    ''' </summary>
    Private Sub ClearControl()


        TbxVNAME.Text = ""
        TbxBOY_BAL.Text = ""
        TbxJAN_BAMT.Text = ""
        TbxJAN_CAMT.Text = ""
        TbxJAN_PAMT.Text = ""
        TbxJAN_BAL.Text = ""

        TbxFEB_BAMT.Text = ""
        TbxFEB_CAMT.Text = ""
        TbxFEB_PAMT.Text = ""
        TbxFEB_BAL.Text = ""

        TbxMAR_BAMT.Text = ""
        TbxMAR_CAMT.Text = ""
        TbxMAR_PAMT.Text = ""
        TbxMAR_BAL.Text = ""

        TbxAPR_BAMT.Text = ""
        TbxAPR_CAMT.Text = ""
        TbxAPR_PAMT.Text = ""
        TbxAPR_BAL.Text = ""

        TbxMAY_BAMT.Text = ""
        TbxMAY_CAMT.Text = ""
        TbxMAY_PAMT.Text = ""
        TbxMAY_BAL.Text = ""

        TbxJUN_BAMT.Text = ""
        TbxJUN_CAMT.Text = ""
        TbxJUN_PAMT.Text = ""
        TbxJUN_BAL.Text = ""

        TbxJUL_BAMT.Text = ""
        TbxJUL_CAMT.Text = ""
        TbxJUL_PAMT.Text = ""
        TbxJUL_BAL.Text = ""

        TbxAUG_BAMT.Text = ""
        TbxAUG_CAMT.Text = ""
        TbxAUG_PAMT.Text = ""
        TbxAUG_BAL.Text = ""

        TbxSEP_BAMT.Text = ""
        TbxSEP_CAMT.Text = ""
        TbxSEP_PAMT.Text = ""
        TbxSEP_BAL.Text = ""

        TbxOCT_BAMT.Text = ""
        TbxOCT_CAMT.Text = ""
        TbxOCT_PAMT.Text = ""
        TbxOCT_BAL.Text = ""

        TbxNOV_BAMT.Text = ""
        TbxNOV_CAMT.Text = ""
        TbxNOV_PAMT.Text = ""
        TbxNOV_BAL.Text = ""

        TbxDEC_BAMT.Text = ""
        TbxDEC_CAMT.Text = ""
        TbxDEC_PAMT.Text = ""
        TbxDEC_BAL.Text = ""

        tbxUSER_ID.Text = ""
        tbxUPDATE_DATE.Text = ""

    End Sub
    ''' <summary>
    ''' Each yearly total is the sum of one column's twelve month boxes, each read with Val. Val
    ''' parses only the leading number in the value's text and gives 0 when there is none, so "abc"
    ''' counts as 0. "1,200" counts as 1, because the comma ends the parse. Val returns Double, and
    ''' the sum is converted to Decimal when it is assigned.
    ''' </summary>
    Private Sub summary()
        Dim yearbalance As Decimal
        Dim yearbamount As Decimal
        Dim yearcamount As Decimal
        Dim yearpamount As Decimal
        'ยอดรับ
        yearbamount = 0
        ' The twelve _BAMT boxes are added in calendar order. Addition does not depend on order,
        ' so a box missing from this list would simply drop out of the total without any error.
        yearbamount = Val(TbxJAN_BAMT.EditValue) + _
                      Val(TbxFEB_BAMT.EditValue) + _
                      Val(TbxMAR_BAMT.EditValue) + _
                      Val(TbxAPR_BAMT.EditValue) + _
                      Val(TbxMAY_BAMT.EditValue) + _
                      Val(TbxJUN_BAMT.EditValue) + _
                      Val(TbxJUL_BAMT.EditValue) + _
                      Val(TbxAUG_BAMT.EditValue) + _
                      Val(TbxSEP_BAMT.EditValue) + _
                      Val(TbxOCT_BAMT.EditValue) + _
                      Val(TbxNOV_BAMT.EditValue) + _
                      Val(TbxDEC_BAMT.EditValue)

        '*** ยอดโอน
        yearcamount = 0
        ' The twelve _CAMT boxes are added the same way. This total is later added to the balance,
        ' just as the _BAMT total is.
        yearcamount = Val(TbxJAN_CAMT.EditValue) + _
                     Val(TbxFEB_CAMT.EditValue) + _
                     Val(TbxMAR_CAMT.EditValue) + _
                     Val(TbxAPR_CAMT.EditValue) + _
                      Val(TbxMAY_CAMT.EditValue) + _
                      Val(TbxJUN_CAMT.EditValue) + _
                      Val(TbxJUL_CAMT.EditValue) + _
                      Val(TbxAUG_CAMT.EditValue) + _
                      Val(TbxSEP_CAMT.EditValue) + _
                      Val(TbxOCT_CAMT.EditValue) + _
                      Val(TbxNOV_CAMT.EditValue) + _
                      Val(TbxDEC_CAMT.EditValue)


        '*** ยอดตัด
        yearpamount = 0
        ' The twelve _PAMT boxes are summed in the same way. This is the only total that is
        ' subtracted when the year's balance is worked out below.
        yearpamount = Val(TbxJAN_PAMT.EditValue) + _
                     Val(TbxFEB_PAMT.EditValue) + _
                     Val(TbxMAR_PAMT.EditValue) + _
                     Val(TbxAPR_PAMT.EditValue) + _
                      Val(TbxMAY_PAMT.EditValue) + _
                      Val(TbxJUN_PAMT.EditValue) + _
                      Val(TbxJUL_PAMT.EditValue) + _
                      Val(TbxAUG_PAMT.EditValue) + _
                      Val(TbxSEP_PAMT.EditValue) + _
                      Val(TbxOCT_PAMT.EditValue) + _
                      Val(TbxNOV_PAMT.EditValue) + _
                      Val(TbxDEC_PAMT.EditValue)

        'ยอดยกมา
        yearbalance = 0
        ' Each month's balance already runs on from the month before, so the year's balance is
        ' the opening balance plus the year's bills and adjustments less its payments. For
        ' example, an opening balance of 100 with bills of 50 and payments of 30 gives 120.
        yearbalance = Val(TbxBOY_BAL.EditValue) + yearbamount + yearcamount - yearpamount

        ' Only the four TOTAL boxes are written. The monthly _BAL boxes are neither read nor
        ' changed here, so the year's balance comes from the opening balance and the three column
        ' totals alone.
        TbxTOTAL_BAMT.EditValue = yearbamount
        TbxTOTAL_CAMT.EditValue = yearcamount
        TbxTOTAL_PAMT.EditValue = yearpamount
        TbxTOTAL_BAL.EditValue = yearbalance

    End Sub
End Class
