Public Class Form1

    'The location that puts frm at the centre of this window.
    Public Function centerForm(ByVal frm As Form) As Point
        Return New Point(Me.Left + (Me.Width - frm.Width) \ 2, Me.Top + (Me.Height - frm.Height) \ 2)
    End Function

    Private Sub btnStatistics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStatistics.Click
        Statistics.Show()
    End Sub

End Class
