' Works out the amounts of a liquid mix from the form's text boxes and writes them to the result
' labels when Button1 is clicked. Button1_Click reads every input with Val, so blank or
' non-numeric text counts as 0. It builds parallel arrays that match each flavour's inputs to its
' output labels. It then works out nicotine, water and flavours first, and gives PG and VG what is
' left. Every result row is written through ShowRow, which turns a volume into ml, drops, percent
' and grams. The txtDrops handlers only select the box's text.
Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Controls are declared WithEvents so that the Handles clauses below can attach to them.
    ''' </summary>
    Friend WithEvents txtDrops As System.Windows.Forms.TextBox
    Friend WithEvents lbFlavor10_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor10_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor10_ml As System.Windows.Forms.Label
    Friend WithEvents Label102 As System.Windows.Forms.Label
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor9_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor9_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor9_ml As System.Windows.Forms.Label
    Friend WithEvents Label106 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor8_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor8_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor8_ml As System.Windows.Forms.Label
    Friend WithEvents Label110 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor7_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor7_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor7_ml As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor6_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor6_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor6_ml As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Calculates the mix. Nicotine, water and each flavour take their share of the amount; the
    ''' rest is PG and VG, split so that the PG/VG part of the mix (nicotine base and flavours
    ''' included, water and 0/0 flavours left out) meets the target ratio. Max PG or Max VG gives
    ''' the whole rest to one side, and a side that would fall below 0 is 0.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The seven arrays are parallel: index i refers to flavour i+1 in every one, so reordering
        ' one array without the others would mix up rows.
        Dim Flavor() As TextBox = {txtFlavor1, txtFlavor2, txtFlavor3, txtFlavor4, txtFlavor5, txtFlavor6, txtFlavor7, txtFlavor8, txtFlavor9, txtFlavor10}
        Dim FlavPG() As TextBox = {txtPG_Flav1, txtPG_Flav2, txtPG_Flav3, txtPG_Flav4, txtPG_Flav5, txtPG_Flav6, txtPG_Flav7, txtPG_Flav8, txtPG_Flav9, txtPG_Flav10}
        Dim FlavVG() As TextBox = {txtVG_Flav1, txtVG_Flav2, txtVG_Flav3, txtVG_Flav4, txtVG_Flav5, txtVG_Flav6, txtVG_Flav7, txtVG_Flav8, txtVG_Flav9, txtVG_Flav10}
        Dim FlavMl() As Label = {lbFlavor1_ml, lbFlavor2_ml, lbFlavor3_ml, lbFlavor4_ml, lbFlavor5_ml, lbFlavor6_ml, lbFlavor7_ml, lbFlavor8_ml, lbFlavor9_ml, lbFlavor10_ml}
        Dim FlavDrops() As Label = {lbFlavor1_drops, lbFlavor2_drops, lbFlavor3_drops, lbFlavor4_drops, lbFlavor5_drops, lbFlavor6_drops, lbFlavor7_drops, lbFlavor8_drops, lbFlavor9_drops, lbFlavor10_drops}
        Dim FlavPer() As Label = {lbFlavor1_per, lbFlavor2_per, lbFlavor3_per, lbFlavor4_per, lbFlavor5_per, lbFlavor6_per, lbFlavor7_per, lbFlavor8_per, lbFlavor9_per, lbFlavor10_per}
        Dim FlavGr() As Label = {lbFlav1Grams, lbFlav2Grams, lbFlav3Grams, lbFlav4Grams, lbFlav5Grams, lbFlav6Grams, lbFlav7Grams, lbFlav8Grams, lbFlav9Grams, lbFlav10Grams}

        ' Val reads only the leading number, so "12abc" gives 12 and an empty box gives 0.
        Dim Amount As Double = Val(txtAmount.Text)
        Dim Drops As Double = Val(txtDrops.Text)
        Dim Nic As Double = 0
        ' A zero base strength leaves Nic at 0 instead of dividing by zero.
        If Val(txtNicBase.Text) <> 0 Then
            ' The base volume is scaled by the target/base strength ratio. For example, 100 ml at
            ' target 6 from a base of 30 needs 100*6/30 = 20 ml.
            Nic = Amount * Val(txtTargetNic.Text) / Val(txtNicBase.Text)
        End If
        Dim Water As Double = Amount * Val(txtWater.Text) / 100

        ' PG and VG that the nicotine base and the flavours already bring into the mix.
        Dim PGin As Double = Nic * Val(txtPG_Ratio_Base.Text) / 100
        Dim VGin As Double = Nic * Val(txtVG_Ratio_Base.Text) / 100
        Dim FlavTot As Double = 0
        For i As Integer = 0 To 9
            ' Each flavour box holds a percent of Amount, so 5 with Amount 100 gives 5 ml.
            Dim ml As Double = Amount * Val(Flavor(i).Text) / 100
            FlavTot += ml
            PGin += ml * Val(FlavPG(i).Text) / 100
            VGin += ml * Val(FlavVG(i).Text) / 100
            ' Each flavour row is drawn inside the loop, with the same FlavGrams factor used for
            ' every flavour.
            ShowRow(ml, Amount, Drops, FlavGrams, FlavMl(i), FlavDrops(i), FlavPer(i), FlavGr(i))
        Next

        ' Rest can be negative when the nicotine, water and flavour shares exceed Amount.
        Dim Rest As Double = Amount - Nic - Water - FlavTot
        ' Example: Amount 100, 20 ml of nicotine base at 100% PG, no water or flavours, so Rest is
        ' 80. With a target of 30, (20+0+80)*0.3-20 = 10 ml PG, which leaves 70 ml VG.
        Dim PG As Double = (PGin + VGin + Rest) * Val(txtPG_Ratio.Text) / 100 - PGin
        If ckPG1.Checked Then PG = Rest
        ' When both boxes are checked, Max VG wins because it is applied last.
        If ckVG1.Checked Then PG = 0
        ' The two clamps keep PG within 0..Rest, so VG (Rest-PG) is never negative. If Rest is
        ' negative, PG ends up equal to Rest and VG to 0.
        If PG < 0 Then PG = 0
        If PG > Rest Then PG = Rest

        ShowRow(Nic, Amount, Drops, NicGrams, lbNic_ml, lbNic_drops, lbNic_per, lbNicGrams)
        ShowRow(PG, Amount, Drops, PgGrams, lbPG_ml, lbPG_drops, lbPG_per, lbPgGrams)
        ShowRow(Rest - PG, Amount, Drops, VgGrams, lbVG_ml, lbVG_drops, lbVG_per, lbVgGrams)
        ShowRow(Water, Amount, Drops, WaterGrams, lbWater_ml, lbWater_drops, lbWater_per, lbWaterGrams)
        ShowRow(FlavTot, Amount, Drops, FlavGrams, lbFlavTot_ml, lbFlavTot_drops, lbFlavTot_per, lbFlavTot_grams)
    End Sub

    ''' <summary>
    ''' Fills one result row: ml, drops, share of the amount in % and grams.
    ''' </summary>
    Private Sub ShowRow(ByVal ml As Double, ByVal Amount As Double, ByVal Drops As Double, ByVal GramsPerMl As Double, ByVal lbMl As Label, ByVal lbDrops As Label, ByVal lbPer As Label, ByVal lbGrams As Label)
        lbMl.Text = Round(ml, 2)
        ' Drops is a per-ml count. Round with no digits gives a whole number, and Math.Round sends
        ' midpoints to the even neighbour.
        lbDrops.Text = Round(ml * Drops)
        ' With Amount 0 the percent stays 0 instead of showing the NaN that 0/0 would give.
        lbPer.Text = 0
        If Amount <> 0 Then lbPer.Text = Round(ml / Amount * 100, 2)
        ' GramsPerMl converts volume to weight, e.g. 10 ml at 1.26 gives 12.6 g.
        lbGrams.Text = Round(ml * GramsPerMl, 2)
    End Sub

    Private Sub txtFlavor5_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor5.TextChanged

    End Sub


    Private Sub txtDrops_Enter(sender As Object, e As System.EventArgs) Handles txtDrops.Enter
        ' Selecting all the text on entry lets a new value replace the old one as it is typed.
        txtDrops.SelectionStart = 0
        txtDrops.SelectionLength = txtDrops.Text.Length
    End Sub

    Private Sub txtDrops_MouseDown(sender As Object, e As System.EventArgs) Handles txtDrops.MouseDown
        txtDrops.SelectionStart = 0
        txtDrops.SelectionLength = txtDrops.Text.Length
    End Sub


    Private Sub txtDrops_TextChanged(sender As Object, e As System.EventArgs) Handles txtDrops.TextChanged

    End Sub

End Class
