' Handles line entry on a form tied to PS_RECEIVE records. Two loaders read a request line from
' PS_REQUEST over the form's shared sqlconn connection and fill the quantity boxes. The reference
' and date Leave handlers check the reference against the date and reload the form. ValidateRow
' gates btnGAdd_Click, which appends a line to DataTable1 and recalculates the total. Each loader
' opens and closes sqlconn itself, so neither may run while that connection is already open.
Imports System.Data.SqlClient

Partial Public Class STP01
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Upper bound on live grid rows; btnGAdd_Click refuses an add once the count reaches this
    ''' value.
    ''' </summary>
    Private Const MAXITEM As Integer = 99

#Region "FOR PO"
    ''' <summary>
    ''' Reads one request line (IP_NO, ITEM) and fills the remaining, ordered, received and
    ''' already-received quantity boxes. The PS_RECEIVE join is limited to the receipt named by the
    ''' year of TbxCurrentDate and by TbxRefNo. PQTY is therefore what this receipt already holds
    ''' for the line, or 0 when it holds nothing. Only the first row is read; if none matches, the
    ''' boxes keep their old text.
    ''' </summary>
    Private Sub LoadPOfrREQDetail(ByVal IP_NO As String, ByVal ITEM As String)
        Try
            ' GET PO ['ORDER'] INFO
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            Dim sqldr As SqlDataReader
            ' Example: ORDER_QTY 10 and RCV_QTY 4 give ORDER_REMAIN_QTY 6; a NULL in either column
            ' counts as 0.
            sqlcmd.CommandText = " SELECT R.IP_NO, R.[ITEM] REQ_ITEM, R.[PCODE], P.PNAME, P.PSIZE  " & _
                " , R.STOCK_QTY, ISNULL(R.ORDER_QTY,0) - ISNULL(R.RCV_QTY,0) ORDER_REMAIN_QTY, R.LAST_PRC LPRC " & _
                " , CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE, R.LAST_VCODE LVCODE, R.REM " & _
                " , ISNULL(R.ORDER_QTY,0)  ORDER_QTY, R.PCODE ,ISNULL(R.RCV_QTY,0) RCV_QTY  , ISNULL(C.PQTY,0) PQTY " & _
                " FROM [PS_REQUEST] R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                " LEFT JOIN PS_RECEIVE C ON R.IP_NO = C.IP_NO AND R.ITEM = C.IP_ITEM" & _
                " AND C.[YEAR] = @P_YEAR AND C.[REFNO] = @P_REF_NO " & _
                " WHERE R.IP_NO = @IP_NO and R.[ITEM] = @ITEM " & _
                " ORDER BY R.ITEM "

            sqlcmd.Parameters.AddWithValue("@IP_NO", IP_NO)
            sqlcmd.Parameters.AddWithValue("@ITEM", ITEM)
            ' The year is the first four characters of the converted date text, so TbxCurrentDate
            ' must hold a date that DateFunction.ThDate2DBDate accepts.
            sqlcmd.Parameters.AddWithValue("@P_YEAR", DateFunction.ThDate2DBDate(Me.TbxCurrentDate.Text).Substring(0, 4))
            sqlcmd.Parameters.AddWithValue("@P_REF_NO", TbxRefNo.Text)
            sqldr = sqlcmd.ExecuteReader

            If sqldr.Read Then
                ' (ไม่ให้เอา PNAME, PSIZE จาก [PS_REQUEST] เพราะเป็นของเก่า ไม่ตรงกับการสั่งจริง)
                ' "[ORDER_REMAIN_QTY]" RETURN = "[ORDER_QTY]" MINUS "[RCV_QTY]" OF CURRENT IP_NO
                Me.TbxGBqty.Text = sqldr.Item("ORDER_REMAIN_QTY").ToString
                Me.TbxOrderQty.Text = sqldr.Item("ORDER_QTY").ToString
                Me.TbxRCVQTY.Text = sqldr.Item("RCV_QTY").ToString
                Me.TbxOldPqty.Text = sqldr.Item("PQTY").ToString
            End If

        Catch ex As Exception
            ' Any failure, including a failed Open, is reported and swallowed, and the caller
            ' cannot tell that the boxes were not refreshed.
            msgErr(ex.Message)
        Finally
            ' Runs on every path so the shared connection is closed before the next loader opens
            ' it.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same request lookup as LoadPOfrREQDetail but without the receipt join, refreshing only
    ''' TbxRCVQTY, so it needs no date or reference number.
    ''' </summary>
    Private Sub LoadRcvQTY(ByVal IP_NO As String, ByVal ITEM As String)
        Try
            ' GET BALANCE RECEIVED QTY [OF THAT ITEM]
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            Dim sqldr As SqlDataReader

            sqlcmd.CommandText = " SELECT R.IP_NO, R.[ITEM] REQ_ITEM, R.[PCODE], P.PNAME, P.PSIZE  " & vbTab & _
                ", R.STOCK_QTY, ISNULL(R.ORDER_QTY,0) - ISNULL(R.RCV_QTY,0) ORDER_REMAIN_QTY, R.LAST_PRC LPRC" & _
                ", CONVERT(VARCHAR(10),R.LAST_DATE,103) LDATE, R.LAST_VCODE LVCODE, R.REM" & _
                ", ISNULL(R.ORDER_QTY,0)  ORDER_QTY, R.PCODE, ISNULL(R.RCV_QTY,0) RCV_QTY " & _
                " FROM [PS_REQUEST] R LEFT JOIN PS_PRODUCT_CODE P ON R.PCODE = P.PCODE " & _
                " WHERE R.IP_NO = @IP_NO and R.[ITEM] = @ITEM " & _
                " ORDER BY R.ITEM "

            sqlcmd.Parameters.AddWithValue("@IP_NO", IP_NO)
            sqlcmd.Parameters.AddWithValue("@ITEM", ITEM)
            sqldr = sqlcmd.ExecuteReader

            If sqldr.Read Then
                Me.TbxRCVQTY.Text = sqldr.Item("RCV_QTY").ToString
            End If

        Catch ex As Exception
            msgErr(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub TbxRefNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRefNo.Leave
        If Me.TbxRefNo.Text.Trim = "" Then Exit Sub

        Dim iCheckMonth As Integer = Me.TbxCurrentDate.Text.Trim.Substring(3, 2)
        Dim iCheckYear As Integer = Me.TbxCurrentDate.Text.Trim.Substring(6, 4)
        Dim iCheckDate As Integer = Me.TbxCurrentDate.Text.Trim.Substring(0, 2)

        ' PadRight(4) keeps Substring from failing on a short reference. The first two characters
        ' must match the month in the date text (positions 4-5 of a dd/mm/yyyy value) and the next
        ' two must match the day. Example: day 05 and month 03 require a reference starting
        ' "0305".
        If Me.TbxRefNo.Text.Trim.PadRight(4).Substring(0, 2) <> Me.TbxCurrentDate.Text.Trim.Substring(3, 2) Then
            MessageBox.Show("เลขที่รับนี้ เดือนผิด")
            Exit Sub
        ElseIf Me.TbxRefNo.Text.Trim.PadRight(4).Substring(2, 2) <> Me.TbxCurrentDate.Text.Trim.Substring(0, 2) Then
            MessageBox.Show("เลขที่รับนี้ วันที่ผิด")
            Exit Sub
        End If

        ' Clearing the header, the entry boxes and the grid rows before getData keeps lines of the
        ' previous reference from mixing with those loaded for the new one.
        Me.clearData()
        ' ให้ไม่ได้ตอนตอนคลิ๊กที่ List เพราะต้อง Clear ก่อนได้

        Me.clearGData()

        Me.DataTable1.Clear()
        Me.getData()
        Me.getLastestNo()

    End Sub

    Private Sub TbxCurrentDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCurrentDate.Leave
        ' Only a non-empty date triggers getLastestNo; the date's format is not checked here.
        If Me.TbxCurrentDate.Text = "" Then Exit Sub
        getLastestNo()
    End Sub


#End Region

    ''' <summary>
    ''' Checks run in order and stop at the first empty or mismatched field, which then gets the
    ''' focus. Name, size and unit are always required.
    ''' </summary>
    Private Function ValidateRow() As Boolean

        ' VALIDATION TERM :::::::::::::::
        ' (1)
        If Me.tbxGPNAME.Text.Trim = "" Then
            msgErr("กรุณากรอกชื่อสินค้า")
            Me.tbxGPNAME.Focus()
            Return False
        ElseIf Me.tbxGPNAME.Text.Trim <> "" Then

            ' (2)
            If Me.tbxGPSIZE.Text.Trim = "" Then
                msgErr("กรุณากรอก [ขนาด, ยี่ห้อ]")
                Me.tbxGPSIZE.Focus()
                Return False
            End If

            ' (3)
            If Me.tbxGPUNIT.Text.Trim = "" Then
                msgErr("กรุณากรอก UNIT [ช/อ]")
                Me.tbxGPUNIT.Focus()
                Return False
            End If

            ' (7)
            If Me.tbxGPUNIT.Text.Trim <> "" And Me.TbxUnit.Text.Trim <> "" Then
                ' Check (3) already required tbxGPUNIT, so this branch depends only on TbxUnit.
                ' When TbxUnit has text, the entered unit must equal its first character, and
                ' checks (4) to (6) are skipped. When TbxUnit is empty, the orderer code, quantity
                ' and amount become required instead.
                If Me.tbxGPUNIT.Text.Trim <> Me.TbxUnit.Text.Trim.Substring(0, 1) Then
                    msgErr("หน่วยไม่ตรงกัน")
                    Me.tbxGPUNIT.Focus()
                    Return False
                End If
            Else

                ' (4)
                If Me.tbxGGCODE.Text.Trim = "" Then
                    msgErr("กรุณากรอก [รหัสผู้สั่ง]")
                    Me.tbxGGCODE.Focus()
                    Return False
                End If

                ' (5)
                If Me.tbxGPQTY.Text.Trim = "" Then
                    msgErr("กรุณากรอก [จำนวนของ]")
                    Me.tbxGPQTY.Focus()
                    Return False
                End If

                ' (6)
                If Me.tbxGBAMT.Text.Trim = "" Then
                    msgErr("กรุณากรอก [มูลค่าก่อนลด]")
                    Me.tbxGBAMT.Focus()
                    Return False
                End If

            End If
        End If

        Return True
    End Function

    Private Sub btnGAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGAdd.Click

        If ValidateRow() = False Then
            Exit Sub
        End If

        ' Rows marked Deleted are not counted. Adding is refused once 99 rows exist, so a
        ' 100th row cannot be added.
        If Me.DataTable1.Select().Length >= MAXITEM Then
            MsgBox("Maximum Item is " & CStr(MAXITEM))
            Exit Sub
        End If

        Dim i As Integer
        If DataTable1.Rows.Count > 0 Then
            For i = 0 To DataTable1.Rows.Count - 1
                If DataTable1.Rows(i).RowState <> DataRowState.Deleted Then

                    ' TEST [MUST NOT HAVE SAME IP_NO] SERIES
                    If Me.TbxIPNO.Text = "" And Me.TbxGOrderItem.Text = "" Then Continue For

                    ' A duplicate is a live row with the same IP_NO and ORDER_ITEM compared as
                    ' strings; the first match stops the add before any row is built.
                    If DataTable1.Rows(i)("IP_NO").ToString = Me.TbxIPNO.Text And _
                        DataTable1.Rows(i)("ORDER_ITEM").ToString = Me.TbxGOrderItem.Text Then

                        Dim showerrormessage As String = "กรอกเลขที่ P/O ซ้ำ"

                        MsgBox(showerrormessage)
                        Exit Sub

                    End If
                End If
            Next

        End If

        Dim row As DataRow
        Dim i_Ex As Exception

        Try

            row = Me.DataTable1.NewRow()

            ' LOAD DATA TO DATA-GRID
            row("PNAME") = Me.tbxGPNAME.Text
            row("PSIZE") = Me.tbxGPSIZE.Text
            row("PUNIT") = Me.tbxGPUNIT.Text
            row("ORDER") = Me.tbxGORDER.Text

            row("IP_NO") = Me.TbxIPNO.Text
            ' Empty boxes store DBNull, so these columns stay null rather than receiving an empty
            ' string.
            row("ORDER_ITEM") = IIf(Me.TbxGOrderItem.Text = "", DBNull.Value, Me.TbxGOrderItem.EditValue)
            row("GCODE") = Me.tbxGGCODE.Text

            row("PQTY") = IIf(Me.tbxGPQTY.Text = "", DBNull.Value, Me.tbxGPQTY.EditValue)
            ' REMAIN_QTY starts equal to the quantity just entered.
            row("REMAIN_QTY") = IIf(Me.tbxGPQTY.Text = "", DBNull.Value, Me.tbxGPQTY.EditValue)
            row("BAMT") = IIf(Me.tbxGBAMT.Text = "", DBNull.Value, Me.tbxGBAMT.EditValue)
            row("PERCENT") = IIf(Me.tbxGPERCENT.Text = "", DBNull.Value, Me.tbxGPERCENT.EditValue)

            row("ORDER_REMAIN_QTY") = IIf(Me.TbxGBqty.Text = "", DBNull.Value, Me.TbxGBqty.EditValue)
            row("ORDER_QTY") = IIf(Me.TbxOrderQty.Text = "", DBNull.Value, Me.TbxOrderQty.EditValue)
            row("PCODE") = Me.TbxPCODE.Text
            row("SERIAL") = Me.TbxGSerial.Text
            ' The new ITEM is one more than FindMaxItem's result for the ITEM column, except that
            ' 10 is stored as "A". Example: a maximum of 4 gives 5, and a maximum of 9 gives "A".
            row("ITEM") = IIf(FindMaxItem(Me.DataTable1, "ITEM") + 1 = 10, "A", FindMaxItem(Me.DataTable1, "ITEM") + 1)


            ' LOAD GLOBAL DATA BACK TO DATA-GRID
            Me.DataTable1.Rows.Add(row)
            ' ACTUALLY MUST CLEAR ALL ON GRID AND ON TOP FIRST BEFORE WE GET DATA
            ' * IF WE WANT MULTIPLE-CURRENT ITEM.. IT MUST CLEAR ON DATA-GRID AFTER GET CURRENT 
            ' * IF SINGLE-CURRENT ITEM .. IT MUST CLEAR ON TOP-DATA AFTER GET CURRENT 
            Me.clearGData()
            Me.tbxGITEM.Text = ""
            Me.tbxGPNAME.Focus()

        Catch ex As Exception

            ' On failure the entry boxes keep what was typed, so the user can correct them and add
            ' again.
            i_Ex = ex
            MsgBox(i_Ex.Message)

        End Try

        ' Runs after both a successful add and a caught failure, but not after the validation,
        ' limit or duplicate exits above.
        setTotalBaht()

    End Sub
End Class
