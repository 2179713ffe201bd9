Public Class Grams

    ''' <summary>
    ''' Shows the grams per ml that Calculate multiplies into the main window's grams column.
    ''' </summary>
    Private Sub Grams_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtNicGrams.Text = NicGrams
        txtPgGrams.Text = PgGrams
        txtVgGrams.Text = VgGrams
        txtWaterGrams.Text = WaterGrams
        txtFlavGrams.Text = FlavGrams
    End Sub

    ''' <summary>
    ''' This also runs on Enter, since OK is the form's AcceptButton. Val reads "." as the decimal
    ''' point whatever the culture; the recipe files save the values as they stand.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        NicGrams = Val(txtNicGrams.Text)
        PgGrams = Val(txtPgGrams.Text)
        VgGrams = Val(txtVgGrams.Text)
        WaterGrams = Val(txtWaterGrams.Text)
        FlavGrams = Val(txtFlavGrams.Text)
        Form1.Button1.PerformClick()
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

End Class
