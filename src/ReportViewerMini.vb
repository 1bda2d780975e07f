' Shows or prints a Crystal report that callers supply along with queued parameter values. Before
' display, every report table is pointed at the account database from Configuration, and stored
' procedure tables get a database-qualified location.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports Microsoft.VisualBasic

Imports CrystalDecisions
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Reflection

Public Class ReportViewerMini
    Dim ActiveReport As ReportDocument
    ''' <summary>
    ''' Parameter values collected by AddParameterWithValue stay across ViewReport calls until
    ''' ClearReport replaces the collection.
    ''' </summary>
    Dim pfs As New ParameterFields

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        sqlconn.ConnectionString = Configuration.GetAccSqlConnString

        'Add any initialization after the InitializeComponent() call
    End Sub

    Public Sub InitReport(ByVal Report As ReportDocument)
        ActiveReport = Report
    End Sub

    ''' <summary>
    ''' Unlike InitReport, this disposes the report currently held before taking the new one, so
    ''' callers must not keep using the old document.
    ''' </summary>
    Public Sub InitReportDispose(ByVal Report As ReportDocument)
        If Not ActiveReport Is Nothing Then
            ActiveReport.Dispose()
        End If
        ActiveReport = Report
    End Sub


    ''' <summary>
    ''' Each call appends a new field with one discrete value. Calling twice with the same name adds
    ''' two entries rather than replacing the first.
    ''' </summary>
    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        Dim pf As New CrystalDecisions.Shared.ParameterField
        Dim pdv As New CrystalDecisions.Shared.ParameterDiscreteValue

        pf.ParameterFieldName = ParamName
        pdv.Value = Value
        pf.CurrentValues.Add(pdv)

        Me.pfs.Add(pf)

    End Sub


    ''' <summary>
    ''' Logon info is applied before VerifyDatabase, so the check runs against the database the
    ''' tables now point to. ActiveReport must already be set through InitReport or
    ''' InitReportDispose.
    ''' </summary>
    Public Sub ViewReport()
        SetDBLogonForReport(PrepareReportConnection, ActiveReport)
        ActiveReport.VerifyDatabase()


        Me.CrystalReportViewer1.ParameterFieldInfo = Me.pfs
        Me.CrystalReportViewer1.ReportSource = Me.ActiveReport
    End Sub

    Public Sub ForcePaperSize(ByVal PaparSize As String)
        Dim Printer As New PrintDocument, myPageSize As System.Int32
        Dim myPaperKind As Integer

        ' The paper name is compared exactly, with case, against the default printer's list. If
        ' nothing matches, myPaperKind stays 0 and that value is applied.
        For myPageSize = 0 To Printer.PrinterSettings.PaperSizes.Count - 1
            If Printer.PrinterSettings.PaperSizes(myPageSize).PaperName = PaparSize Then
                ' The paper kind is read through reflection from the non-public "kind" field of
                ' the matching PaperSize.
                myPaperKind = CInt(Printer.PrinterSettings.PaperSizes(myPageSize).GetType().GetField("kind", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(Printer.PrinterSettings.PaperSizes(myPageSize)))
                Exit For
            End If
        Next
        ActiveReport.PrintOptions.PaperSize = CType(myPaperKind, CrystalDecisions.Shared.PaperSize)

    End Sub


    Public Sub PrintReport()
        CrystalReportViewer1.PrintReport()
    End Sub

    Public Sub ClearReport()
        pfs = New ParameterFields
    End Sub

    Public Sub DirectPrint()
        ' One copy, uncollated, pages 1 to 1, so only the first page is printed.
        ActiveReport.PrintToPrinter(1, False, 1, 1)
    End Sub

    'SetDBLogon
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As Tables = myReportDocument.Database.Tables
        Dim myTable As CrystalDecisions.CrystalReports.Engine.Table
        For Each myTable In myTables
            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            ' Tables whose name contains "proc" in any case get a qualified location, e.g.
            ' database Acc and location procSales becomes Acc.dbo.procSales. The StartsWith check
            ' prevents a second prefix.
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next
    End Sub
    Private Function PrepareReportConnection() As ConnectionInfo
        Dim connection As New ConnectionInfo

        connection.AllowCustomConnection = True
        connection.ServerName = Configuration.CFDataSource
        connection.DatabaseName = Configuration.CFAccountDatabase
        connection.UserID = Configuration.CFUser
        connection.Password = "<database-password>"
        connection.Type = ConnectionInfoType.CRQE
        Return connection
    End Function

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim MsgErr As String = ""
        Me.Cursor = Cursors.WaitCursor
        SetDBLogonForReport(PrepareReportConnection, ActiveReport)

        Me.CrystalReportViewer1.ParameterFieldInfo = Me.pfs
        Me.CrystalReportViewer1.ReportSource = Me.ActiveReport
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pfs = New ParameterFields
    End Sub

End Class
