' A user control that lets the user type a value or pick one from a popup grid filled by a SQL
' query. initializeData runs the query and copies the first two result columns, as strings, into
' DataTable1. It also picks which grid column supplies the chosen value and sizes the popup and
' columns. The stored value textvalue changes through the Text setter, when focus leaves the
' editor, or on a double-click in the grid, which also closes the popup. initializeData must run
' before a double-click so that displayValue names a column.
Imports Microsoft.VisualBasic.CompilerServices
Imports System
Imports System.Data
Imports System.Data.SqlClient
Imports System.Windows.Forms
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public Class lookupTextBoxStyle
    Inherits System.Windows.Forms.UserControl


    Public Sub New()
        Me.InitializeComponent()
    End Sub

    Private displayValue As String
    Dim textvalue As String
    Dim textEditMask As String

    ''' <summary>
    ''' Returns the stored value: set here, by a double-click, or from the typed text when the
    ''' editor is left.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            ' Never Nothing: Mono's window creation reads Text and fails on Nothing.
            Return If(textvalue, "")
        End Get
        Set(ByVal value As String)
            textvalue = value
            PopupContainerEdit1.Text = value
        End Set
    End Property
    Public Property textRegexMask() As String
        Get
            Return textEditMask
        End Get
        Set(ByVal value As String)
            ' Setting a mask also switches the editor to regular-expression masking.
            textEditMask = value
            PopupContainerEdit1.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
            PopupContainerEdit1.Properties.Mask.EditMask = textEditMask
        End Set
    End Property

    Public Sub initializeData(ByVal conn As SqlConnection, ByVal sqlStr As String, _
        ByVal displayColIndex As Integer, _
        ByVal numColDisplay As Integer, _
            ByVal col1HeaderText As String, _
            ByVal col2HeaderText As String, _
            ByVal col1Width As Integer, _
            ByVal col2Width As Integer)
        Dim DT As New DataTable
        ' Clearing first lets repeated calls replace the list rather than append to it.
        DataTable1.Clear()
        Try
            Dim Cmd As SqlCommand = conn.CreateCommand
            Cmd.CommandText = sqlStr
            Dim DA As New SqlDataAdapter
            DA.SelectCommand = Cmd
            DA.Fill(DT)
        Catch ex As Exception
            ' On a query failure the message is shown and DT stays empty, so the grid ends up
            ' empty but its columns are still configured.
            msgErr(ex.Message())
        End Try
        If numColDisplay = 1 Then

            GridView1.Columns.Item("COL_2").Visible = False
            displayValue = "COL_1"
            PopupContainerControl1.Width = col1Width
            PopupContainerControl1.Height = 300
        Else
            GridView1.Columns.Item("COL_2").Visible = True
            ' Any index other than 1, such as 0 or 3, selects COL_2.
            displayValue = IIf(displayColIndex = 1, "COL_1", "COL_2")
            ' The popup fits both columns, e.g. 100 + 150 = 250.
            PopupContainerControl1.Width = col1Width + col2Width
            PopupContainerControl1.Height = 300
        End If


        Dim newRow As DataRow
        If DT.Rows.Count > 0 Then
            For Each tmpRow As DataRow In DT.Rows
                newRow = DataTable1.NewRow
                ' The query must return at least two columns, and a DBNull value becomes an empty
                ' string here.
                newRow("COL_1") = tmpRow.Item(0).ToString
                newRow("COL_2") = tmpRow.Item(1).ToString
                DataTable1.Rows.Add(newRow)
            Next
            DT.Clear()
        End If
        GridView1.Columns.Item("COL_1").Caption = col1HeaderText
        GridView1.Columns.Item("COL_2").Caption = col2HeaderText
        GridView1.Columns.Item("COL_1").Width = col1Width
        GridView1.Columns.Item("COL_2").Width = col2Width
    End Sub


    Private Sub PopupContainerEdit1_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PopupContainerEdit1.Leave
        ' Typed text replaces the stored value when focus leaves the editor.
        textvalue = PopupContainerEdit1.Text
    End Sub

    Private Sub GridView1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.DoubleClick
        ' The value comes from the focused row and is taken only when exactly one row is selected.
        If GridView1.SelectedRowsCount = 1 Then
            Dim selectedValue As String = GridView1.GetFocusedRowCellValue(displayValue).ToString
            PopupContainerEdit1.EditValue = selectedValue
            textvalue = selectedValue
            PopupContainerEdit1.ClosePopup()
        End If
    End Sub
End Class
