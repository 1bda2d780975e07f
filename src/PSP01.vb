Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports EVREREX.ClassApprove
Imports System.Drawing.Printing
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSP01
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A class-level Dim is Private, so this connection is visible to every part of PSP01 and to
    ''' nothing outside it.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection

End Class
