''' <summary>
''' Keeps the options controls consistent: dpppd and dalea exclude each other and lock the dpp box
''' while either is checked, laut and haut disable li and hi when checked, and OK hides the form.
''' </summary>
Public Class Options

    Private Sub dpppd_CheckedChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles dpppd.CheckedChanged
        If dpppd.Checked = True Then
            ' Clearing dalea here runs dalea_CheckedChanged, which re-enables dpp, so dpp must be
            ' disabled after this line.
            dalea.Checked = False
            dpp.Text = "9999"
            dpp.Enabled = False
        Else
            ' dpp goes back to 9999 on both check and uncheck.
            dpp.Text = "9999"
            dpp.Enabled = True
        End If
    End Sub

    Private Sub dalea_CheckedChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles dalea.CheckedChanged
        If dalea.Checked = True Then
            ' Clearing dpppd runs its handler, which resets dpp to 9999 and enables it, so the
            ' next line disables it again.
            dpppd.Checked = False
            dpp.Enabled = False
        Else
            dpp.Enabled = True
        End If
    End Sub

    Private Sub laut_CheckedChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles laut.CheckedChanged
        If laut.Checked = True Then
            li.Enabled = False
        Else
            li.Enabled = True
        End If
    End Sub

    Private Sub haut_CheckedChanged( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles haut.CheckedChanged
        If haut.Checked = True Then
            hi.Enabled = False
        Else
            hi.Enabled = True
        End If
    End Sub

    Private Sub okb_Click( ByVal sender As System.Object,  ByVal e As System.EventArgs) Handles okb.Click
        ' Hiding keeps the form instance and its control values.
        Me.Hide()
    End Sub

End Class
