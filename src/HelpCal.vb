''' <summary>
''' Help dialog whose load handler is empty; its OK button dismisses it.
''' </summary>
Public Class HelpCal

    Private Sub HelpCal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HelpCalOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpCalOKbtn.Click
        ' When the form is shown with ShowDialog, setting this closes it and returns OK.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
