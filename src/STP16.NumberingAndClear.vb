' Keeps the item numbers of the form's detail rows in a DataTable and resets the form for new
' entry. Numbering counts only rows that are not deleted and whose second named column is blank,
' so the maximum and the renumbering work on the same rows.
Imports EVREREX.Configuration

Partial Public Class STP16
    Inherits System.Windows.Forms.Form

    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String, ByVal ItemColName2 As String) As Integer
        Dim DR As DataRow
        Dim MaxItem As Integer = 0

        For Each DR In DT.Rows
            ' Deleted rows are skipped because reading a deleted row's current values throws.
            If DR.RowState <> DataRowState.Deleted Then
                If DR(ItemColName2).ToString = "" Then
                    ' Val gives 0 for blank or non-numeric values, so an empty table returns 0.
                    If MaxItem < Val(DR(ItemColName)) Then
                        MaxItem = Val(DR(ItemColName))
                    End If
                End If
            End If
        Next
        Return MaxItem
    End Function


    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String, ByVal ItemColName2 As String)
        Dim I As Integer
        Dim NewItem As Integer = 1
        ' Eligible rows at indexes 0, 2 and 3 get 1, 2 and 3, while other rows keep their numbers.
        For I = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                If DT.Rows(I)(ItemColName2).ToString = "" Then
                    DT.Rows(I)(ItemColName) = NewItem
                    NewItem += 1
                End If
            End If
        Next
    End Sub

    Private Sub ClearControl()
        ' The mask accepts days 01 to 31 only, within the fixed accounting month and year.
        Me.TbxIP_Date.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/" _
                          & ACC_MONTH.ToString("00") & "/" _
                          & ACC_YEAR.ToString("0000")

        Me.TbxLastNo.Text = ""
        Me.TbxDel_date.Text = ""
        ' For any other database name the warehouse code is left unchanged.
        If CFAccountDatabase = "EVREREX" Then
            Me.LlkWH_Code.EditValue = "S"
        ElseIf CFAccountDatabase = "EVREREX_EV" Then
            Me.LlkWH_Code.EditValue = "E"
        End If
        Me.TbxRemark.Text = ""
        Me.TbxVCode.Text = ""
        Me.TbxVABV.Text = ""

        Me.DataSet1.Clear()
        Me.tbxUSER_ID.Text = ""
        Me.tbxUPDATE_DATE.Text = ""
        Me.btnSAVE.Enabled = True
        Me.btnCANCEL.Enabled = True
    End Sub

End Class
