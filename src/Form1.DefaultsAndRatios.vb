' Resets the mixing form to default values and then loads saved settings, keeping each paired PG
' and VG box summing to 100 and keeping ckPG1 and ckVG1 mutually exclusive. Button5 first writes
' the defaults, then lets the user pick a .dft file whose lines fill the fields in a fixed order,
' with any remaining text going to the comment box. A sibling file named with a trailing "2"
' supplies flavours 8 to 10 and five gram totals. The ratio handlers fire on every text
' assignment, so the order in which values are written decides which box of a pair wins. After
' loading, Button1 is clicked in code; the menu handlers open a text file in Notepad and print
' through the form's print dialog.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Every click resets the fields below, even if the dialog is then cancelled. ckPG1, ckVG1, the
    ''' ckbx_0_* boxes and the gram fields are not reset here, so they keep their current values
    ''' unless a file supplies new ones.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ' Set default values
        txtNicBase.Text = 100
        txtTargetNic.Text = 12
        txtAmount.Text = 10
        txtWater.Text = 0
        txtFlavor1.Text = 0
        txtFlavor2.Text = 0
        txtFlavor3.Text = 0
        txtFlavor4.Text = 0
        txtFlavor5.Text = 0
        txtFlav1Label.Text = ""
        txtFlav2Label.Text = ""
        txtFlav3Label.Text = ""
        txtFlav4Label.Text = ""
        txtFlav5Label.Text = ""
        ' Each assignment raises the pair handlers: setting PG to 50 writes "50" into VG, so the
        ' next line assigns unchanged text and no further event fires. The numbers become strings
        ' through implicit conversion.
        txtPG_Ratio.Text = 50
        txtVG_Ratio.Text = 50
        txtPG_Ratio_Base.Text = 50
        txtVG_Ratio_Base.Text = 50
        ' Flavour boxes default to 100 PG and 0 VG. They are set independently and are not kept in
        ' step by any handler in this class.
        txtPG_Flav1.Text = 100
        txtPG_Flav2.Text = 100
        txtPG_Flav3.Text = 100
        txtPG_Flav4.Text = 100
        txtPG_Flav5.Text = 100
        txtVG_Flav1.Text = 0
        txtVG_Flav2.Text = 0
        txtVG_Flav3.Text = 0
        txtVG_Flav4.Text = 0
        txtVG_Flav5.Text = 0
        txtDrops.Text = 20
        txtFlavor6.Text = 0
        txtFlav6Label.Text = ""
        txtPG_Flav6.Text = 100
        txtVG_Flav6.Text = 0
        txtFlavor7.Text = 0
        txtFlav7Label.Text = ""
        txtPG_Flav7.Text = 100
        txtVG_Flav7.Text = 0
        CommentBox.Text = ""
        txtFlavor8.Text = 0
        txtFlavor9.Text = 0
        txtFlavor10.Text = 0
        txtFlav8Label.Text = ""
        txtFlav9Label.Text = ""
        txtFlav10Label.Text = ""
        txtPG_Flav8.Text = 100
        txtPG_Flav9.Text = 100
        txtPG_Flav10.Text = 100
        txtVG_Flav8.Text = 0
        txtVG_Flav9.Text = 0
        txtVG_Flav10.Text = 0

        Dim openFile As New OpenFileDialog

        Dim StreamIn As System.IO.Stream
        Dim path As String
        Dim slashpos As Integer
        Dim filename As String

        openFile.Filter = "dft files (*.dft)|*.dft"
        openFile.FilterIndex = 2
        openFile.RestoreDirectory = True

        If openFile.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

            ' A .dft file holds one value per line in exactly the read order below: 46 lines of
            ' fields, then the comment. A missing or extra line shifts every later field.
            StreamIn = openFile.OpenFile()
            Using myReader As New System.IO.StreamReader(StreamIn)

                txtNicBase.Text = myReader.ReadLine()
                txtTargetNic.Text = myReader.ReadLine()
                txtAmount.Text = myReader.ReadLine()
                txtWater.Text = myReader.ReadLine()

                txtFlavor1.Text = myReader.ReadLine()
                txtFlavor2.Text = myReader.ReadLine()
                txtFlavor3.Text = myReader.ReadLine()
                txtFlavor4.Text = myReader.ReadLine()
                txtFlavor5.Text = myReader.ReadLine()
                txtFlav1Label.Text = myReader.ReadLine()
                txtFlav2Label.Text = myReader.ReadLine()
                txtFlav3Label.Text = myReader.ReadLine()
                txtFlav4Label.Text = myReader.ReadLine()
                txtFlav5Label.Text = myReader.ReadLine()
                ' Each write raises the pair handler, so the VG line wins: a file with PG 30 and
                ' VG 60 ends up showing PG 40 and VG 60.
                txtPG_Ratio.Text = myReader.ReadLine()
                txtVG_Ratio.Text = myReader.ReadLine()
                ' These lines hold CheckState numbers (0 unchecked, 1 checked, 2 indeterminate),
                ' and CInt throws on non-numeric text. If both lines are 1, checking ckVG1 last
                ' unchecks ckPG1.
                ckPG1.CheckState = CInt(myReader.ReadLine())
                ckVG1.CheckState = CInt(myReader.ReadLine())

                ' The same rule applies here: the base VG line overrides the base PG line.
                txtPG_Ratio_Base.Text = myReader.ReadLine()
                txtVG_Ratio_Base.Text = myReader.ReadLine()

                txtPG_Flav1.Text = myReader.ReadLine()
                txtPG_Flav2.Text = myReader.ReadLine()
                txtPG_Flav3.Text = myReader.ReadLine()
                txtPG_Flav4.Text = myReader.ReadLine()
                txtPG_Flav5.Text = myReader.ReadLine()

                txtVG_Flav1.Text = myReader.ReadLine()
                txtVG_Flav2.Text = myReader.ReadLine()
                txtVG_Flav3.Text = myReader.ReadLine()
                txtVG_Flav4.Text = myReader.ReadLine()
                txtVG_Flav5.Text = myReader.ReadLine()

                txtDrops.Text = myReader.ReadLine()
                ckbx_0_1.CheckState = CInt(myReader.ReadLine())
                ckbx_0_2.CheckState = CInt(myReader.ReadLine())
                ckbx_0_3.CheckState = CInt(myReader.ReadLine())
                ckbx_0_4.CheckState = CInt(myReader.ReadLine())
                ckbx_0_5.CheckState = CInt(myReader.ReadLine())

                ' Flavours 6 and 7 are stored as blocks of five lines (amount, label, PG, VG,
                ' check state), unlike flavours 1 to 5, which are stored field by field.
                txtFlavor6.Text = myReader.ReadLine()
                txtFlav6Label.Text = myReader.ReadLine()
                txtPG_Flav6.Text = myReader.ReadLine()
                txtVG_Flav6.Text = myReader.ReadLine()
                ckbx_0_6.CheckState = CInt(myReader.ReadLine())

                txtFlavor7.Text = myReader.ReadLine()
                txtFlav7Label.Text = myReader.ReadLine()
                txtPG_Flav7.Text = myReader.ReadLine()
                txtVG_Flav7.Text = myReader.ReadLine()
                ckbx_0_7.CheckState = CInt(myReader.ReadLine())


                ' ReadToEnd takes every remaining line, so the comment can span several lines and
                ' must stay last in the file.
                CommentBox.Text = myReader.ReadToEnd()

                myReader.Close()
            End Using

            If (StreamIn IsNot Nothing) Then
                StreamIn.Close()
            End If

        End If

        ' Removes the directory names from open file dialog to extract filename
        path = openFile.FileName
        ' If the dialog was cancelled, FileName is empty, LastIndexOf returns -1 and Substring(0)
        ' yields an empty string, so the label is cleared. For "C:\mix\a.dft", slashpos is 6 and
        ' the label shows "a.dft".
        slashpos = path.LastIndexOf("\")
        filename = path.Substring(slashpos + 1)
        lbFileName.Text = filename

        ' Check to see if the companion file for flavours 8 to 10 exists next to the chosen file. If
        ' it does, read in additional file
        If My.Computer.FileSystem.FileExists(path & "2") Then
            Using companionReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(path & "2")

                ' The companion file holds three amounts, then three labels, three PG values,
                ' three VG values and three check states, followed by five gram values.
                txtFlavor8.Text = companionReader.ReadLine
                txtFlavor9.Text = companionReader.ReadLine
                txtFlavor10.Text = companionReader.ReadLine
                txtFlav8Label.Text = companionReader.ReadLine
                txtFlav9Label.Text = companionReader.ReadLine
                txtFlav10Label.Text = companionReader.ReadLine
                txtPG_Flav8.Text = companionReader.ReadLine
                txtPG_Flav9.Text = companionReader.ReadLine
                txtPG_Flav10.Text = companionReader.ReadLine
                txtVG_Flav8.Text = companionReader.ReadLine
                txtVG_Flav9.Text = companionReader.ReadLine
                txtVG_Flav10.Text = companionReader.ReadLine
                ckbx_0_8.CheckState = CInt(companionReader.ReadLine())
                ckbx_0_9.CheckState = CInt(companionReader.ReadLine())
                ckbx_0_10.CheckState = CInt(companionReader.ReadLine())

                ' The gram values go into form-level fields, not text boxes. Because this method
                ' does not reset them, they keep their earlier contents when no companion file
                ' exists.
                NicGrams = CDbl(companionReader.ReadLine())
                PgGrams = CDbl(companionReader.ReadLine())
                VgGrams = CDbl(companionReader.ReadLine())
                WaterGrams = CDbl(companionReader.ReadLine())
                FlavGrams = CDbl(companionReader.ReadLine())

                companionReader.Close()
            End Using
        End If

        ' Raises Button1's Click only after all fields are set, so its handler works on the loaded
        ' values or the defaults.
        Button1.PerformClick()

    End Sub

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lbVG_per As System.Windows.Forms.Label
    Friend WithEvents lbVG_drops As System.Windows.Forms.Label
    Friend WithEvents lbVG_ml As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Ratio As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Ratio As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The PG and VG boxes drive each other. Typing 30 in PG sets VG to 70, and VG then sets PG
    ''' back to "30". Because that text is unchanged, no further event fires and the exchange stops.
    ''' Non-numeric text such as "-" counts as 0, and the result is rounded to 10 decimals, so a
    ''' typed 0.1 comes back as 0.1.
    ''' </summary>
    Private Sub txtVG_Ratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Ratio.TextChanged

        If (txtVG_Ratio.Text = "") Then
            ' Writing "0" raises this handler again before the next line runs. The nested call
            ' sets PG to 100, and the outer call then assigns the same value.
            txtVG_Ratio.Text = 0
        End If

        txtPG_Ratio.Text = Math.Round(100 - Val(txtVG_Ratio.Text), 10)

    End Sub

    Private Sub txtPG_Ratio_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Ratio.TextChanged

        If (txtPG_Ratio.Text = "") Then
            txtPG_Ratio.Text = 0
        End If

        txtVG_Ratio.Text = Math.Round(100 - Val(txtPG_Ratio.Text), 10)

    End Sub
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Ratio_Base As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Ratio_Base As System.Windows.Forms.TextBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    ''' <summary>
    ''' The base pair follows the same exchange as txtPG_Ratio and txtVG_Ratio but is separate from
    ''' it; changing one pair never touches the other.
    ''' </summary>
    Private Sub txtPG_Ratio_Base_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPG_Ratio_Base.TextChanged
        If (txtPG_Ratio_Base.Text = "") Then
            txtPG_Ratio_Base.Text = 0
        End If

        txtVG_Ratio_Base.Text = Math.Round(100 - Val(txtPG_Ratio_Base.Text), 10)

    End Sub
    Private Sub txtVG_Ratio_Base_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtVG_Ratio_Base.TextChanged
        If (txtVG_Ratio_Base.Text = "") Then
            txtVG_Ratio_Base.Text = 0
        End If

        txtPG_Ratio_Base.Text = Math.Round(100 - Val(txtVG_Ratio_Base.Text), 10)

    End Sub
    Friend WithEvents ckPG1 As System.Windows.Forms.CheckBox
    Friend WithEvents ckVG1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Keeps the two boxes mutually exclusive: ticking one box unticks the other.
    ''' </summary>
    Private Sub ckPG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckPG1.CheckedChanged
        ' Unchecking ckVG1 raises its handler, which does nothing for an unchecked box, so the
        ' exchange ends there. Unticking a box by hand leaves both boxes clear.
        If ckPG1.Checked Then ckVG1.Checked = False
    End Sub

    Private Sub ckVG1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckVG1.CheckedChanged
        If ckVG1.Checked Then ckPG1.Checked = False
    End Sub

    Private Sub FlavorPercentageToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FlavPercent.Show()
    End Sub

    Friend WithEvents FlavorPercentageToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem

    Private Sub FlavorPercentageToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlavorPercentageToolStripMenuItem1.Click

        ' The file name is relative, so Notepad resolves it against the current working directory
        ' rather than the program's folder.
        System.Diagnostics.Process.Start("Notepad.Exe", "Flavor_Percentage.txt")
    End Sub

    Friend WithEvents PrintCardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    Private Sub PrintCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCardToolStripMenuItem.Click
        ' Printing happens only when the user confirms the dialog, and the chosen printer settings
        ' are copied to PrintDocument1 before Print is called.
        If PrintDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav5 As System.Windows.Forms.TextBox
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav5 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav4 As System.Windows.Forms.TextBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav4 As System.Windows.Forms.TextBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
End Class
