' Sets up the STD01A form and provides lookup checks against the account tables. On load,
' loadRefData gives the shared sqlconn its connection string, wires the code pickers to it, resets
' both groups of input fields and fills the product-name drop-downs from ps_product_code. Each
' check function runs one parameterised query on a connection the caller supplies. It either
' writes the result into a control or returns it, and reports errors through msgErr instead of
' throwing.
Imports System.Data.SqlClient

Partial Public Class STD01A
    Inherits System.Windows.Forms.Form

    Private Sub STD01A_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main-menu entry for this form back on once the form has closed.
        mainMenu.mnuSTD01A.Enabled = True
    End Sub

    ''' <summary>
    ''' Must run before any lookup, because it gives sqlconn its connection string and binds the
    ''' pickers to that same connection.
    ''' </summary>
    Private Sub loadRefData()
        '=== SQL Connection and command ===
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        '=== main data ===
        '-- setup command obj
        TbxPCODE.InitControlCustom(sqlconn, "PCODE", "", SearchQueryTemplatePCODE, CountItemTemplatePCODE, GetTopQryTemplatePCODE, _
                        GetUpQryTemplatePCODE, GetLastQryTemplatePCODE, GetDownQryTemplatePCODE, IsExistQryTemplatePCODE)
        ' Restricts typed codes to two digits, a dash, five digits and a fixed "-00" suffix, for
        ' example 12-34567-00.
        TbxPCODE.popupTextbox.Properties.Mask.EditMask = "\d\d-\d{5}-00"

        ' Both account pickers browse ACODE and ANAME from PS_ACCCODE over the shared connection.
        TbxACODE.InitControl(sqlconn, "ACODE", "ACODE, ANAME", "PS_ACCCODE")
        TbxGACODE.InitControl(sqlconn, "ACODE", "ACODE, ANAME", "PS_ACCCODE")

        '--- กำหนดค่า data element เริ่มต้น
        clearData()
        clearGdata()

        TbxPCODE.Text = ""

        '-- CboPNAME
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select distinct PNAME from ps_product_code order by PNAME"
            Dim rd As SqlDataReader = cmd.ExecuteReader
            ' Only the main combo is cleared here. Each name read is added to both the main and
            ' the G combo, so the two lists get the same items in the same order.
            CboPNAME.Properties.Items.Clear()
            While rd.Read
                CboPNAME.Properties.Items.Add(rd("PNAME").ToString)
                CboGPNAME.Properties.Items.Add(rd("PNAME").ToString)
            End While
        Catch ex As Exception
            ' A failed load only shows the message. The form still opens, with whatever items were
            ' read before the failure.
            MsgBox(ex.Message)
        Finally
            ' Closing the connection also ends the open reader, ready for the next block to reopen
            ' sqlconn.
            sqlconn.Close()
        End Try

        '-- CboPNAMEEng
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Same pattern as the block above, applied to the English product names.
            cmd.CommandText = "select distinct PNAME_ENG from ps_product_code order by PNAME_ENG"
            Dim rd As SqlDataReader = cmd.ExecuteReader
            CboPNAMEEng.Properties.Items.Clear()
            While rd.Read
                CboPNAMEEng.Properties.Items.Add(rd("PNAME_ENG").ToString)
                CboGPNAMEEng.Properties.Items.Add(rd("PNAME_ENG").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub


    Private Sub STD01A_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call loadRefData()
    End Sub

    Private Sub clearData()
        TbxACName.Text = ""
        TbxACODE.Text = ""
        TbxAName.Text = ""

        TbxCancelDate.Text = ""
        CboPNAME.Text = ""
        CboPNAMEEng.Text = ""

        ' The shelf fields are reset to a fixed default value, not to blank.
        TbxPSHELF.Text = "สโตร์"
        TbxPSHELFEng.Text = "Store"
        lblPshelf.Text = ""
        TbxPUNIT.Text = ""
        TbxPUNITEng.Text = ""
        TbxREFERPRC.Text = ""

        tbxUPDATEDATE.Text = ""
        tbxUSERID.Text = ""


        ChkCancelled.Checked = False
        ChkEQUIPMENTFLAG.Checked = False
        TbxAssetCode.Text = ""

        ' Resets the G buttons to add mode: only Add is visible until a record is selected.
        BtnGUpdate.Visible = False
        btnGAdd.Visible = True
        btnGDelete.Visible = False

    End Sub

    ''' <summary>
    ''' Resets the second (G) group of fields, with the same shelf defaults that clearData uses.
    ''' </summary>
    Private Sub clearGdata()
        tbxGCancelDate.Text = ""
        tbxGPrice.Text = ""
        tbxGShelf.Text = "สโตร์"
        tbxGShelfEng.Text = "Store"
        tbxGSize.Text = ""

        tbxGSizeEng.Text = ""
        tbxGUnit.Text = ""
        tbxGUnitEng.Text = ""

        chkGCancel.Checked = False
        TbxGAsset_code.Text = ""

        ChkGEQUIPMENTFLAG.Checked = False
        TbxGACODE.Text = ""

        CboGPNAME.Text = ""
        CboGPNAMEEng.Text = ""

        TbxGPCODE.Text = ""

    End Sub

    ''' <summary>
    ''' Expects conn to be open already. Returns True when acType exists in PS_ACCCODE_LEDGER and
    ''' shows its ACNAME, otherwise clears TbxACName. On an error it returns False and leaves the
    ''' label untouched.
    ''' </summary>
    Private Function checkACC_CODE_LEDGER(ByVal conn As SqlConnection, ByVal acType As String) As Boolean
        Dim result As Boolean = False
        Try
            '== check acType and show AcName ==
            Dim Rd As SqlDataReader
            Dim Cm As SqlCommand = conn.CreateCommand
            Cm.CommandText = "SELECT [ACTYPE], [ACNAME] FROM PS_ACCCODE_LEDGER WHERE [ACTYPE] = @P_ACCCODE"
            Cm.Parameters.AddWithValue("@P_ACCCODE", acType)
            Rd = Cm.ExecuteReader
            If Rd.Read Then
                result = True
                TbxACName.Text = Rd("ACNAME").ToString
            Else
                result = False
                TbxACName.Text = ""
            End If
            Rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Same lookup as checkACC_CODE_LEDGER, used only to refresh TbxACName, with no result
    ''' returned.
    ''' </summary>
    Private Sub GetACName(ByVal conn As SqlConnection, ByVal acType As String)
        Try
            '== check acType and show AcName ==
            Dim Rd As SqlDataReader
            Dim Cm As SqlCommand = conn.CreateCommand
            Cm.CommandText = "SELECT [ACTYPE], [ACNAME] FROM PS_ACCCODE_LEDGER WHERE [ACTYPE] = @P_ACCCODE"
            Cm.Parameters.AddWithValue("@P_ACCCODE", acType)
            Rd = Cm.ExecuteReader
            If Rd.Read Then
                TbxACName.Text = Rd("ACNAME").ToString
            Else
                TbxACName.Text = ""
            End If
            Rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Returns False when acType is not in the ledger or the query fails.
    ''' </summary>
    Private Function checkPersonalEQP(ByVal conn As SqlConnection, ByVal acType As String, ByVal chkEQP As Boolean) As Boolean
        Dim result As Boolean = False
        Try
            '== check  EQP ==
            Dim Rd As SqlDataReader
            Dim Cm As SqlCommand = conn.CreateCommand
            Cm.CommandText = "SELECT [ACTYPE] FROM PS_ACCCODE_LEDGER WHERE [ACTYPE] = @P_ACCCODE"
            Cm.Parameters.AddWithValue("@P_ACCCODE", acType)

            Rd = Cm.ExecuteReader
            If Rd.Read Then
                ' A non-equipment item accepts ledger types 02, 03, 04 or 09, while equipment
                ' accepts only 01. For example, acType "01" gives True with chkEQP True and False
                ' with chkEQP False.
                If Not chkEQP Then
                    Dim temp As String = Rd("ACTYPE").ToString
                    Select Case temp
                        Case "02", "03", "04", "09"
                            result = True
                    End Select
                Else
                    Dim temp As String = Rd("ACTYPE").ToString
                    Select Case temp
                        Case "01"
                            result = True
                    End Select
                End If
            Else
                result = False
            End If
            Rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Existence test on PS_ACCCODE. It returns False both when the code is missing and when the
    ''' query raises an error.
    ''' </summary>
    Private Function checkACC_CODE(ByVal conn As SqlConnection, ByVal accCode As String) As Boolean
        Dim result As Boolean = False
        Try
            Dim Rd As SqlDataReader
            Dim Cm As SqlCommand = conn.CreateCommand
            Cm.CommandText = "SELECT [ACODE] FROM PS_ACCCODE WHERE [ACODE] = @P_ACCCODE"
            Cm.Parameters.AddWithValue("@P_ACCCODE", accCode)

            Rd = Cm.ExecuteReader

            If Rd.Read Then
                result = True
            Else
                result = False
            End If
            Rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
        Return result
    End Function

    ''' <summary>
    ''' Returns the trimmed ANAME for acode. An empty string means the code was not found, the name
    ''' is blank or the query failed.
    ''' </summary>
    Private Function checkACODE(ByVal conn As SqlConnection, ByVal acode As String) As String
        Dim result As String = ""
        Try
            Dim Rd As SqlDataReader
            Dim Cm As SqlCommand = conn.CreateCommand
            Cm.CommandText = "SELECT [ACODE], [ANAME] FROM PS_ACCCODE WHERE [ACODE] = @P_ACODE"
            Cm.Parameters.AddWithValue("@P_ACODE", acode)
            Rd = Cm.ExecuteReader
            If Rd.Read Then
                result = Rd("ANAME").ToString.Trim
            Else
                result = ""
            End If
            Rd.Close()
        Catch ex As Exception
            msgErr(ex.Message)
        End Try
        Return result
    End Function

End Class
