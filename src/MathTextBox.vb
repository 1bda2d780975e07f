' Lets the user type an arithmetic expression in a popup box and shows its evaluated result in the
' outer editor. Opening the popup prefills the expression box from the current result, and closing
' it or pressing Enter stores the evaluated value, or the text "0" if evaluation throws.
Imports DevExpress.XtraEditors

Public Class MathTextBox
    Const DIGIT As Integer = 2

    ''' <summary>
    ''' Text and EditValue pass straight through to TbxOutput, so the result editor holds the
    ''' control's only value.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return TbxOutput.Text
        End Get
        Set(ByVal Value As String)
            TbxOutput.Text = Value
        End Set
    End Property

    Public Property EditValue As Object
        Get
            Return TbxOutput.EditValue
        End Get
        Set(value As Object)
            TbxOutput.EditValue = value
        End Set
    End Property

#Region " Event Handles "
    Private Sub TbxOutput_QueryCloseUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TbxOutput.QueryCloseUp
        Try
            ' Closing the popup commits the expression; any exception from Evaluate replaces the
            ' previous value with the text "0".
            TbxOutput.EditValue = EvaluateModule.Evaluate(TbxMathString.Text)
        Catch ex As Exception
            TbxOutput.Text = "0"
        End Try

    End Sub

    Private Sub TbxOutput_QueryPopUp(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TbxOutput.QueryPopUp
        ' With no value, the expression box opens empty; otherwise it opens with the shown result
        ' so the user can keep editing from it.
        If TbxOutput.EditValue Is Nothing Then
            TbxMathString.Text = ""
        Else
            TbxMathString.Text = TbxOutput.Text
        End If
    End Sub

    Private Sub TbxMathString_KeyUp(sender As Object, e As KeyEventArgs) Handles TbxMathString.KeyUp
        ' Enter commits the same way as closing the popup but leaves the popup open.
        If e.KeyCode = Keys.Enter Then
            Try
                TbxOutput.EditValue = EvaluateModule.Evaluate(TbxMathString.Text)
            Catch ex As Exception
                TbxOutput.Text = "0"
            End Try
        End If
    End Sub
#End Region

End Class
