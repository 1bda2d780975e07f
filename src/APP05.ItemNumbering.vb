' Two helpers work on a DataTable's item-number column and skip rows marked deleted: one finds the
' highest number, the other renumbers rows 1, 2, 3 in row order.
Imports System.Data.SqlClient
Partial Public Class APP05
    Inherits System.Windows.Forms.Form

#Region "Finding / Count Maximum Item ID"
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                ' Val reads a leading number, so text cells count as 0, and an empty table returns
                ' 0.
                If MaxItem < Val(DR(ItemColName)) Then
                    MaxItem = CInt(Val(DR(ItemColName)))
                End If
            End If
        Next
        Return MaxItem
    End Function
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim ItemNo As Integer = 1
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                ' With rows live, deleted, live, the live rows become 1 and 2.
                DT.Rows(I)(ItemColName) = ItemNo
                ItemNo += 1
            End If
        Next
    End Sub
#End Region
End Class
