''' <summary>
''' Dialog that turns up to ten flavor percentages into amounts of a total entered in txtFlavOfAmt.
''' OK changes commas in the boxes to dots, writes each amount into its breakdown label, and shows
''' the sum of the percentages. Button1 then copies the breakdown labels' text into the ten flavor
''' boxes on Form1's default instance, so OK must be clicked first for the copied values to match
''' the current input. Cancel closes the dialog with a Cancel result.
''' </summary>
Public Class FlavPercent
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' :::: Prevent user from entering a comma in when entering numbers ::::
        txtFlavOfAmt.Text = txtFlavOfAmt.Text.Replace(",", ".")
        txtFlav1_percent.Text = txtFlav1_percent.Text.Replace(",", ".")
        txtFlav2_percent.Text = txtFlav2_percent.Text.Replace(",", ".")
        txtFlav3_percent.Text = txtFlav3_percent.Text.Replace(",", ".")
        txtFlav4_percent.Text = txtFlav4_percent.Text.Replace(",", ".")
        txtFlav5_percent.Text = txtFlav5_percent.Text.Replace(",", ".")
        txtFlav6_percent.Text = txtFlav6_percent.Text.Replace(",", ".")
        txtFlav7_percent.Text = txtFlav7_percent.Text.Replace(",", ".")
        txtFlav8_percent.Text = txtFlav8_percent.Text.Replace(",", ".")
        txtFlav9_percent.Text = txtFlav9_percent.Text.Replace(",", ".")
        txtFlav10_percent.Text = txtFlav10_percent.Text.Replace(",", ".")


        ' Only a negative total is replaced with 20. An empty or non-numeric box gives Val 0,
        ' which passes this check and makes every amount 0.
        If Val(txtFlavOfAmt.Text) < 0 Then
            txtFlavOfAmt.Text = 20
        End If


        ' Each amount is the percent times the total over 100. For example, 5 in a percent box
        ' with a total of 30 gives 5 * 30 / 100 = 1.5.
        lbFlav1_Breakdown.Text = Val(txtFlav1_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav2_Breakdown.Text = Val(txtFlav2_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav3_Breakdown.Text = Val(txtFlav3_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav4_Breakdown.Text = Val(txtFlav4_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav5_Breakdown.Text = Val(txtFlav5_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav6_Breakdown.Text = Val(txtFlav6_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav7_Breakdown.Text = Val(txtFlav7_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav8_Breakdown.Text = Val(txtFlav8_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav9_Breakdown.Text = Val(txtFlav9_percent.Text) * Val(txtFlavOfAmt.Text) / 100
        lbFlav10_Breakdown.Text = Val(txtFlav10_percent.Text) * Val(txtFlavOfAmt.Text) / 100

        ' Val reads only the leading number, with "." as the decimal point, so an empty box counts
        ' as 0, here and above; the sum is only shown and never checked against 100.
        lbTotalPercent.Text = Val(txtFlav1_percent.Text) + Val(txtFlav2_percent.Text) + Val(txtFlav3_percent.Text) + Val(txtFlav4_percent.Text) + Val(txtFlav5_percent.Text) + Val(txtFlav6_percent.Text) + Val(txtFlav7_percent.Text) + Val(txtFlav8_percent.Text) + Val(txtFlav9_percent.Text) + Val(txtFlav10_percent.Text)


    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Label text is copied as shown, without parsing it again, and the dialog stays open
        ' afterwards.
        Form1.txtFlavor1.Text = Me.lbFlav1_Breakdown.Text
        Form1.txtFlavor2.Text = Me.lbFlav2_Breakdown.Text
        Form1.txtFlavor3.Text = Me.lbFlav3_Breakdown.Text
        Form1.txtFlavor4.Text = Me.lbFlav4_Breakdown.Text
        Form1.txtFlavor5.Text = Me.lbFlav5_Breakdown.Text
        Form1.txtFlavor6.Text = Me.lbFlav6_Breakdown.Text
        Form1.txtFlavor7.Text = Me.lbFlav7_Breakdown.Text
        Form1.txtFlavor8.Text = Me.lbFlav8_Breakdown.Text
        Form1.txtFlavor9.Text = Me.lbFlav9_Breakdown.Text
        Form1.txtFlavor10.Text = Me.lbFlav10_Breakdown.Text

    End Sub

    ''' <summary>
    ''' Nothing runs on load, so the labels hold no computed values until OK is clicked.
    ''' </summary>
    Private Sub FlavPercent_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
