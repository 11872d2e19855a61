''' <summary>
''' Ends the whole application as soon as this form loads.
''' </summary>
Public Class CloseForm
    Inherits System.Windows.Forms.Form

    Private Sub CloseForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Application.Exit()
    End Sub

End Class
