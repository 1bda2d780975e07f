Imports System.Data.SqlClient
Imports System.Message
Imports SubForm
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STP06
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components in the container are released only on the explicit dispose path, where
        ' disposing is True. On the finalizer path, with False, managed objects may already be
        ' gone, so they are left alone. The Nothing check covers a form whose designer code put no
        ' components in the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form dispose runs on both paths and after the components, so window handles and
        ' child controls are freed even when the container was empty.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These controls and data objects are created by the designer. WithEvents lets methods in this
    ''' class attach to their events with Handles clauses. Friend makes them reachable from other
    ''' code in the same assembly.
    ''' </summary>
    Friend WithEvents tbxGItem As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataTable3 As System.Data.DataTable
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents DataColumn19 As System.Data.DataColumn
    Friend WithEvents DataColumn20 As System.Data.DataColumn
    Friend WithEvents DataColumn21 As System.Data.DataColumn
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxGRQTY As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataTable2 As System.Data.DataTable
    Friend WithEvents DataColumn1 As System.Data.DataColumn
    Friend WithEvents DataColumn2 As System.Data.DataColumn
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn4 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents DataColumn22 As System.Data.DataColumn
    Friend WithEvents DataColumn23 As System.Data.DataColumn
    Friend WithEvents DataColumn24 As System.Data.DataColumn
    ''' <summary>
    ''' All four search boxes share the textboxSearchPFRF type. The string fields below come in
    ''' three sets of seven queries (search, count, top, up, last, down, exists), keyed by EMPCODE,
    ''' MCCODE and GCODE.
    ''' </summary>
    Friend WithEvents TbxGCode As textboxSearch.textboxSearchPFRF
    Friend WithEvents TbxMCCode As textboxSearch.textboxSearchPFRF
    Friend WithEvents TbxEmpCode As textboxSearch.textboxSearchPFRF
    Friend WithEvents TbxGPCODE As textboxSearch.textboxSearchPFRF
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPunit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DataColumn25 As System.Data.DataColumn
    Friend WithEvents colPUNIT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataColumn26 As System.Data.DataColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRealDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TbxRefno2 As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Returns at most 50 PCODE/PNAME rows pooled from PS_EMPLOYEE and PS_SUBCONTRACT whose code
    ''' starts with the key. With A1 in place of '_@KEY', the filter becomes 'A1' + '%', that is
    ''' LIKE 'A1%'. It matches A1, A100 and A1B but not BA1. The derived table lets one WHERE and
    ''' ORDER BY apply to both sources.
    ''' </summary>
    Dim SearchQueryTemplateEMPCODE As String = " SELECT TOP 50 PCODE,PNAME" & _
                                            " FROM " & _
                                            " (" & _
                                            "SELECT EMP.PCODE,EMP.[PNAME] " & _
                                            "FROM PS_EMPLOYEE EMP " & _
                                            " UNION ALL " & _
                                            " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC" & _
                                            ")" & _
                                            " A " & _
                                            " WHERE PCODE LIKE '_@KEY' + '%' " & _
                                            " ORDER BY PCODE "

    ''' <summary>
    ''' Uses the same union and prefix filter as the search query but without TOP 50, so the count
    ''' can exceed the rows the search returns. For 120 matching codes, the search gives 50 and this
    ''' gives 120. UNION ALL keeps duplicates, so a code present in both tables is counted twice.
    ''' </summary>
    Dim CountItemTemplateEMPCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                        " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                        " UNION ALL " & _
                        " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC)" & _
                        " A " & _
                        " WHERE PCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' There is no WHERE, so the key plays no part. Ascending order with TOP 1 yields the lowest
    ''' code across both tables, or no row when both tables are empty.
    ''' </summary>
    Dim GetTopQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                                        " (" & _
                                        "SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                        " UNION ALL " & _
                                        " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC" & _
                                        ")" & _
                                        " A " & _
                                        " ORDER BY PCODE ASC "

    ''' <summary>
    ''' Taking codes strictly greater than the key in ascending order gives the next code after it.
    ''' With codes E1, E3 and E7 and key E3, the result is E7; with key E7 there is no row. The key
    ''' need not exist itself: key E2 also yields E3.
    ''' </summary>
    Dim GetUpQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM  (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                            " UNION ALL " & _
                                            " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC)" & _
                                            " A " & _
                                            " WHERE PCODE  > '_@KEY'" & _
                                            " ORDER BY PCODE ASC "

    ''' <summary>
    ''' Mirrors the top query. Descending order with TOP 1 yields the highest code, again ignoring
    ''' the key.
    ''' </summary>
    Dim GetLastQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM  (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                            " UNION ALL " & _
                                            " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC)" & _
                                            " A " & _
                                            " ORDER BY PCODE DESC "

    ''' <summary>
    ''' Taking codes strictly less than the key in descending order gives the previous code. With
    ''' codes E1, E3 and E7 and key E3, the result is E1; key E1 yields no row.
    ''' </summary>
    Dim GetDownQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM  (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                                            " UNION ALL " & _
                                            " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC)" & _
                                            " A " & _
                                            " WHERE PCODE  < '_@KEY'" & _
                                            " ORDER BY PCODE DESC "

    ''' <summary>
    ''' Matches the whole code rather than a prefix, so a row comes back only if the code equals the
    ''' key. Key A1 finds A1 but not A100. TOP 1 keeps a code found in both tables from returning
    ''' two rows.
    ''' </summary>
    Dim IsExistQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " & _
                        " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " & _
                        " UNION ALL " & _
                        " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC)" & _
                        " A " & _
                        " WHERE PCODE = '_@KEY' "

    ''' <summary>
    ''' Follows the same seven-query pattern, but the second source is PS_SPECIAL_STORE. Its
    ''' STF_CODE and STF_NAME are aliased to MCCODE and MCNAME, so the outer filter and ordering can
    ''' name one column for both tables.
    ''' </summary>
    Dim SearchQueryTemplateMCCODE As String = " SELECT TOP 50 MCCODE,MCNAME" & _
                                            " FROM " & _
                                            " (" & _
                                            "SELECT M.MCCODE,M.[MCNAME] " & _
                                            "FROM PS_MACHINE M " & _
                                            " UNION ALL " & _
                                            " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S" & _
                                            ")" & _
                                            " A " & _
                                            " WHERE MCCODE LIKE '_@KEY' + '%' " & _
                                            " ORDER BY MCCODE "

    ''' <summary>
    ''' Counts without a row limit over the same union and prefix filter as the machine search. A
    ''' code present in both PS_MACHINE and PS_SPECIAL_STORE is counted once per table.
    ''' </summary>
    Dim CountItemTemplateMCCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                        " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                        " UNION ALL " & _
                        " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S)" & _
                        " A " & _
                        " WHERE MCCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Yields the lowest MCCODE across PS_MACHINE and PS_SPECIAL_STORE; the key is not used.
    ''' </summary>
    Dim GetTopQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                                        " (" & _
                                        "SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                        " UNION ALL " & _
                                        " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S" & _
                                        ")" & _
                                        " A " & _
                                        " ORDER BY MCCODE ASC "

    ''' <summary>
    ''' Yields the next MCCODE strictly above the key. There is no row once the key is at or beyond
    ''' the highest code.
    ''' </summary>
    Dim GetUpQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM  (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                            " UNION ALL " & _
                                            " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S)" & _
                                            " A " & _
                                            " WHERE MCCODE  > '_@KEY'" & _
                                            " ORDER BY MCCODE ASC "

    ''' <summary>
    ''' Yields the highest MCCODE across both sources; the key is not used.
    ''' </summary>
    Dim GetLastQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM  (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                            " UNION ALL " & _
                                            " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S)" & _
                                            " A " & _
                                            " ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Yields the previous MCCODE strictly below the key. There is no row once the key is at or
    ''' below the lowest code.
    ''' </summary>
    Dim GetDownQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM  (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                                            " UNION ALL " & _
                                            " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S)" & _
                                            " A " & _
                                            " WHERE MCCODE  < '_@KEY'" & _
                                            " ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Checks for an exact match over both sources, so aliased STF_CODE values from
    ''' PS_SPECIAL_STORE can satisfy it as well.
    ''' </summary>
    Dim IsExistQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " & _
                        " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " & _
                        " UNION ALL " & _
                        " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S)" & _
                        " A " & _
                        " WHERE MCCODE = '_@KEY' "

    '// Department code list ////
    Dim SearchQueryTemplateGCODE As String = " SELECT TOP 50 GCODE,GNAME" & _
                                            " FROM " & _
                                            " (" & _
                                            "SELECT GCODE, GNAME " & _
                                            "FROM PS_DEPARTMENT " & _
                                            " UNION  ALL " & _
                                            " SELECT GCODE, GNAME FROM PS_SUBCONTRACT" & _
                                            ")" & _
                                            " A " & _
                                            " WHERE GCODE LIKE '_@KEY' + '%' " & _
                                            " ORDER BY GCODE "

    ''' <summary>
    ''' Both department sources already expose GCODE and GNAME, so no aliasing is needed.
    ''' PS_SUBCONTRACT is read here by its GCODE column, not by PCODE as in the PS_EMPLOYEE union.
    ''' Unlike the 50-row search above, this count has no TOP.
    ''' </summary>
    Dim CountItemTemplateGCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " & _
                        " (SELECT GCODE, GNAME " & _
                        "FROM PS_DEPARTMENT " & _
                        " UNION  ALL " & _
                        " SELECT GCODE, GNAME FROM PS_SUBCONTRACT)" & _
                        " A " & _
                        " WHERE GCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Yields the lowest GCODE across PS_DEPARTMENT and PS_SUBCONTRACT; the key is not used.
    ''' </summary>
    Dim GetTopQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                                        " (" & _
                                         "SELECT GCODE, GNAME " & _
                                        "FROM PS_DEPARTMENT " & _
                                        " UNION  ALL " & _
                                        " SELECT GCODE, GNAME FROM PS_SUBCONTRACT" & _
                                        ")" & _
                                        " A " & _
                                        " ORDER BY GCODE ASC "

    ''' <summary>
    ''' Yields the next GCODE strictly above the key. With codes D1, D5 and D9, key D5 gives D9 and
    ''' key D9 gives no row.
    ''' </summary>
    Dim GetUpQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM  (SELECT GCODE, GNAME " & _
                                            "FROM PS_DEPARTMENT " & _
                                            " UNION  ALL " & _
                                            " SELECT GCODE, GNAME FROM PS_SUBCONTRACT)" & _
                                            " A " & _
                                            " WHERE GCODE  > '_@KEY'" & _
                                            " ORDER BY GCODE ASC "

    ''' <summary>
    ''' Yields the highest GCODE across both sources; the key is not used.
    ''' </summary>
    Dim GetLastQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM  (SELECT GCODE, GNAME " & _
                                            "FROM PS_DEPARTMENT " & _
                                            " UNION  ALL " & _
                                            " SELECT GCODE, GNAME FROM PS_SUBCONTRACT)" & _
                                            " A " & _
                                             " ORDER BY GCODE DESC "

    ''' <summary>
    ''' Yields the previous GCODE strictly below the key. With codes D1, D5 and D9, key D5 gives D1
    ''' and key D1 gives no row.
    ''' </summary>
    Dim GetDownQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM  (SELECT GCODE, GNAME " & _
                                            "FROM PS_DEPARTMENT " & _
                                            " UNION  ALL " & _
                                            " SELECT GCODE, GNAME FROM PS_SUBCONTRACT)" & _
                                            " A " & _
                                            " WHERE GCODE  < '_@KEY'" & _
                                            " ORDER BY GCODE DESC "

    ''' <summary>
    ''' Checks for an exact match. A GCODE that repeats across PS_DEPARTMENT and several
    ''' PS_SUBCONTRACT rows still yields a single row because of TOP 1.
    ''' </summary>
    Dim IsExistQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " & _
                        " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " & _
                        " UNION  ALL " & _
                        " SELECT GCODE, GNAME FROM PS_SUBCONTRACT)" & _
                        " A " & _
                        " WHERE GCODE = '_@KEY' "

    ''' <summary>
    ''' Created without a connection string, and SqlConnection needs one set before Open. The one
    ''' instance is held as a field, so every method of the form that uses it shares the same
    ''' connection object.
    ''' </summary>
    Dim sqlconn As New SqlConnection
    ''' <summary>
    ''' Both start as empty strings rather than Nothing, so comparing or concatenating them before
    ''' their first assignment works on "".
    ''' </summary>
    Dim STF_TYPE As String = ""
    Dim TEMP_GCODE As String = ""
    ''' <summary>
    ''' Both variables are Integer and start at 0 until assigned.
    ''' </summary>
    Dim RQTY, PQTY As Integer
    Const MAXITEM As Integer = 99

    ''' <summary>
    ''' Visual Basic runs the field initializers above, including the query templates and the
    ''' SqlConnection, after MyBase.New and before InitializeComponent. They therefore already exist
    ''' while the designer code builds the controls.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

End Class
