' Stand-in for Crystal Reports (CrystalDecisions.Shared): a plain replacement written for this program.
' It holds only the types and members the program names; they keep what they are given.
Namespace CrystalDecisions.Shared

    ''' <summary>A report parameter as the generated Parameter_ properties return it.</summary>
    Public Interface IParameterField
    End Interface

    ''' <summary>A named parameter with the values given to it.</summary>
    Public Class ParameterField
        Implements IParameterField

        Public Property ParameterFieldName As String = ""
        Public ReadOnly Property CurrentValues As New List(Of ParameterDiscreteValue)
    End Class

    Public Class ParameterDiscreteValue
        Public Property Value As Object
    End Class

    Public Class ParameterFields
        Inherits List(Of ParameterField)
    End Class

    ''' <summary>Database logon handed to a report's tables; kept and shown, never used to connect.</summary>
    Public Class ConnectionInfo
        Public Property AllowCustomConnection As Boolean
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property Type As ConnectionInfoType
    End Class

    Public Enum ConnectionInfoType
        CRQE = 1
    End Enum

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    ''' <summary>Paper size; the program converts a System.Drawing.Printing.PaperKind number to it.</summary>
    Public Enum PaperSize
        DefaultPaperSize = 0
    End Enum

    ''' <summary>Named only as the type in the Cached*_Report classes' ToolboxBitmap attribute.</summary>
    Public Class ExportOptions
    End Class

    ''' <summary>Parameter type of ICachedReport.GetCustomizedCacheKey; carries nothing.</summary>
    Public Class RequestContext
    End Class

End Namespace
