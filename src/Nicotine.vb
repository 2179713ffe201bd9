Public Class Nicotine

    ''' <summary>
    ''' This also runs on Enter, since this button is the form's AcceptButton. The strong base
    ''' needed is amount times wanted strength over the base's strength; PG/VG makes up the rest.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' make sure the text is properly formatted 
        txtNicStrong.Text = txtNicStrong.Text.Replace(",", ".")
        txtNicWanted.Text = txtNicWanted.Text.Replace(",", ".")
        txtNicAmount.Text = txtNicAmount.Text.Replace(",", ".")

        Dim Base As Double = Val(txtNicAmount.Text) * Val(txtNicWanted.Text) / Val(txtNicStrong.Text)
        lbBase_ml.Text = Base
        lbPGVG_ml.Text = Val(txtNicAmount.Text) - Base

    End Sub

    ''' <summary>
    ''' This also runs on Esc, since this button is the form's CancelButton.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
