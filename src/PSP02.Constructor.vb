Option Explicit On 
Imports System.Data.SqlClient
Partial Public Class PSP02
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    '##### DECLARE DB CONNECTION ####
    Dim sqlconn As New SqlConnection()

    '##### Declare Flag File Search #####
    Dim temp_name_flag As String = ""
    '#### QUERY SEARCH FILE TEMPLATE #####
    Dim SearchQueryTemplatePCODE As String = " SELECT PS_NO FROM PS_PURCHASE " & _
                                    " WHERE PS_NO LIKE '_@KEY' + '%'  " & _
                                    " ORDER BY PS_NO DESC "

    '#### COUNTING QUERY TEMPLATE #####
    Dim CountItemTemplatePCODE As String = " SELECT COUNT(*) ITEM_COUNT FROM PS_PURCHASE " & _
                                    " WHERE PS_NO LIKE '_@KEY' + '%' "

    '#### GET TOP 1 QUERY TEMPLATE #####
    Dim GetTopQryTemplatePCODE As String = " SELECT TOP 1 PS_NO FROM PS_PURCHASE " & _
                                    " ORDER BY PS_NO ASC "

    ''' <summary>
    ''' Picks the smallest PS_NO greater than the _@KEY value, i.e. the next record after the
    ''' current one; with P001 and P003 stored and key P002, it returns P003.
    ''' </summary>
    Dim GetUpQryTemplatePCODE As String = " SELECT TOP 1 PS_NO FROM PS_PURCHASE " & _
                                    " WHERE PS_NO  > '_@KEY'" & _
                                    " ORDER BY PS_NO ASC "

    ''' <summary>
    ''' Picks the largest PS_NO, the opposite end from GetTopQryTemplatePCODE.
    ''' </summary>
    Dim GetLastQryTemplatePCODE As String = " SELECT TOP 1 PS_NO FROM PS_PURCHASE " & _
                                    " ORDER BY PS_NO DESC "

    ''' <summary>
    ''' Mirrors the up query: picks the largest PS_NO below the _@KEY value, the previous record.
    ''' </summary>
    Dim GetDownQryTemplatePCODE As String = " SELECT TOP 1 PS_NO FROM PS_PURCHASE " & _
                                    " WHERE PS_NO  < '_@KEY'" & _
                                    " ORDER BY PS_NO DESC "

    ''' <summary>
    ''' Returns one row when a PS_NO equals the key exactly, and no rows otherwise.
    ''' </summary>
    Dim IsExistQryTemplatePCODE As String = " SELECT TOP 1 PS_NO FROM PS_PURCHASE " & _
                                               " WHERE PS_NO = '_@KEY' "
    Dim DomesticImport As String = ""

    ''' <summary>
    ''' InitializeComponent builds the designer controls before any other code touches them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Contained components are released only on an explicit Dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

End Class
