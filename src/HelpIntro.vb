''' <summary>
''' Help dialog that does nothing on load and closes through its OK button.
''' </summary>
Public Class HelpIntro

    Private Sub HelpIntro_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub HelpIntroOKbtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpIntroOKbtn.Click
        ' A ShowDialog caller receives this value as its return.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
End Class
