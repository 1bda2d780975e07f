' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine): a plain replacement written for this
' program. A report here reads no .rpt file and renders nothing: it keeps what the program hands it (its
' name, parameter values, table logon, print options) for CrystalReportViewer to show.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _database As Database

        Public ReadOnly Property DataDefinition As New DataDefinition
        Public ReadOnly Property ReportDefinition As New ReportDefinition
        Public ReadOnly Property PrintOptions As New PrintOptions

        ''' <summary>The report's tables: with no .rpt to list them, one table named after the report class.</summary>
        Public ReadOnly Property Database As Database
            Get
                If _database Is Nothing Then
                    _database = New Database
                    _database.Tables.Add(New Table(Me.GetType().Name))
                End If
                Return _database
            End Get
        End Property

        ''' <summary>The name shown for this report: a ReportClass's ResourceName, else the class name.</summary>
        Friend Function ReportName() As String
            Dim reportClass As ReportClass = TryCast(Me, ReportClass)
            If reportClass IsNot Nothing AndAlso Not String.IsNullOrEmpty(reportClass.ResourceName) Then
                Return reportClass.ResourceName
            End If
            Return Me.GetType().Name
        End Function

        ''' <summary>Gives the parameter of that name (added if new) this one value.</summary>
        Public Sub SetParameterValue(ByVal name As String, ByVal val As Object)
            Dim field As ParameterField = Nothing
            For Each existing As ParameterField In DataDefinition.ParameterFields
                If String.Equals(existing.ParameterFieldName, name, StringComparison.OrdinalIgnoreCase) Then
                    field = existing
                    Exit For
                End If
            Next
            If field Is Nothing Then
                field = New ParameterField
                field.ParameterFieldName = name
                DataDefinition.ParameterFields.Add(field)
            End If
            Dim value As New ParameterDiscreteValue
            value.Value = val
            field.CurrentValues.Clear()
            field.CurrentValues.Add(value)
        End Sub

        ''' <summary>The stand-in reads no database, so there is nothing to verify.</summary>
        Public Sub VerifyDatabase()
        End Sub

        ''' <summary>Printing is a device here: shows what would be printed, in a window.</summary>
        Public Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
            Dim pages As String = If(startPageN = 0 AndAlso endPageN = 0, "all pages", "pages " & startPageN & " to " & endPageN)
            CrystalDecisions.Windows.Forms.PrintPreview.Show(Me, nCopies & " cop" & If(nCopies = 1, "y", "ies") & ", " & pages & If(collated, ", collated", ""))
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Private _resourceName As String = ""

        ''' <summary>The name of the report's .rpt resource; the program's report classes override it.</summary>
        Public Overridable Property ResourceName As String
            Get
                Return _resourceName
            End Get
            Set(ByVal value As String)
                _resourceName = value
            End Set
        End Property
    End Class

    Public Class DataDefinition
        ''' <summary>The parameters given through SetParameterValue, in the order first given.</summary>
        Public ReadOnly Property ParameterFields As New ParameterFields
    End Class

    Public Class ReportDefinition
        ''' <summary>With no .rpt read, a report has no sections.</summary>
        Public ReadOnly Property Sections As New List(Of Section)
    End Class

    Public Class Section
    End Class

    Public Class PrintOptions
        Public Property PaperSize As PaperSize
    End Class

    Public Class Database
        Public ReadOnly Property Tables As New Tables
    End Class

    Public Class Tables
        Inherits List(Of Table)
    End Class

    ''' <summary>A report table: keeps the logon applied to it and its location.</summary>
    Public Class Table
        Friend Sub New(ByVal name As String)
            Me.Name = name
            Me.Location = name
        End Sub

        Public ReadOnly Property Name As String
        Public Property Location As String
        Public ReadOnly Property LogOnInfo As New TableLogOnInfo

        Public Sub ApplyLogOnInfo(ByVal logOnInfo As TableLogOnInfo)
            _LogOnInfo = logOnInfo
        End Sub
    End Class

End Namespace
