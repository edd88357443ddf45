' Hands all startup work for the form to Initialize when the form loads.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ' ------------------------------------------------------------
    ' MainForm Load procedure
    ' ------------------------------------------------------------
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Load fires once, before the form is first shown, so setup finishes before the user sees
        ' the form.
        Initialize()
    End Sub


End Class
