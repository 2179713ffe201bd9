' Keeps each flavour's PG and VG text boxes paired, so a number typed into either box is mirrored
' as its complement to 100 in the other, and it opens other windows or Notepad from the Tools
' menu. Every write a handler makes to a box raises that box's own TextChanged, so one edit passes
' from the PG handler to the VG handler and back until the written text stops changing. The
' ckbx_0_ checkboxes are read on every pass and switch their pair to holding zeros. The menu
' handlers share no state with the ratio handlers.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These boxes are declared WithEvents because the Handles clauses below attach through these
    ''' fields. Assigning a different control to one of these fields at run time moves its handler
    ''' to that control.
    ''' </summary>
    Friend WithEvents txtVG_Flav3 As System.Windows.Forms.TextBox
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav3 As System.Windows.Forms.TextBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav2 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav2 As System.Windows.Forms.TextBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav1 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav1 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each Tools menu item gets its Click handler through the Handles clauses at the end of the
    ''' class.
    ''' </summary>
    Friend WithEvents ToolsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NicMixToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlavorPercentageToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PVTuningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Each of the ten flavours has a PG box and a VG box that are kept summing to 100, so PG 30
    ''' gives VG 70. Text that is not a number counts as 0, and the result is rounded to 10
    ''' decimals, so VG 0.1 gives PG 99.9 and comes back as 0.1. Its ckbx_0_ box overrides this and
    ''' holds both at 0. Flavours 2 to 10 repeat this handler pair, so a rule change has to be made
    ''' in all twenty handlers.
    ''' </summary>
    Private Sub txtPG_Flav1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav1.TextChanged

        ' A cleared box becomes "0" first. That write raises TextChanged again and runs this
        ' handler once more before the lines below continue.
        If txtPG_Flav1.Text = "" Then
            txtPG_Flav1.Text = 0
        End If

        ' Writing VG raises txtVG_Flav1_TextChanged, which writes 100 - VG back into this box.
        ' Typing 30.0 gives VG "70", the reply writes "30" over the typed text, and the next pass
        ' writes "70" again. Since that text is unchanged, the chain ends there.
        If ckbx_0_1.Checked = False Then
            ' Nothing limits the range, so PG 120 gives VG -20. PG "abc" gives VG 100, and the
            ' reply then rewrites PG as 0. Val reads only a period as the decimal point, while the
            ' rounded Double is written back using the current culture's number format.
            txtVG_Flav1.Text = Math.Round(100 - Val(txtPG_Flav1.Text), 10)
        End If

        ' When the box is checked, both writes still raise the partner handler. That handler also
        ' sees the box checked and writes 0 again, so the pair stays at 0 whatever is typed until
        ' the box is unchecked and a box is edited.
        If ckbx_0_1.Checked = True Then
            txtVG_Flav1.Text = 0
            txtPG_Flav1.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' This is the mirror of the PG handler, with the VG text driving PG. It runs for the user's
    ''' own edits and also in reply to every write that txtPG_Flav1_TextChanged makes to the VG box.
    ''' </summary>
    Private Sub txtVG_Flav1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav1.TextChanged
        If txtVG_Flav1.Text = "" Then
            txtVG_Flav1.Text = 0
        End If

        If ckbx_0_1.Checked = False Then
            ' Val stops at the first character it cannot read, so VG "12abc" gives PG 88. The PG
            ' handler's reply then rewrites VG as "12".
            txtPG_Flav1.Text = Math.Round(100 - Val(txtVG_Flav1.Text), 10)
        End If

        If ckbx_0_1.Checked = True Then
            txtVG_Flav1.Text = 0
            txtPG_Flav1.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 2 pair follows the flavour 1 rules, with ckbx_0_2 as its override.
    ''' </summary>
    Private Sub txtPG_Flav2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav2.TextChanged
        If txtPG_Flav2.Text = "" Then
            txtPG_Flav2.Text = 0
        End If

        If ckbx_0_2.Checked = False Then
            txtVG_Flav2.Text = Math.Round(100 - Val(txtPG_Flav2.Text), 10)
        End If

        If ckbx_0_2.Checked = True Then
            txtVG_Flav2.Text = 0
            txtPG_Flav2.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' This handler feeds the other half of the flavour 2 chain: its write to PG runs
    ''' txtPG_Flav2_TextChanged in reply.
    ''' </summary>
    Private Sub txtVG_Flav2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav2.TextChanged
        If txtVG_Flav2.Text = "" Then
            txtVG_Flav2.Text = 0
        End If

        If ckbx_0_2.Checked = False Then
            txtPG_Flav2.Text = Math.Round(100 - Val(txtVG_Flav2.Text), 10)
        End If

        If ckbx_0_2.Checked = True Then
            txtVG_Flav2.Text = 0
            txtPG_Flav2.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 3 pair follows the same rules, using ckbx_0_3.
    ''' </summary>
    Private Sub txtPG_Flav3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav3.TextChanged
        If txtPG_Flav3.Text = "" Then
            txtPG_Flav3.Text = 0
        End If

        If ckbx_0_3.Checked = False Then
            txtVG_Flav3.Text = Math.Round(100 - Val(txtPG_Flav3.Text), 10)
        End If

        If ckbx_0_3.Checked = True Then
            txtVG_Flav3.Text = 0
            txtPG_Flav3.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav3.TextChanged
        If txtVG_Flav3.Text = "" Then
            txtVG_Flav3.Text = 0
        End If

        If ckbx_0_3.Checked = False Then
            txtPG_Flav3.Text = Math.Round(100 - Val(txtVG_Flav3.Text), 10)
        End If

        If ckbx_0_3.Checked = True Then
            txtVG_Flav3.Text = 0
            txtPG_Flav3.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 4 pair follows the same rules, using ckbx_0_4.
    ''' </summary>
    Private Sub txtPG_Flav4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav4.TextChanged
        If txtPG_Flav4.Text = "" Then
            txtPG_Flav4.Text = 0
        End If

        If ckbx_0_4.Checked = False Then
            txtVG_Flav4.Text = Math.Round(100 - Val(txtPG_Flav4.Text), 10)
        End If

        If ckbx_0_4.Checked = True Then
            txtVG_Flav4.Text = 0
            txtPG_Flav4.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav4.TextChanged
        If txtVG_Flav4.Text = "" Then
            txtVG_Flav4.Text = 0
        End If

        If ckbx_0_4.Checked = False Then
            txtPG_Flav4.Text = Math.Round(100 - Val(txtVG_Flav4.Text), 10)
        End If

        If ckbx_0_4.Checked = True Then
            txtVG_Flav4.Text = 0
            txtPG_Flav4.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 5 pair follows the same rules, using ckbx_0_5.
    ''' </summary>
    Private Sub txtPG_Flav5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav5.TextChanged
        If txtPG_Flav5.Text = "" Then
            txtPG_Flav5.Text = 0
        End If

        If ckbx_0_5.Checked = False Then
            txtVG_Flav5.Text = Math.Round(100 - Val(txtPG_Flav5.Text), 10)
        End If

        If ckbx_0_5.Checked = True Then
            txtVG_Flav5.Text = 0
            txtPG_Flav5.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav5.TextChanged
        If txtVG_Flav5.Text = "" Then
            txtVG_Flav5.Text = 0
        End If

        If ckbx_0_5.Checked = False Then
            txtPG_Flav5.Text = Math.Round(100 - Val(txtVG_Flav5.Text), 10)
        End If

        If ckbx_0_5.Checked = True Then
            txtVG_Flav5.Text = 0
            txtPG_Flav5.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Unlike the handlers for the other flavours, the flavour 6 and 7 handlers also check the
    ''' partner box for empty text before computing the complement.
    ''' </summary>
    Private Sub txtPG_Flav6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav6.TextChanged
        If txtPG_Flav6.Text = "" Then
            txtPG_Flav6.Text = 0
        End If

        ' An empty partner is filled with 0 here. That write runs txtVG_Flav6_TextChanged before
        ' the complement below is computed, and that handler may change PG before the complement
        ' reads it.
        If txtVG_Flav6.Text = "" Then
            txtVG_Flav6.Text = 0
        End If

        ' When the override is unchecked, this complement replaces whatever the partner box held
        ' after the fill above.
        If ckbx_0_6.Checked = False Then
            txtVG_Flav6.Text = Math.Round(100 - Val(txtPG_Flav6.Text), 10)
        End If

        If ckbx_0_6.Checked = True Then
            txtVG_Flav6.Text = 0
            txtPG_Flav6.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' This is the mirror of the flavour 6 PG handler, with the same extra empty check on the
    ''' partner box.
    ''' </summary>
    Private Sub txtVG_Flav6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav6.TextChanged
        If txtVG_Flav6.Text = "" Then
            txtVG_Flav6.Text = 0
        End If

        ' Filling PG with 0 runs txtPG_Flav6_TextChanged at once, before this handler computes PG
        ' from VG on the next step.
        If txtPG_Flav6.Text = "" Then
            txtPG_Flav6.Text = 0
        End If

        If ckbx_0_6.Checked = False Then
            txtPG_Flav6.Text = Math.Round(100 - Val(txtVG_Flav6.Text), 10)
        End If

        If ckbx_0_6.Checked = True Then
            txtVG_Flav6.Text = 0
            txtPG_Flav6.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Flavour 7 follows the flavour 6 form, including the empty check on the partner box, using
    ''' ckbx_0_7.
    ''' </summary>
    Private Sub txtPG_Flav7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav7.TextChanged
        If txtPG_Flav7.Text = "" Then
            txtPG_Flav7.Text = 0
        End If

        If txtVG_Flav7.Text = "" Then
            txtVG_Flav7.Text = 0
        End If

        If ckbx_0_7.Checked = False Then
            txtVG_Flav7.Text = Math.Round(100 - Val(txtPG_Flav7.Text), 10)
        End If

        If ckbx_0_7.Checked = True Then
            txtVG_Flav7.Text = 0
            txtPG_Flav7.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' This VG handler mirrors the flavour 7 PG handler and has the same extra empty check.
    ''' </summary>
    Private Sub txtVG_Flav7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav7.TextChanged
        If txtVG_Flav7.Text = "" Then
            txtVG_Flav7.Text = 0
        End If

        If txtPG_Flav7.Text = "" Then
            txtPG_Flav7.Text = 0
        End If

        If ckbx_0_7.Checked = False Then
            txtPG_Flav7.Text = Math.Round(100 - Val(txtVG_Flav7.Text), 10)
        End If

        If ckbx_0_7.Checked = True Then
            txtVG_Flav7.Text = 0
            txtPG_Flav7.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Flavour 8 returns to the flavour 1 form, with no empty check on the partner box, using
    ''' ckbx_0_8.
    ''' </summary>
    Private Sub txtPG_Flav8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav8.TextChanged
        If txtPG_Flav8.Text = "" Then
            txtPG_Flav8.Text = 0
        End If

        If ckbx_0_8.Checked = False Then
            txtVG_Flav8.Text = Math.Round(100 - Val(txtPG_Flav8.Text), 10)
        End If

        If ckbx_0_8.Checked = True Then
            txtVG_Flav8.Text = 0
            txtPG_Flav8.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav8.TextChanged
        If txtVG_Flav8.Text = "" Then
            txtVG_Flav8.Text = 0
        End If

        If ckbx_0_8.Checked = False Then
            txtPG_Flav8.Text = Math.Round(100 - Val(txtVG_Flav8.Text), 10)
        End If

        If ckbx_0_8.Checked = True Then
            txtVG_Flav8.Text = 0
            txtPG_Flav8.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 9 pair follows the flavour 1 rules, using ckbx_0_9.
    ''' </summary>
    Private Sub txtPG_Flav9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav9.TextChanged
        If txtPG_Flav9.Text = "" Then
            txtPG_Flav9.Text = 0
        End If

        If ckbx_0_9.Checked = False Then
            txtVG_Flav9.Text = Math.Round(100 - Val(txtPG_Flav9.Text), 10)
        End If

        If ckbx_0_9.Checked = True Then
            txtVG_Flav9.Text = 0
            txtPG_Flav9.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav9.TextChanged
        If txtVG_Flav9.Text = "" Then
            txtVG_Flav9.Text = 0
        End If

        If ckbx_0_9.Checked = False Then
            txtPG_Flav9.Text = Math.Round(100 - Val(txtVG_Flav9.Text), 10)
        End If

        If ckbx_0_9.Checked = True Then
            txtVG_Flav9.Text = 0
            txtPG_Flav9.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' The flavour 10 pair follows the flavour 1 rules, using ckbx_0_10.
    ''' </summary>
    Private Sub txtPG_Flav10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Flav10.TextChanged
        If txtPG_Flav10.Text = "" Then
            txtPG_Flav10.Text = 0
        End If

        If ckbx_0_10.Checked = False Then
            txtVG_Flav10.Text = Math.Round(100 - Val(txtPG_Flav10.Text), 10)
        End If

        If ckbx_0_10.Checked = True Then
            txtVG_Flav10.Text = 0
            txtPG_Flav10.Text = 0
        End If

    End Sub

    Private Sub txtVG_Flav10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Flav10.TextChanged
        If txtVG_Flav10.Text = "" Then
            txtVG_Flav10.Text = 0
        End If

        If ckbx_0_10.Checked = False Then
            txtPG_Flav10.Text = Math.Round(100 - Val(txtVG_Flav10.Text), 10)
        End If

        If ckbx_0_10.Checked = True Then
            txtVG_Flav10.Text = 0
            txtPG_Flav10.Text = 0
        End If

    End Sub

    ''' <summary>
    ''' Show on the default form instance opens the window without blocking this form. While that
    ''' window stays open, another click shows the same instance rather than a second copy.
    ''' </summary>
    Private Sub NicMixToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NicMixToolStripMenuItem.Click
        Nicotine.Show()
    End Sub

    Private Sub FlavorPercentageToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlavorPercentageToolStripMenuItem2.Click
        ' This uses the FlavPercent default instance, which is opened modelessly like the other
        ' menu windows.
        FlavPercent.Show()
    End Sub

    Private Sub NotesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotesToolStripMenuItem1.Click
        ' Each click starts a new Notepad process, which is found through the system search path.
        ' No file is passed to it, and the returned process is not kept.
        Process.Start("Notepad.Exe")
    End Sub

    Private Sub PVTuningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PVTuningToolStripMenuItem.Click
        ' This opens the PV_Tune default instance modelessly, so this form stays usable while it
        ' is shown.
        PV_Tune.Show()
    End Sub
End Class
