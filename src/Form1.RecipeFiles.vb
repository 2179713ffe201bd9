' Saves and loads a recipe as plain text, one value per line, split between a .rec file and a
' companion file whose path is the .rec path with "2" appended. Save first copies the ten flavor
' check boxes into the PGVGflavck fields, writes the main file, then writes flavors 8 to 10 and
' the five gram fields to the companion. Open reads the main file back in the same order, reads
' the companion only if it exists, and then clicks Button1. The write order in Save and the read
' order in Open are the file format, so both must change together. Two further menu handlers show
' Dialog_Warning and open a text file in Notepad.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that the Handles clauses below can attach to the menu items and group
    ''' box.
    ''' </summary>
    Friend WithEvents lbWater_ml As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents lbFlavor2_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor2_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor2_ml As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtFlav1Label As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav2Label As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav3Label As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav4Label As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav5Label As System.Windows.Forms.TextBox
    Friend WithEvents txtFlavor3 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlavor4 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlavor5 As System.Windows.Forms.TextBox
    Friend WithEvents ReadMeToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReadMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor3_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor3_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor3_ml As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor4_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor4_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor4_ml As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox

#Region "Menu File & Open"


    ''' <summary>
    ''' Writes the recipe in a fixed order. The trailing numbers ('4, '9, '14) count file lines, and
    ''' Open relies on every position.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click

        Dim myStream As System.IO.Stream
        Dim saveFileDialog1 As New SaveFileDialog()
        Dim fileName As String
        Dim whole_name As String

        ' The check states are copied into fields before the dialog opens. Both the main file
        ' (boxes 1 to 7) and the companion (boxes 8 to 10) write these fields rather than the
        ' controls.
        PGVGflavck1 = ckbx_0_1.CheckState
        PGVGflavck2 = ckbx_0_2.CheckState
        PGVGflavck3 = ckbx_0_3.CheckState
        PGVGflavck4 = ckbx_0_4.CheckState
        PGVGflavck5 = ckbx_0_5.CheckState
        PGVGflavck6 = ckbx_0_6.CheckState
        PGVGflavck7 = ckbx_0_7.CheckState
        PGVGflavck8 = ckbx_0_8.CheckState
        PGVGflavck9 = ckbx_0_9.CheckState
        PGVGflavck10 = ckbx_0_10.CheckState

        saveFileDialog1.Filter = "rec files (*.rec)|*.rec"
        saveFileDialog1.FilterIndex = 2
        saveFileDialog1.RestoreDirectory = True
        ' lbFileName holds only the file name without its folder, so the dialog suggests the last
        ' saved or opened name.
        saveFileDialog1.FileName = lbFileName.Text
        Dim index As Integer

        ' On Cancel nothing is written, and neither file nor the shown name changes.
        If (saveFileDialog1.ShowDialog() = DialogResult.OK) Then

            ' SaveFileDialog.OpenFile creates the chosen file or overwrites an existing one.
            myStream = saveFileDialog1.OpenFile()

            Using sw As New System.IO.StreamWriter(myStream)

                sw.WriteLine(txtNicBase.Text)
                sw.WriteLine(txtTargetNic.Text)
                sw.WriteLine(txtAmount.Text)
                sw.WriteLine(txtWater.Text)      '4
                sw.WriteLine(txtFlavor1.Text)
                sw.WriteLine(txtFlavor2.Text)
                sw.WriteLine(txtFlavor3.Text)
                sw.WriteLine(txtFlavor4.Text)
                sw.WriteLine(txtFlavor5.Text)  '9

                sw.WriteLine(txtFlav1Label.Text)
                sw.WriteLine(txtFlav2Label.Text)
                sw.WriteLine(txtFlav3Label.Text)
                sw.WriteLine(txtFlav4Label.Text)
                sw.WriteLine(txtFlav5Label.Text)     '14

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
                sw.WriteLine(PGVGflavck1)
                sw.WriteLine(PGVGflavck2)
                sw.WriteLine(PGVGflavck3)
                sw.WriteLine(PGVGflavck4)
                sw.WriteLine(PGVGflavck5)

                sw.WriteLine(txtFlavor6.Text)
                sw.WriteLine(txtFlav6Label.Text)
                sw.WriteLine(txtPG_Flav6.Text)
                sw.WriteLine(txtVG_Flav6.Text)
                sw.WriteLine(PGVGflavck6)

                sw.WriteLine(txtFlavor7.Text)
                sw.WriteLine(txtFlav7Label.Text)
                sw.WriteLine(txtPG_Flav7.Text)
                sw.WriteLine(txtVG_Flav7.Text)
                sw.WriteLine(PGVGflavck7)

                sw.Write(CommentBox.Text)


                ' The Using block would also dispose the writer. The explicit Close only ends
                ' output earlier.
                sw.Close()


            End Using
            ' Closes the stream returned by the dialog as well as the writer built on it.
            If myStream IsNot Nothing Then
                myStream.Close()
            End If
        Else
            Exit Sub
        End If

        ' FileName is the full path, which is needed both for the shown name and for the companion
        ' path.
        whole_name = saveFileDialog1.FileName

        ' Strips the directory from the path for the name shown. For example, "C:\mixes\lemon.rec"
        ' gives "lemon.rec". With no backslash, -1 + 1 = 0 keeps the whole string.
        index = whole_name.LastIndexOf("\")

        fileName = whole_name.Substring(index + 1)

        lbFileName.Text = fileName


        ' The companion path is the whole name plus "2", such as "C:\mixes\lemon.rec2", next to the
        ' .rec file. Open looks it up the same way.
        Using sw2 As New System.IO.StreamWriter(whole_name & "2")

            ' The companion holds 20 lines. They are the values, labels, PG and VG for flavors 8
            ' to 10 (three lines per field), their three check states, then the nicotine, PG, VG,
            ' water and flavor gram fields.
            sw2.WriteLine(txtFlavor8.Text)
            sw2.WriteLine(txtFlavor9.Text)
            sw2.WriteLine(txtFlavor10.Text)

            sw2.WriteLine(txtFlav8Label.Text)
            sw2.WriteLine(txtFlav9Label.Text)
            sw2.WriteLine(txtFlav10Label.Text)

            sw2.WriteLine(txtPG_Flav8.Text)
            sw2.WriteLine(txtPG_Flav9.Text)
            sw2.WriteLine(txtPG_Flav10.Text)

            sw2.WriteLine(txtVG_Flav8.Text)
            sw2.WriteLine(txtVG_Flav9.Text)
            sw2.WriteLine(txtVG_Flav10.Text)

            sw2.WriteLine(PGVGflavck8)
            sw2.WriteLine(PGVGflavck9)
            sw2.WriteLine(PGVGflavck10)

            ' The gram values come from fields, not controls, so they are saved exactly as last
            ' set elsewhere in the form.
            sw2.WriteLine(NicGrams)
            sw2.WriteLine(PgGrams)
            sw2.WriteLine(VgGrams)
            sw2.WriteLine(WaterGrams)
            sw2.WriteLine(FlavGrams)


            sw2.Close()


        End Using


    End Sub

    ''' <summary>
    ''' Loads a recipe by reading lines in the same order Save writes them. Every ReadLine must stay
    ''' paired with the matching WriteLine.
    ''' </summary>
    Private Sub OpenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click

        Dim myStream As System.IO.Stream
        Dim openFileDialog1 As New OpenFileDialog()
        Dim Index As Integer
        Dim WholeName As String
        Dim fileName As String

        openFileDialog1.Filter = "rec files (*.rec)|*.rec"
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True

        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then

            ' Clears every check box once a file is chosen. Boxes 8 to 10 are only set again if the
            ' companion file exists, so without one they stay unchecked.
            ckbx_0_1.CheckState = CheckState.Unchecked
            ckbx_0_2.CheckState = CheckState.Unchecked
            ckbx_0_3.CheckState = CheckState.Unchecked
            ckbx_0_4.CheckState = CheckState.Unchecked
            ckbx_0_5.CheckState = CheckState.Unchecked
            ckbx_0_6.CheckState = CheckState.Unchecked
            ckbx_0_7.CheckState = CheckState.Unchecked
            ckbx_0_8.CheckState = CheckState.Unchecked
            ckbx_0_9.CheckState = CheckState.Unchecked
            ckbx_0_10.CheckState = CheckState.Unchecked
            ckPG1.CheckState = CheckState.Unchecked
            ckVG1.CheckState = CheckState.Unchecked

            ' The main file is opened through the dialog, and the companion is opened later by
            ' path.
            myStream = openFileDialog1.OpenFile()

            Using sr As New System.IO.StreamReader(myStream)
                txtNicBase.Text = sr.ReadLine
                txtTargetNic.Text = sr.ReadLine
                txtAmount.Text = sr.ReadLine          '3
                txtWater.Text = sr.ReadLine            '4
                txtFlavor1.Text = sr.ReadLine
                txtFlavor2.Text = sr.ReadLine
                txtFlavor3.Text = sr.ReadLine
                txtFlavor4.Text = sr.ReadLine
                txtFlavor5.Text = sr.ReadLine          '9
                txtFlav1Label.Text = sr.ReadLine
                txtFlav2Label.Text = sr.ReadLine
                txtFlav3Label.Text = sr.ReadLine
                txtFlav4Label.Text = sr.ReadLine
                txtFlav5Label.Text = sr.ReadLine        '14

                txtPG_Ratio.Text = sr.ReadLine
                txtVG_Ratio.Text = sr.ReadLine
                ' A String line is assigned to a CheckState here, which compiles only with Option
                ' Strict Off. A line that cannot convert to the enum raises an exception partway
                ' through the load.
                ckPG1.CheckState = sr.ReadLine
                ckVG1.CheckState = sr.ReadLine
                txtPG_Ratio_Base.Text = sr.ReadLine
                txtVG_Ratio_Base.Text = sr.ReadLine
                txtPG_Flav1.Text = sr.ReadLine
                txtPG_Flav2.Text = sr.ReadLine
                txtPG_Flav3.Text = sr.ReadLine
                txtPG_Flav4.Text = sr.ReadLine
                txtPG_Flav5.Text = sr.ReadLine
                txtVG_Flav1.Text = sr.ReadLine
                txtVG_Flav2.Text = sr.ReadLine
                txtVG_Flav3.Text = sr.ReadLine
                txtVG_Flav4.Text = sr.ReadLine
                txtVG_Flav5.Text = sr.ReadLine
                txtDrops.Text = sr.ReadLine
                ckbx_0_1.CheckState = sr.ReadLine
                ckbx_0_2.CheckState = sr.ReadLine
                ckbx_0_3.CheckState = sr.ReadLine
                ckbx_0_4.CheckState = sr.ReadLine
                ckbx_0_5.CheckState = sr.ReadLine

                txtFlavor6.Text = sr.ReadLine
                txtFlav6Label.Text = sr.ReadLine
                txtPG_Flav6.Text = sr.ReadLine
                txtVG_Flav6.Text = sr.ReadLine
                ckbx_0_6.CheckState = sr.ReadLine

                txtFlavor7.Text = sr.ReadLine
                txtFlav7Label.Text = sr.ReadLine
                txtPG_Flav7.Text = sr.ReadLine
                txtVG_Flav7.Text = sr.ReadLine
                ckbx_0_7.CheckState = sr.ReadLine

                ' ReadToEnd takes every remaining line, so a multi-line comment comes back whole.
                ' If a file ends early, ReadLine returns Nothing, and the text boxes before this
                ' point are left empty.
                CommentBox.Text = sr.ReadToEnd

                sr.Close()

            End Using
            If myStream IsNot Nothing Then
                myStream.Close()
            End If


        Else
            ' A cancelled dialog leaves the recipe as it was.
            Exit Sub
        End If

        ' The name shown is the file name alone. The companion file is the whole name plus "2".
        WholeName = openFileDialog1.FileName

        Index = WholeName.LastIndexOf("\")

        fileName = WholeName.Substring(Index + 1)

        lbFileName.Text = fileName

        ' Without a companion file, the text boxes for flavors 8 to 10 and the gram fields keep
        ' whatever values they held before this load. Only the check boxes for 8 to 10 were
        ' cleared.
        If My.Computer.FileSystem.FileExists(WholeName & "2") Then

            Using fileReader As System.IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(WholeName & "2")

                txtFlavor8.Text = fileReader.ReadLine
                txtFlavor9.Text = fileReader.ReadLine
                txtFlavor10.Text = fileReader.ReadLine

                txtFlav8Label.Text = fileReader.ReadLine
                txtFlav9Label.Text = fileReader.ReadLine
                txtFlav10Label.Text = fileReader.ReadLine

                txtPG_Flav8.Text = fileReader.ReadLine
                txtPG_Flav9.Text = fileReader.ReadLine
                txtPG_Flav10.Text = fileReader.ReadLine

                txtVG_Flav8.Text = fileReader.ReadLine
                txtVG_Flav9.Text = fileReader.ReadLine
                txtVG_Flav10.Text = fileReader.ReadLine

                ckbx_0_8.CheckState = fileReader.ReadLine
                ckbx_0_9.CheckState = fileReader.ReadLine
                ckbx_0_10.CheckState = fileReader.ReadLine

                ' The gram fields take the raw line text, in the order Save wrote them.
                NicGrams = fileReader.ReadLine
                PgGrams = fileReader.ReadLine
                VgGrams = fileReader.ReadLine
                WaterGrams = fileReader.ReadLine
                FlavGrams = fileReader.ReadLine

                fileReader.Close()
            End Using

        End If

        ' Raises Button1's Click handler so that it runs on the freshly loaded values. This
        ' happens only after a file was chosen, because Cancel exits earlier.
        Button1.PerformClick()

    End Sub



#End Region

    Private Sub ReadMeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem.Click
        ' Shows Dialog_Warning modally, owned by this form.
        Dialog_Warning.ShowDialog(Me)
    End Sub

    Private Sub ReadMeToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReadMeToolStripMenuItem1.Click

        ' The relative file name is resolved by Notepad against the current working directory,
        ' which need not be the program's own folder.
        Process.Start("Notepad.Exe", "eJuice_Mixes.txt")

    End Sub


    Private Sub GroupBox6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox6.Enter

    End Sub



End Class
