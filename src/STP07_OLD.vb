' Holds the designer-side state of a Windows form: its grid, editor, button and data-table
' controls, a connection object, and seven SQL text templates for each of three code lookups
' (employee/subcontract codes, machine/special-store codes, department/subcontract group codes).
' Each lookup merges two tables with UNION ALL into a derived table A and queries that list: a
' prefix search capped at 50 rows, a matching count, the first and last codes, the nearest code
' above or below a given one, and an exact-match check. The only variable part of the queries is
' the token '_@KEY' inside a quoted literal. The first- and last-code templates have no token, so
' they return the same row whatever key is in play. Dispose releases the component container
' before the base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class STP07_OLD
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the designer setup. Handlers bound with Handles to the WithEvents fields below attach
    ''' only when those fields are assigned, so they stay inactive until this call has set them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container can be Nothing when no designer components were created. When disposing is
        ' False the call comes from finalization, where other managed objects must not be touched,
        ' so the container is left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whatever the branch above did, so the form's own window handle and child controls
        ' are released even without a container.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these reachable from elsewhere in the assembly, and WithEvents lets methods
    ''' declared with Handles receive their events.
    ''' </summary>
    Friend WithEvents DataColumn3 As System.Data.DataColumn
    Friend WithEvents DataColumn5 As System.Data.DataColumn
    Friend WithEvents DataColumn6 As System.Data.DataColumn
    Friend WithEvents DataColumn7 As System.Data.DataColumn
    Friend WithEvents DataColumn12 As System.Data.DataColumn
    Friend WithEvents DataColumn15 As System.Data.DataColumn
    Friend WithEvents DataColumn16 As System.Data.DataColumn
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents memRemark As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TextEdit3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxPcode As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataTable3 As System.Data.DataTable
    Friend WithEvents DataColumn17 As System.Data.DataColumn
    Friend WithEvents DataColumn18 As System.Data.DataColumn
    Friend WithEvents btnClearPcode As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPCODE1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOBJECT_NO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TbxSerialNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tbxRecordNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TbxGCode As textboxSearchPFRF
    Friend WithEvents TbxEmpCode As textboxSearchPFRF

    ''' <summary>
    ''' Matching is by prefix: with key E1 the filter becomes LIKE 'E1' + '%', that is 'E1%', which
    ''' matches E1, E10 and E123. TOP 50 together with ORDER BY returns the 50 lowest matching
    ''' codes, so a short prefix can hide later matches. The count template reports how many there
    ''' are in total.
    ''' </summary>
    Dim SearchQueryTemplateEMPCODE As String = " SELECT TOP 50 PCODE,PNAME FROM " _
                                 & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                 & " UNION ALL " _
                                 & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                 & " WHERE PCODE LIKE '_@KEY' + '%' " _
                                 & " ORDER BY PCODE "

    ''' <summary>
    ''' Uses the same filter but has no TOP or ORDER BY. It returns a single ITEM_COUNT row, and
    ''' that aggregate row has no PCODE column left to sort by.
    ''' </summary>
    Dim CountItemTemplateEMPCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " _
                                             & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                             & " UNION ALL " _
                                             & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                             & " WHERE PCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Unfiltered ascending order, so this gives the lowest code across both tables.
    ''' </summary>
    Dim GetTopQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " _
                                             & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                             & " UNION ALL " _
                                             & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                             & " ORDER BY PCODE ASC "

    ''' <summary>
    ''' Gives the next code strictly above the key. With codes A01, A02 and A05, key A02 gives A05
    ''' and key A05 gives no row. The comparison is on strings, so A10 sorts before A2.
    ''' </summary>
    Dim GetUpQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " _
                                            & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                            & " UNION ALL " _
                                           & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                            & " WHERE PCODE  > '_@KEY' ORDER BY PCODE ASC "

    ''' <summary>
    ''' Descending order, so this gives the highest code and is the end point for stepping with the
    ''' up template.
    ''' </summary>
    Dim GetLastQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " _
                                              & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                              & " UNION ALL " _
                                              & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                              & " ORDER BY PCODE DESC "

    ''' <summary>
    ''' Mirrors the up template. With codes A01, A02 and A05, key A02 gives A01 and key A01 gives no
    ''' row.
    ''' </summary>
    Dim GetDownQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " _
                                              & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                              & " UNION ALL " _
                                              & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                              & " WHERE PCODE  < '_@KEY' ORDER BY PCODE DESC "

    ''' <summary>
    ''' UNION ALL keeps duplicates, so a code present in both tables would produce two rows. TOP 1
    ''' limits the result to one row, and an empty result means the code is in neither table.
    ''' </summary>
    Dim IsExistQryTemplateEMPCODE As String = " SELECT TOP 1 PCODE FROM " _
                                              & " (SELECT EMP.PCODE,EMP.[PNAME] FROM PS_EMPLOYEE EMP " _
                                              & " UNION ALL " _
                                              & " SELECT SC.PCODE, SC.[PNAME] FROM PS_SUBCONTRACT SC) A " _
                                              & " WHERE PCODE = '_@KEY' "

    ''' <summary>
    ''' The store branch renames STF_CODE and STF_NAME to MCCODE and MCNAME so that both branches
    ''' expose the column names used by the outer WHERE and ORDER BY.
    ''' </summary>
    Dim SearchQueryTemplateMCCODE As String = " SELECT TOP 50 MCCODE,MCNAME FROM " _
                                            & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                            & " UNION ALL " _
                                            & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                            & " WHERE MCCODE LIKE '_@KEY' + '%' " _
                                            & " ORDER BY MCCODE "

    ''' <summary>
    ''' Same counting approach as the employee set, applied to the merged machine and store list.
    ''' </summary>
    Dim CountItemTemplateMCCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " _
                                            & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                            & " UNION ALL " _
                                            & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                            & " WHERE MCCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Gives the lowest machine or store code. The last-code template below gives the highest.
    ''' </summary>
    Dim GetTopQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " _
                                            & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                            & " UNION ALL " _
                                            & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                            & " ORDER BY MCCODE ASC "

    ''' <summary>
    ''' Same strict greater-than step as the employee up query. The key at the top end of the list
    ''' yields no row.
    ''' </summary>
    Dim GetUpQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " _
                                           & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                            & " UNION ALL " _
                                            & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                           & " WHERE MCCODE  > '_@KEY' ORDER BY MCCODE ASC "

    Dim GetLastQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " _
                                              & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                             & " UNION ALL " _
                                             & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                             & " ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Strict less-than step in descending order. The lowest code yields no row.
    ''' </summary>
    Dim GetDownQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " _
                                             & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                            & " UNION ALL " _
                                            & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                             & " WHERE MCCODE  < '_@KEY' ORDER BY MCCODE DESC "

    ''' <summary>
    ''' Exact match on MCCODE. TOP 1 covers a code that appears in both the machine table and the
    ''' store table.
    ''' </summary>
    Dim IsExistQryTemplateMCCODE As String = " SELECT TOP 1 MCCODE FROM " _
                                             & " (SELECT M.MCCODE,M.[MCNAME] FROM PS_MACHINE M " _
                                             & " UNION ALL " _
                                             & " SELECT S.STF_CODE MCCODE, S.[STF_NAME] MCNAME FROM PS_SPECIAL_STORE S) A " _
                                             & " WHERE MCCODE = '_@KEY' "


    ''' <summary>
    ''' "UNION " and " ALL " are separate string pieces that join as "UNION  ALL". SQL reads that as
    ''' UNION ALL, so duplicates are kept, as in the other two sets. PS_SUBCONTRACT feeds both the
    ''' employee list (PCODE) and this group list (GCODE).
    ''' </summary>
    Dim SearchQueryTemplateGCODE As String = " SELECT TOP 50 GCODE,GNAME FROM " _
                                           & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                           & " UNION " _
                                           & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                           & " WHERE GCODE LIKE '_@KEY' + '%' " _
                                           & " ORDER BY GCODE "

    ''' <summary>
    ''' Returns the total number of prefix matches, which can be larger than the 50 rows the search
    ''' template returns.
    ''' </summary>
    Dim CountItemTemplateGCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM  " _
                                           & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                          & " UNION " _
                                          & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                           & " WHERE GCODE LIKE '_@KEY' + '%' "

    ''' <summary>
    ''' Gives the lowest group code, in ascending string order.
    ''' </summary>
    Dim GetTopQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " _
                                           & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                         & " UNION " _
                                         & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                           & " ORDER BY GCODE ASC "

    ''' <summary>
    ''' Gives the next group code strictly above the key, with the same string ordering and
    ''' end-of-list empty result as the other up templates.
    ''' </summary>
    Dim GetUpQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " _
                                          & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                         & " UNION " _
                                         & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                          & " WHERE GCODE  > '_@KEY' ORDER BY GCODE ASC "

    ''' <summary>
    ''' Gives the highest group code.
    ''' </summary>
    Dim GetLastQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " _
                                            & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                           & " UNION " _
                                           & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                            & " ORDER BY GCODE DESC "

    ''' <summary>
    ''' Gives the next group code strictly below the key. The lowest code yields no row.
    ''' </summary>
    Dim GetDownQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " _
                                            & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                           & " UNION " _
                                           & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                            & " WHERE GCODE  < '_@KEY' ORDER BY GCODE DESC "

    ''' <summary>
    ''' An empty result means the group code is in neither PS_DEPARTMENT nor PS_SUBCONTRACT. TOP 1
    ''' collapses duplicates kept by UNION ALL.
    ''' </summary>
    Dim IsExistQryTemplateGCODE As String = " SELECT TOP 1 GCODE FROM " _
                                            & " (SELECT GCODE, GNAME FROM PS_DEPARTMENT " _
                                           & " UNION " _
                                           & " ALL " _
                                           & " SELECT GCODE, GNAME FROM PS_SUBCONTRACT) A " _
                                            & " WHERE GCODE = '_@KEY' "

    ''' <summary>
    ''' Created without a connection string, so one must be set before Open. SqlConnection throws on
    ''' Open while its connection string is empty.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection
    Const MAXITEM As Integer = 1
End Class
