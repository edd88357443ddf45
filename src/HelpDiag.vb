''' <summary>
''' Help dialog with an empty load handler that its OK button dismisses.
''' </summary>
Public Class HelpDiag

    Private Sub HelpDiag_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub DiagOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagOKbtn.Click
        ' Assigning a result closes a form shown modally.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
