''' <summary>
''' Hides itself whenever okb is clicked.
''' </summary>
Class motif
    Private Sub okb_Click(sender As Object, e As EventArgs) Handles okb.Click
        ' Hides without closing, so the same instance can be shown again.
        Me.Hide()
    End Sub
End Class
