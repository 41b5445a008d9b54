''' <summary>
''' Hides the error dialog, then shows, enables and focuses the main form's nick box.
''' </summary>
Public Class FrmErrore

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Me.Hide()
        FrmPrincipale.Show()
        FrmPrincipale.Enabled = True
        FrmPrincipale.TxtNick.Focus()
    End Sub

End Class
