Public Class PV_Tune

    ''' <summary>
    ''' This also runs on Enter, since this button is the form's AcceptButton.
    ''' </summary>
    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click

        ' make sure the text is properly formatted 
        txtVolts.Text = txtVolts.Text.Replace(",", ".")
        txtWatts.Text = txtWatts.Text.Replace(",", ".")
        txtOhms.Text = txtOhms.Text.Replace(",", ".")
        txtAmps.Text = txtAmps.Text.Replace(",", ".")

        ' Fields are read with Val: the leading number, with "." as the decimal point, so ".5" is
        ' 0.5 and "8 W" is 8. A field at 0 or without a number fails, so only entered values drive
        ' a step. Each step also reads results written by earlier steps, so the order matters. For
        ' example, 4 V and 2 ohms give 8 W here, then 4 V, 2 ohms and 2 A further down, all
        ' consistent.
        If Val(txtVolts.Text) > 0 And Val(txtOhms.Text) > 0 Then
            'Calculate Watts
            txtWatts.Text = Val(txtVolts.Text) * Val(txtVolts.Text) / Val(txtOhms.Text)
        End If

        If Val(txtVolts.Text) > 0 And Val(txtAmps.Text) > 0 Then
            'Calculate Watts
            txtWatts.Text = Val(txtVolts.Text) * Val(txtAmps.Text)
        End If

        If Val(txtOhms.Text) > 0 And Val(txtAmps.Text) > 0 Then
            'Calculate Watts
            txtWatts.Text = Val(txtOhms.Text) * (Val(txtAmps.Text) * Val(txtAmps.Text))
        End If

        If Val(txtAmps.Text) > 0 And Val(txtOhms.Text) > 0 Then
            'Calculate Volts
            txtVolts.Text = Val(txtOhms.Text) * Val(txtAmps.Text)
        End If

        If Val(txtAmps.Text) > 0 And Val(txtWatts.Text) > 0 Then
            'Calculate Volts
            txtVolts.Text = Val(txtWatts.Text) / Val(txtAmps.Text)
        End If

        If Val(txtWatts.Text) > 0 And Val(txtOhms.Text) > 0 Then
            'Calculate Volts
            txtVolts.Text = Math.Sqrt(Val(txtWatts.Text) * Val(txtOhms.Text))
        End If

        If Val(txtVolts.Text) > 0 And Val(txtWatts.Text) > 0 Then
            'Calculate Ohms
            txtOhms.Text = Val(txtVolts.Text) * Val(txtVolts.Text) / Val(txtWatts.Text)
        End If

        If Val(txtVolts.Text) > 0 And Val(txtAmps.Text) > 0 Then
            'Calculate Ohms
            txtOhms.Text = Val(txtVolts.Text) / Val(txtAmps.Text)
        End If

        If Val(txtWatts.Text) > 0 And Val(txtAmps.Text) > 0 Then
            'Calculate Ohms
            txtOhms.Text = Val(txtWatts.Text) / (Val(txtAmps.Text) * Val(txtAmps.Text))
        End If

        If Val(txtWatts.Text) > 0 And Val(txtVolts.Text) > 0 Then
            'Calculate Amps
            txtAmps.Text = Val(txtWatts.Text) / Val(txtVolts.Text)
        End If

        If Val(txtVolts.Text) > 0 And Val(txtOhms.Text) > 0 Then
            'Calculate Amps
            txtAmps.Text = Val(txtVolts.Text) / Val(txtOhms.Text)
        End If

        If Val(txtWatts.Text) > 0 And Val(txtOhms.Text) > 0 Then
            'Calculate Amps
            txtAmps.Text = Math.Sqrt(Val(txtWatts.Text) / Val(txtOhms.Text))
        End If

    End Sub

    ''' <summary>
    ''' This also runs on Esc, since this button is the form's CancelButton.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click

        txtWatts.Text = "0"
        txtVolts.Text = "0"
        txtOhms.Text = "0"
        txtAmps.Text = "0"

    End Sub

    ''' <summary>
    ''' Fields start at "0" so an untouched field fails every test in the calculation.
    ''' </summary>
    Private Sub PV_Tune_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtWatts.Text = "0"
        txtVolts.Text = "0"
        txtOhms.Text = "0"
        txtAmps.Text = "0"
    End Sub

    Private Sub txtWatts_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtWatts.TextChanged

    End Sub
End Class
