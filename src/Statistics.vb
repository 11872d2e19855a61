''' <summary>
''' Centers the form with Form1.centerForm when it loads, then shows and repaints it.
''' </summary>
Public Class Statistics

    Private Sub Statistics_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Location = Form1.centerForm(Me)
        Me.Show()
        Me.Refresh()
    End Sub

End Class
