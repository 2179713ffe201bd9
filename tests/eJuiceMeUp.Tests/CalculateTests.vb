''' <summary>
''' Calculate through the window the program starts: Default.dft gives amount 10, nic base 100 at
''' 50/50, target 12, water 0, target 50/50 and 20 drops per ml.
''' </summary>
Public Class CalculateTests

    ''' <summary>
    ''' Joins the label texts with single spaces, so one assert covers a whole row.
    ''' </summary>
    Private Shared Function Row(ByVal ParamArray labels() As Label) As String
        Return String.Join(" ", labels.Select(Function(l) l.Text))
    End Function

    <Fact>
    Public Sub WorkedExampleWithAndWithoutWater()
        Dim f = StartMain()
        f.txtFlavor1.Text = "10"
        f.Button1.PerformClick()
        ' Nicotine: 10 ml × 12 / 100 = 1.2 ml, 24 drops, 12%, and 1.2 × 1.01 = 1.212 g, shown as
        ' 1.21.
        Assert.Equal("1.2 24 12 1.21", Row(f.lbNic_ml, f.lbNic_drops, f.lbNic_per, f.lbNicGrams))
        Assert.Equal("1 20 10 1", Row(f.lbFlavor1_ml, f.lbFlavor1_drops, f.lbFlavor1_per, f.lbFlav1Grams))
        ' PG is 5 − 0.6 from the 50/50 base − 1 ml of flavour = 3.4, and VG is 5 − 0.6 = 4.4.
        Assert.Equal("3.4 68 34 3.52", Row(f.lbPG_ml, f.lbPG_drops, f.lbPG_per, f.lbPgGrams))
        Assert.Equal("4.4 88 44 5.55", Row(f.lbVG_ml, f.lbVG_drops, f.lbVG_per, f.lbVgGrams))
        Assert.Equal("0 0 0 0", Row(f.lbWater_ml, f.lbWater_drops, f.lbWater_per, f.lbWaterGrams))
        Assert.Equal("1 20 10 1", Row(f.lbFlavTot_ml, f.lbFlavTot_drops, f.lbFlavTot_per, f.lbFlavTot_grams))

        f.txtWater.Text = "10"
        f.Button1.PerformClick()
        ' 10% water is 1 ml, taken half from each side: 3.4 − 0.5 and 4.4 − 0.5.
        Assert.Equal("1 20 10 1", Row(f.lbWater_ml, f.lbWater_drops, f.lbWater_per, f.lbWaterGrams))
        Assert.Equal("2.9", f.lbPG_ml.Text)
        Assert.Equal("3.9", f.lbVG_ml.Text)
    End Sub

    <Fact>
    Public Sub ASideThatWouldFallBelowZeroIsZero()
        Dim f = StartMain()
        f.txtFlavor1.Text = "30"
        f.txtPG_Ratio.Text = "10"
        f.Button1.PerformClick()
        ' PG would be 1 − 0.6 − 3, below zero, so it is 0 and VG takes 10 − 1.2 − 3 = 5.8.
        Assert.Equal("0 5.8", Row(f.lbPG_ml, f.lbVG_ml))

        f.txtVG_Flav1.Text = "100"
        f.txtPG_Ratio.Text = "90"
        f.Button1.PerformClick()
        Assert.Equal("5.8 0", Row(f.lbPG_ml, f.lbVG_ml))
    End Sub

    <Fact>
    Public Sub AZeroZeroFlavourStaysOutOfTheRatio()
        Dim f = StartMain()
        f.ckbx_0_8.Checked = True
        f.txtFlavor8.Text = "10"
        f.Button1.PerformClick()
        ' The 0/0 flavour's 1 ml comes half from each side: 4.4 − 0.5 = 3.9.
        Assert.Equal("1 3.9 3.9", Row(f.lbFlavor8_ml, f.lbPG_ml, f.lbVG_ml))
    End Sub

End Class
