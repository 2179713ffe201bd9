Imports System.Math
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents txtDrops As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each flavour shows its amount in three labels: millilitres, drops and percentage of the
    ''' batch.
    ''' </summary>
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

    Private Sub txtFlavor5_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor5.TextChanged

    End Sub


    ''' <summary>
    ''' Selects the whole value so typing replaces it instead of inserting into it. Enter fires
    ''' whenever focus arrives, whether by Tab or by a click. On empty text the selection is zero
    ''' length at the start.
    ''' </summary>
    Private Sub txtDrops_Enter(sender As Object, e As System.EventArgs) Handles txtDrops.Enter
        txtDrops.SelectionStart = 0
        txtDrops.SelectionLength = txtDrops.Text.Length
    End Sub

    ''' <summary>
    ''' Enter does not fire again when the box is clicked while it already has focus, so each click
    ''' repeats the same full selection here.
    ''' </summary>
    Private Sub txtDrops_MouseDown(sender As Object, e As System.EventArgs) Handles txtDrops.MouseDown
        txtDrops.SelectionStart = 0
        txtDrops.SelectionLength = txtDrops.Text.Length
    End Sub


    Private Sub txtDrops_TextChanged(sender As Object, e As System.EventArgs) Handles txtDrops.TextChanged

    End Sub

End Class
