''' <summary>
''' Hides this Italian choice screen and shows the classic or plus Italian generator, depending on
''' which button was clicked, like the English screen.
''' </summary>
Public Class scelta_ita

    Private Sub classico_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles classico.Click
        Me.Hide()
        ita_classica.Show()
    End Sub

    Private Sub plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plus.Click
        Me.Hide()
        ita_plus.Show()
    End Sub
End Class
