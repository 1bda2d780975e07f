' Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms): a plain replacement written for this program.
' CrystalReportViewer renders no layout: it shows what the program gave the report it displays: the report's
' name, each parameter with its value and the logon of its tables.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.UserControl

        Private _reportSource As Object
        Private _parameterFieldInfo As ParameterFields
        Private ReadOnly toolStrip As New ToolStrip
        Private ReadOnly printButton As New ToolStripButton("Print")
        Private ReadOnly summary As New TextBox

        Public Sub New()
            summary.Multiline = True
            summary.ReadOnly = True
            summary.ScrollBars = ScrollBars.Vertical
            summary.Dock = DockStyle.Fill
            toolStrip.Items.Add(printButton)
            AddHandler printButton.Click, AddressOf PrintButton_Click
            Controls.Add(summary)
            Controls.Add(toolStrip)
        End Sub

        Public Property ActiveViewIndex As Integer
        ''' <summary>
        ''' DisplayGroupTree, ShowExportButton, ShowGroupTreeButton and ShowRefreshButton only hold
        ''' their values here and change nothing on screen; in Crystal Reports they show or hide
        ''' those parts of the viewer.
        ''' </summary>
        Public Property DisplayGroupTree As Boolean = True
        ''' <summary>
        ''' SelectionFormula and ViewTimeSelectionFormula are only stored and never reach the
        ''' report, whereas the Crystal Reports viewer uses them to filter the records it shows.
        ''' </summary>
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ShowExportButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True
        Public Property ShowRefreshButton As Boolean = True

        Private _showPrintButton As Boolean = True

        ''' <summary>The print button is the only tool shown, so the tool strip goes with it.</summary>
        Public Property ShowPrintButton As Boolean
            Get
                Return _showPrintButton
            End Get
            Set(ByVal value As Boolean)
                _showPrintButton = value
                toolStrip.Visible = value
            End Set
        End Property

        ''' <summary>Parameter values given by the viewer's owner; the viewer hands them to its report.</summary>
        Public Property ParameterFieldInfo As ParameterFields
            Get
                Return _parameterFieldInfo
            End Get
            Set(ByVal value As ParameterFields)
                _parameterFieldInfo = value
                ShowReport()
            End Set
        End Property

        Public Property ReportSource As Object
            Get
                Return _reportSource
            End Get
            Set(ByVal value As Object)
                _reportSource = value
                ShowReport()
            End Set
        End Property

        ''' <summary>Printing is a device here: shows what would be printed, in a window.</summary>
        Public Sub PrintReport()
            Dim report As ReportDocument = TryCast(_reportSource, ReportDocument)
            If report IsNot Nothing Then
                ' Unlike Crystal Reports, where PrintReport opens the print dialog, no dialog
                ' comes up here and nothing goes to a printer.
                PrintPreview.Show(report, "all pages")
            End If
        End Sub

        Private Sub PrintButton_Click(ByVal sender As Object, ByVal e As EventArgs)
            PrintReport()
        End Sub

        Private Sub ShowReport()
            Dim report As ReportDocument = TryCast(_reportSource, ReportDocument)
            If report Is Nothing Then
                summary.Text = ""
                Return
            End If
            If _parameterFieldInfo IsNot Nothing Then
                For Each field As ParameterField In _parameterFieldInfo
                    For Each value As ParameterDiscreteValue In field.CurrentValues
                        report.SetParameterValue(field.ParameterFieldName, value.Value)
                    Next
                Next
            End If
            summary.Text = Describe(report)
        End Sub

        ''' <summary>The lines the viewer shows: report name, parameters with values, table logon.</summary>
        Private Shared Function Describe(ByVal report As ReportDocument) As String
            Dim text As New System.Text.StringBuilder
            text.AppendLine("Report: " & report.ReportName())
            text.AppendLine("Parameters:" & If(report.DataDefinition.ParameterFields.Count = 0, " (none)", ""))
            For Each field As ParameterField In report.DataDefinition.ParameterFields
                Dim shown As New List(Of String)
                For Each value As ParameterDiscreteValue In field.CurrentValues
                    shown.Add(If(value.Value Is Nothing, "", value.Value.ToString()))
                Next
                text.AppendLine("    " & field.ParameterFieldName & " = " & String.Join(", ", shown))
            Next
            text.AppendLine("Logon:")
            For Each table As Table In report.Database.Tables
                Dim connection As ConnectionInfo = table.LogOnInfo.ConnectionInfo
                If connection Is Nothing OrElse (connection.ServerName = "" AndAlso connection.DatabaseName = "") Then
                    text.AppendLine("    " & table.Name & ": (none)")
                Else
                    text.AppendLine("    " & table.Name & " at " & table.Location & ": server " & connection.ServerName &
                                    ", database " & connection.DatabaseName & ", user " & connection.UserID)
                End If
            Next
            Return text.ToString().TrimEnd()
        End Function
    End Class

    ''' <summary>The window that stands for a printout: what would be printed, and how.</summary>
    Friend Class PrintPreview
        Friend Shared Sub Show(ByVal report As ReportDocument, ByVal how As String)
            Dim form As New Form
            form.Text = "Print - " & report.ReportName()
            form.Size = New Size(640, 480)
            Dim viewer As New CrystalReportViewer
            viewer.ShowPrintButton = False
            viewer.Dock = DockStyle.Fill
            viewer.ReportSource = report
            Dim header As New Label
            header.Dock = DockStyle.Top
            header.Height = 24
            Dim paper As String = "default paper"
            If report.PrintOptions.PaperSize <> PaperSize.DefaultPaperSize Then
                paper = "paper " & CType(CInt(report.PrintOptions.PaperSize), System.Drawing.Printing.PaperKind).ToString()
            End If
            header.Text = "Would print (no printer is used): " & how & ", " & paper
            form.Controls.Add(viewer)
            form.Controls.Add(header)
            form.Show()
        End Sub
    End Class

End Namespace
