' Saves the mix form's inputs as a default file, opens help and recipe pages in the browser, and
' resets each flavor's PG/VG percentage boxes when that flavor's check box is toggled. A save
' writes 47 lines in a fixed order to the file picked in a save dialog. It then writes 20 more
' lines to a companion file whose path is the picked path with "2" appended, so the line order of
' both files is their format. It also shows the picked name in lbFileName. Each check box handler
' writes only the two text boxes of its own flavor and shares no state with the save.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents HowToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveAsDefaultToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebSiteRecipesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Check boxes ckbx_0_1 to ckbx_0_7 each drive the PG/VG boxes of the matching flavor through
    ''' the CheckedChanged handlers below, and each one's CheckState is saved with the mix.
    ''' </summary>
    Friend WithEvents ckbx_0_1 As System.Windows.Forms.CheckBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ckbx_0_5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_7 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_6 As System.Windows.Forms.CheckBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav7 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav7 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav6 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav6 As System.Windows.Forms.TextBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents txtFlav7Label As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor7 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents txtFlav6Label As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor6 As System.Windows.Forms.TextBox
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents Label79 As System.Windows.Forms.Label

    Private Sub HowToToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToToolStripMenuItem.Click
        ' A URL string passed to Process.Start is handed to the shell, which opens it in the
        ' default browser.
        System.Diagnostics.Process.Start("http://vaperforum.example/smf/index.php/topic,205.msg421.html#msg421")
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click

    End Sub

    ''' <summary>
    ''' Writes the main file through the dialog's stream, then the companion file by path;
    ''' cancelling the dialog writes neither file and leaves lbFileName as it was.
    ''' </summary>
    Private Sub SaveAsDefaultToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsDefaultToolStripMenuItem.Click
        Dim dft As New SaveFileDialog()
        Dim myStream As System.IO.Stream
        Dim loc As String
        Dim index As Integer
        Dim fileName As String

        ' The dialog offers Default.dft as the starting name and lists only .dft files;
        ' RestoreDirectory puts the working directory back after the dialog closes.
        dft.Filter = "dft files (*.dft)|*.dft"
        dft.FilterIndex = 2
        dft.RestoreDirectory = True
        dft.FileName = "Default.dft"

        ' Any result other than OK, such as Cancel, reaches Exit Sub, so the code after this block
        ' only runs after a successful main save.
        If dft.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' OpenFile opens the chosen file for writing and replaces any content it already had.
            myStream = dft.OpenFile()
            Using sw As New System.IO.StreamWriter(myStream)

                sw.WriteLine(txtNicBase.Text) 'strongest strength nicotine base line 1
                sw.WriteLine(txtTargetNic.Text) 'strength nic target base line 2
                sw.WriteLine(txtAmount.Text) 'Amount of eJuice you want base line 3
                sw.WriteLine(txtWater.Text) 'Water base line 4
                sw.WriteLine(txtFlavor1.Text) 'percentage flavor base line 5
                sw.WriteLine(txtFlavor2.Text) 'percentage flavor base line 6
                sw.WriteLine(txtFlavor3.Text) 'percentage flavor base line 7
                sw.WriteLine(txtFlavor4.Text) 'percentage flavor base line 8
                sw.WriteLine(txtFlavor5.Text) 'percentage flavor base line 9
                sw.WriteLine(txtFlav1Label.Text) 'flavor labels base line 10 
                sw.WriteLine(txtFlav2Label.Text)
                sw.WriteLine(txtFlav3Label.Text)
                sw.WriteLine(txtFlav4Label.Text)
                sw.WriteLine(txtFlav5Label.Text)
                sw.WriteLine(txtPG_Ratio.Text)
                sw.WriteLine(txtVG_Ratio.Text)
                sw.WriteLine(ckPG1.CheckState)
                sw.WriteLine(ckVG1.CheckState)
                sw.WriteLine(txtPG_Ratio_Base.Text)
                sw.WriteLine(txtVG_Ratio_Base.Text)
                sw.WriteLine(txtPG_Flav1.Text)
                sw.WriteLine(txtPG_Flav2.Text)
                sw.WriteLine(txtPG_Flav3.Text)
                sw.WriteLine(txtPG_Flav4.Text)
                sw.WriteLine(txtPG_Flav5.Text)
                sw.WriteLine(txtVG_Flav1.Text)
                sw.WriteLine(txtVG_Flav2.Text)
                sw.WriteLine(txtVG_Flav3.Text)
                sw.WriteLine(txtVG_Flav4.Text)
                sw.WriteLine(txtVG_Flav5.Text)
                sw.WriteLine(txtDrops.Text)
                sw.WriteLine(ckbx_0_1.CheckState)
                sw.WriteLine(ckbx_0_2.CheckState)
                sw.WriteLine(ckbx_0_3.CheckState)
                sw.WriteLine(ckbx_0_4.CheckState)
                sw.WriteLine(ckbx_0_5.CheckState)

                ' Flavors 6 and 7 each take five lines, in this order: percentage, label, PG, VG
                ' and check state.
                sw.WriteLine(txtFlavor6.Text) 'percentage flavor base line 37
                sw.WriteLine(txtFlav6Label.Text)
                sw.WriteLine(txtPG_Flav6.Text)
                sw.WriteLine(txtVG_Flav6.Text)
                sw.WriteLine(ckbx_0_6.CheckState)

                sw.WriteLine(txtFlavor7.Text) 'percentage flavor base line 42
                sw.WriteLine(txtFlav7Label.Text)
                sw.WriteLine(txtPG_Flav7.Text)
                sw.WriteLine(txtVG_Flav7.Text)
                sw.WriteLine(ckbx_0_7.CheckState)
                sw.WriteLine(CommentBox.Text) 'recipe comments base line 47


                ' Closing the writer also closes myStream, which the writer wraps.
                sw.Close()
            End Using
            If (myStream IsNot Nothing) Then
                myStream.Close()
            End If
        Else
            Exit Sub
        End If

        ' The file name is everything after the last backslash. For "C:\Mixes\Default.dft",
        ' LastIndexOf returns 8 and Substring(9) gives "Default.dft". With no backslash, index is
        ' -1 and the whole string is used.
        loc = dft.FileName
        index = loc.LastIndexOf("\")
        fileName = loc.Substring(index + 1)
        lbFileName.Text = fileName
        ' The file is the whole name plus "2", next to the first file. Example:
        ' "C:\Mixes\Default.dft" gives "C:\Mixes\Default.dft2".
        Using sw As New System.IO.StreamWriter(loc & "2")
            sw.WriteLine(txtFlavor8.Text)
            sw.WriteLine(txtFlavor9.Text)
            sw.WriteLine(txtFlavor10.Text)
            sw.WriteLine(txtFlav8Label.Text)
            sw.WriteLine(txtFlav9Label.Text)
            sw.WriteLine(txtFlav10Label.Text)
            sw.WriteLine(txtPG_Flav8.Text)
            sw.WriteLine(txtPG_Flav9.Text)
            sw.WriteLine(txtPG_Flav10.Text)
            sw.WriteLine(txtVG_Flav8.Text)
            sw.WriteLine(txtVG_Flav9.Text)
            sw.WriteLine(txtVG_Flav10.Text)
            sw.WriteLine(ckbx_0_8.CheckState)
            sw.WriteLine(ckbx_0_9.CheckState)
            sw.WriteLine(ckbx_0_10.CheckState)
            sw.WriteLine(NicGrams)
            sw.WriteLine(PgGrams)
            sw.WriteLine(VgGrams)
            sw.WriteLine(WaterGrams)
            sw.WriteLine(FlavGrams)
            sw.Close()
        End Using

    End Sub

    Private Sub WebSiteRecipesToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WebSiteRecipesToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://ejuice.vaperforum.example/recipes.html")
    End Sub

    Private Sub HowToToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HowToToolStripMenuItem1.Click
        System.Diagnostics.Process.Start("http://vaperforum.example/smf/index.php/topic,205.0.html")
    End Sub

    ''' <summary>
    ''' When checked, both percentage boxes for flavor 1 become 0. When unchecked, PG becomes 100
    ''' and VG becomes 0. For example, unticking the box turns the boxes to PG "100" and VG "0". VB
    ''' converts the integer assignments to the strings "0" and "100".
    ''' </summary>
    Private Sub ckbx_0_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_1.CheckedChanged
        If ckbx_0_1.Checked Then
            txtVG_Flav1.Text = 0
            txtPG_Flav1.Text = 0
        End If
        ' Checked is a Boolean, so exactly one of the two blocks runs on each change.
        If ckbx_0_1.Checked = False Then
            txtVG_Flav1.Text = 0
            txtPG_Flav1.Text = 100
        End If


    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 5's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_5.CheckedChanged
        If ckbx_0_5.Checked Then
            txtVG_Flav5.Text = 0
            txtPG_Flav5.Text = 0
        End If
        If ckbx_0_5.Checked = False Then
            txtVG_Flav5.Text = 0
            txtPG_Flav5.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 4's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_4.CheckedChanged
        If ckbx_0_4.Checked Then
            txtVG_Flav4.Text = 0
            txtPG_Flav4.Text = 0
        End If
        If ckbx_0_4.Checked = False Then
            txtVG_Flav4.Text = 0
            txtPG_Flav4.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 3's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_3.CheckedChanged
        If ckbx_0_3.Checked Then
            txtVG_Flav3.Text = 0
            txtPG_Flav3.Text = 0
        End If
        If ckbx_0_3.Checked = False Then
            txtVG_Flav3.Text = 0
            txtPG_Flav3.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 2's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_2.CheckedChanged
        If ckbx_0_2.Checked Then
            txtVG_Flav2.Text = 0
            txtPG_Flav2.Text = 0
        End If
        If ckbx_0_2.Checked = False Then
            txtVG_Flav2.Text = 0
            txtPG_Flav2.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 6's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_6.CheckedChanged
        If ckbx_0_6.Checked Then
            txtVG_Flav6.Text = 0
            txtPG_Flav6.Text = 0
        End If
        If ckbx_0_6.Checked = False Then
            txtVG_Flav6.Text = 0
            txtPG_Flav6.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 7's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_7.CheckedChanged
        If ckbx_0_7.Checked Then
            txtVG_Flav7.Text = 0
            txtPG_Flav7.Text = 0
        End If
        If ckbx_0_7.Checked = False Then
            txtVG_Flav7.Text = 0
            txtPG_Flav7.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 8's PG/VG boxes, whose values go to the companion
    ''' file.
    ''' </summary>
    Private Sub ckbx_0_8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_8.CheckedChanged
        If ckbx_0_8.Checked Then
            txtVG_Flav8.Text = 0
            txtPG_Flav8.Text = 0
        End If
        If ckbx_0_8.Checked = False Then
            txtVG_Flav8.Text = 0
            txtPG_Flav8.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 9's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_9.CheckedChanged
        If ckbx_0_9.Checked Then
            txtVG_Flav9.Text = 0
            txtPG_Flav9.Text = 0
        End If
        If ckbx_0_9.Checked = False Then
            txtVG_Flav9.Text = 0
            txtPG_Flav9.Text = 100
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ckbx_0_1, applied to flavor 10's PG/VG boxes.
    ''' </summary>
    Private Sub ckbx_0_10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ckbx_0_10.CheckedChanged
        If ckbx_0_10.Checked Then
            txtVG_Flav10.Text = 0
            txtPG_Flav10.Text = 0
        End If
        If ckbx_0_10.Checked = False Then
            txtVG_Flav10.Text = 0
            txtPG_Flav10.Text = 100
        End If
    End Sub

End Class
