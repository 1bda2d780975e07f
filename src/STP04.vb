Imports EVREREX.ClsInvoice
Imports EVREREX.ClsConstantData
Imports EVREREX.ClsFunctionString
Imports EVREREX.textboxSearchPFRF
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STP04
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Designer-owned container; Dispose releases whatever components were added to it, and it
    ''' stays Nothing if the designer added none.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents tbxGRQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents BtnGUpdate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnGDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnGAdd As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' In-memory table whose columns are the DataColumn fields below, so a change to the column set
    ''' must stay in step with these fields.
    ''' </summary>
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn10 As System.Data.DataColumn
    Friend WithEvents DataColumn11 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn13 As System.Data.DataColumn
    Friend WithEvents DataColumn14 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents TbxPPRC As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    ''' <summary>
    ''' These three search boxes are of the custom EVREREX type; each code kind below (GCODE,
    ''' MCCODE, PCODE) has its own matching group of query templates.
    ''' </summary>
    Friend WithEvents TbxGCode As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxMCCode As EVREREX.textboxSearchPFRF
    Friend WithEvents TbxEmpCode As EVREREX.textboxSearchPFRF


    ''' <summary>
    ''' Prefix search over employee and subcontract codes, capped at 50 rows in code order; the
    ''' '_@KEY' token marks where the typed code is compared. UNION ALL keeps duplicates, so a PCODE
    ''' present in both tables is listed twice.
    ''' </summary>
    Private SearchQueryTemplateEMPCODE As String = " SELECT TOP 50 PCODE,PNAME FROM  (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                " UNION ALL " & _
                                " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                " WHERE PCODE LIKE '_@KEY' + '%' " & _
                                " ORDER BY PCODE "

    ''' <summary>
    ''' Uses the same filter as the search above but has no TOP, so it gives the full match count:
    ''' with 120 codes starting "E", this returns 120 while the search lists only 50.
    ''' </summary>
    Private CountItemTemplateEMPCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                                " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                " UNION ALL " & _
                                " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                " WHERE PCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Ignores any key and returns the smallest PCODE across both tables, giving the first record
    ''' for navigation.
    ''' </summary>
    Private GetTopQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                          " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                          " UNION ALL " & _
                                          " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                          " ORDER BY PCODE ASC "

    ''' <summary>
    ''' Strictly greater-than, so it never returns the current code: with codes A01, A02 and B01,
    ''' stepping from A02 gives B01, and stepping from B01 gives no row.
    ''' </summary>
    Private GetUpQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                         " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                          " UNION ALL " & _
                                          " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                         " WHERE PCODE  > '_@KEY' ORDER BY PCODE ASC "

    ''' <summary>
    ''' Mirror of the first-record query, ordered descending to return the largest PCODE.
    ''' </summary>
    Private GetLastQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                " UNION ALL " & _
                                " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                " ORDER BY PCODE DESC "

    ''' <summary>
    ''' Strictly less-than with descending order, so it returns the nearest smaller code and no row
    ''' when the key is already the smallest.
    ''' </summary>
    Private GetDownQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                  " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                  " UNION ALL " & _
                                  " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                  " WHERE PCODE  < '_@KEY' ORDER BY PCODE DESC "

    ''' <summary>
    ''' TOP 1 makes this return at most one row even if the same PCODE sits in both tables, so the
    ''' caller tests for a row rather than a count.
    ''' </summary>
    Private IsExistQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                  " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                    " UNION ALL " & _
                                    " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " & _
                                  " WHERE PCODE = '_@KEY' "


    ''' <summary>
    ''' Machine codes and special-store codes are merged here, with STF_CODE and STF_NAME aliased to
    ''' MCCODE and MCNAME so both halves of the union share column names.
    ''' </summary>
    Private SearchQueryTemplateMCCODE As String = " SELECT TOP 50 MCCODE,MCNAME FROM  (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                " UNION ALL " & _
                                " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                " WHERE MCCODE LIKE '_@KEY' + '%' " & _
                                " ORDER BY MCCODE "

    ''' <summary>
    ''' Counts every prefix match across both machine sources, with duplicates from UNION ALL
    ''' counted twice, while the search above stops at 50 rows.
    ''' </summary>
    Private CountItemTemplateMCCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                                " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                " UNION ALL " & _
                                " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                " WHERE MCCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Smallest MCCODE over machines and special stores, independent of the key.
    ''' </summary>
    Private GetTopQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                          " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                          " UNION ALL " & _
                                          " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                          " ORDER BY MCCODE ASC "

    ''' <summary>
    ''' Next MCCODE strictly above the key, or no row at the end of the list.
    ''' </summary>
    Private GetUpQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                         " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                          " UNION ALL " & _
                                         " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                         " WHERE MCCODE  > '_@KEY' ORDER BY MCCODE ASC "

    ''' <summary>
    ''' Largest MCCODE over both sources, independent of the key.
    ''' </summary>
    Private GetLastQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                " UNION ALL " & _
                                " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                " ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Next MCCODE strictly below the key, or no row at the start of the list.
    ''' </summary>
    Private GetDownQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                  " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                   " UNION ALL " & _
                                  " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                  " WHERE MCCODE  < '_@KEY' ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Exact-match lookup limited to one row, so a code found in both sources still yields a single
    ''' result.
    ''' </summary>
    Private IsExistQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                     " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                      " UNION ALL " & _
                                     " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " & _
                                     " WHERE MCCODE = '_@KEY' "


    ''' <summary>
    ''' "UNION " and " ALL " join into UNION ALL with extra spaces, which SQL ignores, so department
    ''' and subcontract rows are combined without removing duplicates.
    ''' </summary>
    Private SearchQueryTemplateGCODE As String = " SELECT TOP 50 GCODE,GNAME FROM  (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                " UNION " & _
                                " ALL " & _
                                " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                " WHERE GCODE LIKE '_@KEY' + '%' " & _
                                " ORDER BY GCODE "

    ''' <summary>
    ''' Same source and prefix filter as the GCODE search but without TOP or ORDER BY, so it returns
    ''' the total number of matches.
    ''' </summary>
    Private CountItemTemplateGCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                                " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                " UNION " & _
                                " ALL " & _
                                " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                " WHERE GCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' First GCODE in ascending order across departments and subcontracts.
    ''' </summary>
    Private GetTopQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                          " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                          " UNION " & _
                                          " ALL " & _
                                          " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                          " ORDER BY GCODE ASC "

    ''' <summary>
    ''' Next GCODE strictly after the key; an empty result means the key is already the last code.
    ''' </summary>
    Private GetUpQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                         " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                          " UNION " & _
                                          " ALL " & _
                                          " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                         " WHERE GCODE  > '_@KEY' ORDER BY GCODE ASC "

    ''' <summary>
    ''' Last GCODE in descending order, independent of the key.
    ''' </summary>
    Private GetLastQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                " UNION " & _
                                " ALL " & _
                                " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                " ORDER BY GCODE DESC "

    ''' <summary>
    ''' Previous GCODE strictly before the key; an empty result means the key is already the first
    ''' code.
    ''' </summary>
    Private GetDownQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                  " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                   " UNION " & _
                                   " ALL " & _
                                   " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                  " WHERE GCODE  < '_@KEY' ORDER BY GCODE DESC "

    ''' <summary>
    ''' Returns one row when the exact GCODE exists in either table, and no row otherwise.
    ''' </summary>
    Private IsExistQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                    " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                                    " UNION " & _
                                    " ALL " & _
                                    " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " & _
                                    " WHERE GCODE = '_@KEY' "

    ''' <summary>
    ''' Field initializers such as this connection and the templates run after MyBase.New and before
    ''' InitializeComponent, so they already exist when the designer code runs.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection
    Private TEMP_GCODE As String = "" 'THAT SHOULD BE KEPT IF GCODE IS CHANGED, DO NOT ALLOW TO CHANGE EXCEPT SUBCONTRACT
    Private STF_TYPE As String = "" ' THAT SHOULD BE DETERMINED FOR BEING MACHINE OR SUBCONTRACTOR
    ''' <summary>
    ''' InitializeComponent must run before any control field is used, because the WithEvents fields
    ''' stay Nothing until it creates them.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a Dispose call made from code passes True; the finalizer path skips releasing the
        ' managed components.
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base Form is disposed in both paths so its window handle and child controls are
        ' released.
        MyBase.Dispose(disposing)


    End Sub

    ''' <summary>
    ''' A Const is fixed at compile time and shared by every instance, unlike the template fields,
    ''' which each form holds separately.
    ''' </summary>
    Private Const MAXITEM As Integer = 99

End Class
