' Loads one product's yearly stock record from SQL Server into the form's text boxes, blanks those
' boxes, and checks the required fields before a save. LoadDetail reads the key from TbxPCode and
' TbxYear, opens the shared SqlConn, copies the first matching row into the detail boxes and
' always closes the connection. ClearControl blanks the same detail boxes but leaves both key
' boxes alone, so it can run before LoadDetail without losing the lookup key. ValidateSave only
' checks that three boxes are non-empty.
Imports System.Data.SqlClient

Partial Public Class STD04
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blanks every box that LoadDetail fills except TbxPCode and TbxYear. LoadDetail changes
    ''' nothing when no row matches, so stale values stay on screen unless this runs first.
    ''' </summary>
    Private Sub ClearControl()
        TbxPName.Text = ""
        TbxPsize.Text = ""
        TbxMonth.Text = ""
        TbxStockQTY.Text = ""
        TbxAVRPrc.Text = ""
        TbxLastPrc.Text = ""
        TbxLastDate.Text = ""
        TbxLastVcode.Text = ""
        TbxReorder.Text = ""
        TbxOrderQTY.Text = ""
        TbxSTDPrc.Text = ""
        tbxJanQTY.Text = ""
        tbxJanPrc.Text = ""
        TbxFebQty.Text = ""
        TbxFebPrc.Text = ""
        tbxMarQty.Text = ""
        tbxMarPrc.Text = ""
        TbxAprQty.Text = ""
        TbxAprPrc.Text = ""
        tbxMayQty.Text = ""
        tbxMayPrc.Text = ""
        TbxJunQty.Text = ""
        TbxJunPrc.Text = ""
        tbxJulQty.Text = ""
        tbxJulPrc.Text = ""
        TbxAugQty.Text = ""
        TbxAugPrc.Text = ""
        tbxSepQty.Text = ""
        tbxSepPrc.Text = ""
        TbxOctQty.Text = ""
        TbxOctPrc.Text = ""
        tbxNovQty.Text = ""
        tbxNovPrc.Text = ""
        TbxDecQty.Text = ""
        TbxDecPrc.Text = ""
        TbxEoyQty.Text = ""
        TbxEoyPrc.Text = ""
        tbxUSERID.Text = ""
        tbxUPDATEDATE.Text = ""
    End Sub


    ''' <summary>
    ''' Errors are not passed to the caller. They appear only as a message box, after which the
    ''' connection is closed in Finally.
    ''' </summary>
    Private Sub LoadDetail()

        Try
            SqlConn.Open()
            Dim command As SqlCommand = SqlConn.CreateCommand
            ' Dates are converted with style 103, so the boxes show day/month/year text such as
            ' 05/03/2024. The IS NULL test on P.EQUIPMENT_FLAG drops stock rows whose product has
            ' the flag set. A stock row with no matching product also has a NULL flag and still
            ' passes, which leaves PNAME and PSIZE empty.
            command.CommandText = " SELECT ST.[PCODE], P.PNAME, P.PSIZE, ST.[MONTH], ST.[STOCK_QTY], ST.[AVR_PRC] " & _
                                    " , ST.[LAST_PRC], CONVERT(VARCHAR(10), ST.[LAST_DATE], 103) LAST_DATE, ST.[LAST_VCODE], ST.[REORDER], ST.[ORDER_QTY], ST.[STD_PRC] " & _
                                    " , ST.[JAN_QTY], ST.[JAN_PRC], ST.[FEB_QTY], ST.[FEB_PRC], ST.[MAR_QTY], ST.[MAR_PRC] " & _
                                    " , ST.[APR_QTY], ST.[APR_PRC], ST.[MAY_QTY], ST.[MAY_PRC], ST.[JUN_QTY], ST.[JUN_PRC] " & _
                                    " , ST.[JUL_QTY], ST.[JUL_PRC], ST.[AUG_QTY], ST.[AUG_PRC], ST.[SEP_QTY], ST.[SEP_PRC] " & _
                                    " , ST.[OCT_QTY], ST.[OCT_PRC], ST.[NOV_QTY], ST.[NOV_PRC], ST.[DEC_QTY], ST.[DEC_PRC] " & _
                                    " , ST.[EOY_QTY], ST.[EOY_PRC], ST.[USER_ID], CONVERT(VARCHAR(10), ST.[UPDATE_DATE], 103) UPDATE_DATE " & _
                                    " FROM [PS_STOCK_REMAIN] ST " & _
                                    "LEFT JOIN PS_PRODUCT_CODE P ON ST.PCODE = P.PCODE " & _
                                     " WHERE ST.PCODE = @PCODE and P.EQUIPMENT_FLAG IS NULL and ST.[year] = @year "

            ' Both keys are trimmed text parameters. A code typed as " A01 " is therefore matched
            ' as "A01".
            command.Parameters.AddWithValue("@PCODE", TbxPCode.Text.Trim)
            command.Parameters.AddWithValue("@YEAR", TbxYear.Text.Trim)

            Dim reader As SqlDataReader = command.ExecuteReader
            ' Only the first row is read. Columns that hold database NULL become empty strings
            ' through ToString.
            If reader.Read Then
                ' TbxPCode is overwritten with the stored code, which replaces whatever spacing
                ' the user typed.
                TbxPCode.Text = reader.Item("PCODE").ToString
                TbxPName.Text = reader.Item("PNAME").ToString
                TbxPsize.Text = reader.Item("PSIZE").ToString
                TbxMonth.Text = reader.Item("MONTH").ToString
                TbxStockQTY.Text = reader.Item("STOCK_QTY").ToString
                TbxAVRPrc.Text = reader.Item("AVR_PRC").ToString
                TbxLastPrc.Text = reader.Item("LAST_PRC").ToString
                TbxLastDate.Text = reader.Item("LAST_DATE").ToString
                TbxLastVcode.Text = reader.Item("LAST_VCODE").ToString
                TbxReorder.Text = reader.Item("REORDER").ToString
                TbxOrderQTY.Text = reader.Item("ORDER_QTY").ToString
                TbxSTDPrc.Text = reader.Item("STD_PRC").ToString
                tbxJanQTY.Text = reader.Item("JAN_QTY").ToString
                tbxJanPrc.Text = reader.Item("JAN_PRC").ToString
                TbxFebQty.Text = reader.Item("FEB_QTY").ToString
                TbxFebPrc.Text = reader.Item("FEB_PRC").ToString
                tbxMarQty.Text = reader.Item("MAR_QTY").ToString
                tbxMarPrc.Text = reader.Item("MAR_PRC").ToString
                TbxAprQty.Text = reader.Item("APR_QTY").ToString
                TbxAprPrc.Text = reader.Item("APR_PRC").ToString
                tbxMayQty.Text = reader.Item("MAY_QTY").ToString
                tbxMayPrc.Text = reader.Item("MAY_PRC").ToString
                TbxJunQty.Text = reader.Item("JUN_QTY").ToString
                TbxJunPrc.Text = reader.Item("JUN_PRC").ToString
                tbxJulQty.Text = reader.Item("JUL_QTY").ToString
                tbxJulPrc.Text = reader.Item("JUL_PRC").ToString
                TbxAugQty.Text = reader.Item("AUG_QTY").ToString
                TbxAugPrc.Text = reader.Item("AUG_PRC").ToString
                tbxSepQty.Text = reader.Item("SEP_QTY").ToString
                tbxSepPrc.Text = reader.Item("SEP_PRC").ToString
                TbxOctQty.Text = reader.Item("OCT_QTY").ToString
                TbxOctPrc.Text = reader.Item("OCT_PRC").ToString
                tbxNovQty.Text = reader.Item("NOV_QTY").ToString
                tbxNovPrc.Text = reader.Item("NOV_PRC").ToString
                TbxDecQty.Text = reader.Item("DEC_QTY").ToString
                TbxDecPrc.Text = reader.Item("DEC_PRC").ToString
                TbxEoyQty.Text = reader.Item("EOY_QTY").ToString
                TbxEoyPrc.Text = reader.Item("EOY_PRC").ToString
                tbxUSERID.Text = reader.Item("USER_ID").ToString
                tbxUPDATEDATE.Text = reader.Item("UPDATE_DATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            SqlConn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Checks run in a fixed order: code, stock quantity, then month. Only the first empty box is
    ''' reported and focused before the function returns False. The test is an exact comparison with
    ''' "", so a box holding only spaces passes. Content is not checked for being numeric.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxPCode.Text = "" Then
            MsgBox("กรุณากรอก [รหัสแยกประเภท] ก่อนกดปุ่ม Save")
            TbxPCode.Focus()
            Return False
        End If

        If TbxStockQTY.Text = "" Then
            MsgBox("กรุณาเลือก  [จำนวนคงเหลื] ก่อนกดปุ่ม Save")
            TbxStockQTY.Focus()
            Return False
        End If

        If TbxMonth.Text = "" Then
            MsgBox("กรุณากรอก  [เดือน] ก่อนกดปุ่ม Save")
            TbxMonth.Focus()
            Return False
        End If

        ' Reached only when all three boxes are non-empty.
        Return True
    End Function


End Class
