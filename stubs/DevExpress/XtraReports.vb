' Stand-in for DevExpress.XtraReports.UI: a plain Windows Forms replacement written for this program. A report
' renderer is not rebuilt: a report's preview is a window with its labels and the rows of its data table.
Imports System.ComponentModel
Imports System.Reflection

Namespace DevExpress.XtraReports.UI

    Public Class XRLabel
        Inherits Component

        Public Property Name As String = ""
        Public Property Text As String = ""
    End Class

    ''' <summary>Base of the program's slips. Preview lists the XRLabel fields of the report class (in declaration
    ''' order) and the rows of DataSource, or else of its first DataTable field.</summary>
    Public Class XtraReport
        Inherits Component

        Public Property DataSource As Object
        Public Property DataMember As String = ""

        ''' <summary>The labels of the report: its XRLabel fields.</summary>
        Public Function Labels() As List(Of XRLabel)
            Dim list As New List(Of XRLabel)
            For Each f In Fields()
                If GetType(XRLabel).IsAssignableFrom(f.FieldType) Then
                    Dim l = CType(f.GetValue(Me), XRLabel)
                    If l IsNot Nothing Then
                        If l.Name = "" Then l.Name = f.Name.TrimStart("_"c)
                        list.Add(l)
                    End If
                End If
            Next
            Return list
        End Function

        ''' <summary>The table whose rows the report prints.</summary>
        Public Function DataTable() As DataTable
            If TypeOf DataSource Is DataTable Then Return CType(DataSource, DataTable)
            If TypeOf DataSource Is DataSet Then
                Dim ds = CType(DataSource, DataSet)
                If DataMember <> "" AndAlso ds.Tables.Contains(DataMember) Then Return ds.Tables(DataMember)
                If ds.Tables.Count > 0 Then Return ds.Tables(0)
            End If
            For Each f In Fields()
                If GetType(DataTable).IsAssignableFrom(f.FieldType) Then
                    Dim t = CType(f.GetValue(Me), DataTable)
                    If t IsNot Nothing Then Return t
                End If
            Next
            Return Nothing
        End Function

        Private Function Fields() As IEnumerable(Of FieldInfo)
            Dim list As New List(Of FieldInfo)
            Dim t = Me.GetType()
            While t IsNot Nothing AndAlso t IsNot GetType(XtraReport)
                list.InsertRange(0, t.GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly))
                t = t.BaseType
            End While
            Return list.OrderBy(Function(f) f.MetadataToken)
        End Function

        ''' <summary>Shows the report's labels and rows in a window (modal).</summary>
        Public Sub ShowPreviewDialog()
            Using f = CreatePreviewForm()
                f.ShowDialog()
            End Using
        End Sub

        ''' <summary>The preview window (labels on top, rows in a grid).</summary>
        Public Function CreatePreviewForm() As Form
            Dim f As New Form With {.Text = Me.GetType().Name, .Size = New Size(700, 500), .StartPosition = FormStartPosition.CenterScreen,
                                    .Name = "XtraReportPreview"}
            Dim grid As New DataGridView With {.Dock = DockStyle.Fill, .ReadOnly = True, .AllowUserToAddRows = False,
                                               .AllowUserToDeleteRows = False, .Name = "GridRows",
                                               .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.AllCells}
            Dim table = DataTable()
            If table IsNot Nothing Then grid.DataSource = table
            Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True, .FlowDirection = FlowDirection.TopDown,
                                                 .WrapContents = False, .Name = "PnlLabels", .Padding = New Padding(8)}
            For Each l In Labels()
                top.Controls.Add(New Label With {.AutoSize = True, .Name = l.Name, .Text = l.Text})
            Next
            f.Controls.Add(grid)
            f.Controls.Add(top)
            Return f
        End Function
    End Class

End Namespace
