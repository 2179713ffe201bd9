Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents CommentBox As System.Windows.Forms.TextBox
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Friend WithEvents ckbx_0_10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav10 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav10 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav9 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav9 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txtFlav10Label As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor10 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtFlav9Label As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor9 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents ckbx_0_8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav8 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav8 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtFlav8Label As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor8 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Private Sub txtFlavor5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtFlavor5.MouseDown

    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Friend WithEvents GramsSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private Sub GramsSetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GramsSetToolStripMenuItem.Click
        Grams.Show()
    End Sub

    Private Sub Form1_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub


    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents lbNicGrams As System.Windows.Forms.Label
    Friend WithEvents lbFlav1Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav7Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav6Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav5Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav4Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav3Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav2Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav10Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav9Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav8Grams As System.Windows.Forms.Label
    Friend WithEvents lbVgGrams As System.Windows.Forms.Label
    Friend WithEvents lbWaterGrams As System.Windows.Forms.Label
    Friend WithEvents lbPgGrams As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_ml As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_grams As System.Windows.Forms.Label
End Class
