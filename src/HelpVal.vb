''' <summary>
''' A help form that does nothing on load and closes itself through its OK button.
''' </summary>
Public Class HelpVal


    Private Sub HelpVal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HelpValOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpValOKbtn.Click
        ' When shown with ShowDialog, setting DialogResult closes the form and returns OK to the
        ' caller.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

End Class
