' Hosts one report in a titled window. The constructor stores the report ID, report document and
' value table, and the Load handler passes them to ReportViewer1 once the form's controls exist.
Imports System.Collections
Public Class ReportViewerForm

    Dim _ReportID As String = ""
    Dim _UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument
    Dim _DVList As Hashtable = New Hashtable

    Public Sub New(ByVal ReportID As String, ByVal UseReport As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal DVList As Hashtable, ByVal HeaderName As String)
        InitializeComponent()
        _ReportID = ReportID
        _UseReport = UseReport
        _DVList = DVList
        Me.Text = HeaderName
        LblHeaderName.Text = HeaderName
    End Sub

    Private Sub ReportViewerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The parameter table is built from the report ID before InitReport receives it.
        Dim ParameterTable As DataTable = ReportViewer1.InitParameterTable(_ReportID)
        ReportViewer1.InitReport(ParameterTable, _UseReport, _ReportID, _DVList)
    End Sub


End Class
