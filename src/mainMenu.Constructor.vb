' Builds the main menu form by running the designer's InitializeComponent, and frees
' designer-created components when the form is disposed.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraBars
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraBars.Helpers

Partial Public Class mainMenu
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private sqlconn As New SqlClient.SqlConnection
    Private DefaultLookAndFeel1 As New DevExpress.LookAndFeel.DefaultLookAndFeel

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are freed only on an explicit dispose, and skipped when the designer created
        ' none, so components is Nothing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
