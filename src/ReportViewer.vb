' Written for this build: the first commit places this control on ReportViewerForm without defining it.
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Report host for ReportViewerForm: one labelled editor per parameter of the report, filled from the
''' caller's defaults. View passes the entered values to the report and shows it through ReportViewerMini,
''' which also sets the database logon on the report's tables.
''' </summary>
Public Class ReportViewer

    ''' <summary>
    ''' Each report ID with its parameters, in the order the report takes them; a report not listed takes
    ''' none. The names are those of the report class's Parameter_ properties or of the defaults its menu
    ''' item passes.
    ''' </summary>
    Private Shared ReadOnly ReportParameters() As String = {
        "APR03=YEAR,MONTH",
        "APR04=YEAR,MONTH",
        "APR05=YEAR,MONTH",
        "APR06=DATE",
        "APR07=@YEAR,@MONTH",
        "APR07B=YEAR,MONTH",
        "APR08=DATE",
        "APR08B=MONTH,YEAR",
        "APR09=DATE,VCODE_FROM,VCODE_TO",
        "APR09A=DATE",
        "APR11=VCODE_FROM,VCODE_TO",
        "APR16A=DATE,VCODE_FROM,VCODE_TO",
        "APR19=YEAR,MONTH",
        "APR27B=YEAR,WH_NO",
        "PSR11=ADATE,BRANCH_CODE",
        "PSR12=BPSDATE,EPSDATE,PSTYPE,BRANCHCODE",
        "PSR12B=BPSDATE,BRANCHCODE,EPSDATE,PSTYPE",
        "PSR24=MONTH,YEAR",
        "PSR26=BRANCHCODE,MONTH,YEAR,ACODE,OPTION",
        "PSR27=PS_DATE,BRANCH_CODE",
        "PSR28=BRANCHCODE,MONTH,YEAR",
        "PSR28A=BRANCHCODE,MONTH,YEAR",
        "PSR28B=BRANCHCODE,MONTH,YEAR",
        "STR04=YEAR",
        "STR20=BPCODE,EPCODE,MONTH,YEAR",
        "STR22=BGCODE,DAMAGE,EGCODE",
        "STR23=BGCODE,EGCODE,MONTH,YEAR",
        "STR24=BDATE,EDATE",
        "STR25=YEAR,BPCODE,EPCODE",
        "STR54=MONTH,YEAR"}

    Dim ActiveReport As ReportDocument
    Dim ParameterEditors As New List(Of DevExpress.XtraEditors.TextEdit)

    ''' <summary>
    ''' One row (PARAMETER_NAME) per parameter of the report, in order; no rows for a report that takes none.
    ''' </summary>
    Public Function InitParameterTable(ByVal reportID As String) As DataTable
        Dim parameterTable As New DataTable("PARAMETER")
        parameterTable.Columns.Add("PARAMETER_NAME", GetType(String))
        For Each entry As String In ReportParameters
            Dim parts() As String = entry.Split("="c)
            If parts(0) = reportID Then
                For Each name As String In parts(1).Split(","c)
                    parameterTable.Rows.Add(name)
                Next
            End If
        Next
        Return parameterTable
    End Function

    ''' <summary>
    ''' Takes the report and lays out a label and an editor for each parameter row; an editor starts with
    ''' the default of the same name, if the caller gave one.
    ''' </summary>
    Public Sub InitReport(ByVal parameterTable As DataTable, ByVal report As ReportDocument, ByVal reportID As String, ByVal defaultValues As Hashtable)
        ActiveReport = report
        ReportViewerMini1.InitReport(report)

        Dim i As Integer = 0
        For Each row As DataRow In parameterTable.Rows
            Dim name As String = row("PARAMETER_NAME")
            Dim x As Integer = 10 + (i Mod 3) * 280
            Dim y As Integer = 32 + (i \ 3) * 28

            Dim label As New DevExpress.XtraEditors.LabelControl
            label.Name = "Lbl" & name
            label.Text = name
            label.Location = New Point(x, y + 3)
            label.Size = New Size(100, 16)
            PnlParameter.Controls.Add(label)

            Dim editor As New DevExpress.XtraEditors.TextEdit
            editor.Name = "Tbx" & name
            editor.Tag = name
            editor.Location = New Point(x + 105, y)
            editor.Size = New Size(160, 20)
            editor.TabIndex = i + 1
            editor.EnterMoveNextControl = True
            If defaultValues IsNot Nothing AndAlso defaultValues.ContainsKey(name) Then
                editor.Text = CStr(defaultValues(name))
            End If
            PnlParameter.Controls.Add(editor)
            ParameterEditors.Add(editor)
            i += 1
        Next
        PnlParameter.Height = Math.Max(60, 32 + ((i + 2) \ 3) * 28 + 4)
    End Sub

    ''' <summary>
    ''' Every parameter needs a value: an empty one is refused with a message, as the program's forms do.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        For Each editor As DevExpress.XtraEditors.TextEdit In ParameterEditors
            If editor.Text.Trim = "" Then
                MsgBox("กรุณากรอก [" & editor.Tag & "] ก่อนแสดงรายงาน")
                editor.Focus()
                Return
            End If
        Next
        Try
            Me.Cursor = Cursors.WaitCursor
            For Each editor As DevExpress.XtraEditors.TextEdit In ParameterEditors
                ActiveReport.SetParameterValue(editor.Tag, editor.Text.Trim)
            Next
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
