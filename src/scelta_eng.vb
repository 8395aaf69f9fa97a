''' <summary>
''' Hides this English choice screen and shows the classic or plus English generator, depending on
''' which button was clicked.
''' </summary>
Public Class scelta_eng

    Private Sub classic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles classic.Click
        Me.Hide()
        eng_classic.Show()
    End Sub

    Private Sub plus_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles plus.Click
        Me.Hide()
        eng_plus.Show()
    End Sub
End Class
