' Loads and saves a mixing recipe held in the form's text boxes and checkboxes, using plain-text
' files with one value per line. At launch the Load handler reads Default.dft and an optional
' companion file named with a trailing "2" into the controls, then clicks Button1. On close, the
' user is asked whether to save, and the same fields are written back to a chosen file and its
' companion. The only shared format is line order: the main file holds the base, target, amount,
' water, ratios and flavours 1 to 7, ending with the comment text, while the companion holds
' flavours 8 to 10 and five gram totals. Adding or moving a field means changing the reader and
' the writers identically; the PGVGflavck fields carry the checkbox states into the writers.
Imports System.IO
Imports System.Threading
Imports System.Globalization

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every close attempt. Yes saves and then ends the program, No ends it without saving,
    ''' and Cancel, or cancelling the save dialog, keeps the form open.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' With MsgBoxStyle.YesNoCancel, closing the box with its title-bar X returns Cancel, so
        ' dismissing the prompt also leaves the form open.
        Dim Box As MsgBoxResult = MsgBox("        Save Before Exit?", MsgBoxStyle.YesNoCancel, "Save / Exit / Cancel")
        ' End stops the whole program immediately, so nothing after this runs and the close is
        ' never cancelled on this branch.
        If Box = MsgBoxResult.No Then
            End
        ElseIf Box = MsgBoxResult.Yes Then
            Dim myStream As Stream
            Dim saveFileDialog1 As New SaveFileDialog()

            ' The checkbox states are copied into these fields right before writing, so the save
            ' records what is on screen now rather than the states copied at launch.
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

            saveFileDialog1.Filter = _
                "rec files (*.rec)|*.rec"
            saveFileDialog1.FilterIndex = 2
            saveFileDialog1.RestoreDirectory = True
            ' Prefills the dialog with the name shown in lbFileName, which is "Default.dft" right
            ' after launch and the last saved name after a save.
            saveFileDialog1.FileName = lbFileName.Text

            ' Any dialog result other than OK goes to the Else branch below.
            If saveFileDialog1.ShowDialog() = DialogResult.OK Then
                ' OpenFile opens the chosen path for writing, creating the file if it doesn't
                ' exist.
                myStream = saveFileDialog1.OpenFile()
                Using tw As New StreamWriter(myStream)
                    ' These lines are written in exactly the order the launch reader consumes
                    ' them, one value per line, so each ReadLine there lands in the same control
                    ' this WriteLine takes from.
                    tw.WriteLine(txtNicBase.Text)
                    tw.WriteLine(txtTargetNic.Text)
                    tw.WriteLine(txtAmount.Text)
                    tw.WriteLine(txtWater.Text)
                    tw.WriteLine(txtFlavor1.Text)
                    tw.WriteLine(txtFlavor2.Text)
                    tw.WriteLine(txtFlavor3.Text)
                    tw.WriteLine(txtFlavor4.Text)
                    tw.WriteLine(txtFlavor5.Text)
                    tw.WriteLine(txtFlav1Label.Text)
                    tw.WriteLine(txtFlav2Label.Text)
                    tw.WriteLine(txtFlav3Label.Text)
                    tw.WriteLine(txtFlav4Label.Text)
                    tw.WriteLine(txtFlav5Label.Text)
                    tw.WriteLine(txtPG_Ratio.Text)
                    tw.WriteLine(txtVG_Ratio.Text)
                    ' The two check states are written as values and restored at launch by
                    ' assigning the line text to a CheckState, so these lines must stay text that
                    ' Visual Basic's implicit conversion turns back into a CheckState.
                    tw.WriteLine(ckPG1.CheckState)
                    tw.WriteLine(ckVG1.CheckState)
                    tw.WriteLine(txtPG_Ratio_Base.Text)
                    tw.WriteLine(txtVG_Ratio_Base.Text)
                    tw.WriteLine(txtPG_Flav1.Text)
                    tw.WriteLine(txtPG_Flav2.Text)
                    tw.WriteLine(txtPG_Flav3.Text)
                    tw.WriteLine(txtPG_Flav4.Text)
                    tw.WriteLine(txtPG_Flav5.Text)
                    tw.WriteLine(txtVG_Flav1.Text)
                    tw.WriteLine(txtVG_Flav2.Text)
                    tw.WriteLine(txtVG_Flav3.Text)
                    tw.WriteLine(txtVG_Flav4.Text)
                    tw.WriteLine(txtVG_Flav5.Text)
                    tw.WriteLine(txtDrops.Text)
                    ' The fields were filled from ckbx_0_1 to ckbx_0_5 just above, so these lines
                    ' hold the current checkbox states that the reader later assigns to those
                    ' boxes.
                    tw.WriteLine(PGVGflavck1)
                    tw.WriteLine(PGVGflavck2)
                    tw.WriteLine(PGVGflavck3)
                    tw.WriteLine(PGVGflavck4)
                    tw.WriteLine(PGVGflavck5)
                    tw.WriteLine(txtFlavor6.Text)
                    tw.WriteLine(txtFlav6Label.Text)
                    tw.WriteLine(txtPG_Flav6.Text)
                    tw.WriteLine(txtVG_Flav6.Text)
                    tw.WriteLine(PGVGflavck6)
                    tw.WriteLine(txtFlavor7.Text)
                    tw.WriteLine(txtFlav7Label.Text)
                    tw.WriteLine(txtPG_Flav7.Text)
                    tw.WriteLine(txtVG_Flav7.Text)
                    tw.WriteLine(PGVGflavck7)
                    ' Write rather than WriteLine, and last in the file, because the launch reader
                    ' takes the comment with ReadToEnd, so a comment that spans several lines
                    ' comes back whole.
                    tw.Write(CommentBox.Text)
                    ' Closing the writer flushes its buffered text into the file before the stream
                    ' is released.
                    tw.Close()
                End Using
                If myStream IsNot Nothing Then
                    myStream.Close()
                End If
            Else
                ' A cancelled save dialog keeps the form open, as Cancel does.
                e.Cancel = True
                Exit Sub
            End If

            ' Keeps the full path for the companion file, and shows only the part after the last
            ' backslash. For example, "C:\mixes\berry.rec" gives index 8 and "berry.rec". With no
            ' backslash, LastIndexOf returns -1, so Substring(0) keeps the whole name.
            Dim Fn As String = saveFileDialog1.FileName
            Dim index As Integer = Fn.LastIndexOf("\")
            Dim NewFn As String = Fn.Substring(index + 1)
            lbFileName.Text = NewFn


            ' Flavours 8 to 10 and the gram values go into a second file named after the first plus
            ' "2", e.g. "C:\mixes\berry.rec2", next to the first file.
            Using outputFile As New StreamWriter(Fn + "2")

                ' The companion order must match the launch reader: three amounts, three labels,
                ' three PG values, three VG values, three check states, then the five gram totals.
                ' The StreamWriter constructor replaces any existing file at that path.
                outputFile.WriteLine(txtFlavor8.Text)
                outputFile.WriteLine(txtFlavor9.Text)
                outputFile.WriteLine(txtFlavor10.Text)
                outputFile.WriteLine(txtFlav8Label.Text)
                outputFile.WriteLine(txtFlav9Label.Text)
                outputFile.WriteLine(txtFlav10Label.Text)
                outputFile.WriteLine(txtPG_Flav8.Text)
                outputFile.WriteLine(txtPG_Flav9.Text)
                outputFile.WriteLine(txtPG_Flav10.Text)
                outputFile.WriteLine(txtVG_Flav8.Text)
                outputFile.WriteLine(txtVG_Flav9.Text)
                outputFile.WriteLine(txtVG_Flav10.Text)
                outputFile.WriteLine(PGVGflavck8)
                outputFile.WriteLine(PGVGflavck9)
                outputFile.WriteLine(PGVGflavck10)
                ' The five gram totals come from fields rather than controls, so whatever values
                ' they last held are saved; the launch reader parses them back with Val.
                outputFile.WriteLine(NicGrams)
                outputFile.WriteLine(PgGrams)
                outputFile.WriteLine(VgGrams)
                outputFile.WriteLine(WaterGrams)
                outputFile.WriteLine(FlavGrams)

                outputFile.Close()
            End Using

            End
        ElseIf Box = MsgBoxResult.Cancel Then
            ' Cancelling the FormClosing event keeps the form and the program running with every
            ' field unchanged.
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Sets the culture, prepares tooltips, fills every control from Default.dft and its optional
    ''' companion, and finally clicks Button1. Because the form is filled before that click,
    ''' Button1's handler sees the loaded values.
    ''' </summary>
    Private Sub Form1_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        'Sets the culture to English to allow for sanity when calculating.


        Thread.CurrentThread.CurrentCulture = New CultureInfo("EN-US")


        ' A relative name, resolved against the process's current working directory rather than
        ' the program's own folder.
        Dim FileName As String = "Default.dft"
        ' One ToolTip component serves all the controls below; each SetToolTip call attaches text
        ' to a single control.
        Dim toolTip1 As New ToolTip()

        ' Set up the delays for the ToolTip.
        toolTip1.AutoPopDelay = 3000
        ' Delays are in milliseconds: a tip appears after half a second of hovering, hides after
        ' three seconds, and moving to another control shows its tip after 0.3 seconds.
        toolTip1.InitialDelay = 500
        toolTip1.ReshowDelay = 300
        ' Force the ToolTip text to be displayed whether or not the form is active.
        toolTip1.ShowAlways = True

        ' Set up the ToolTip text for the Object.
        toolTip1.SetToolTip(Label44, "Most Flavoring is 100% PG")
        ' Calling SetToolTip again for a control that already has text replaces that text, so each
        ' control shows only its last assignment.
        toolTip1.SetToolTip(Label46, "Most Flavoring is 100% PG")
        toolTip1.SetToolTip(Label18, "ml's are more accurate than drops")
        toolTip1.SetToolTip(txtDrops, "ml's are more accurate than drops")
        toolTip1.SetToolTip(txtPG_Flav1, "Most Flavoring is 100% PG")
        toolTip1.SetToolTip(txtVG_Flav1, "Most Flavoring is 100% PG")
        toolTip1.SetToolTip(txtPG_Ratio_Base, "What your UnFlavored Nic is")
        toolTip1.SetToolTip(txtVG_Ratio_Base, "What your UnFlavored Nic is")
        toolTip1.SetToolTip(txtPG_Ratio, "What you want your eJuice Ratio to be")
        toolTip1.SetToolTip(txtVG_Ratio, "What you want your eJuice Ratio to be")
        toolTip1.SetToolTip(txtNicBase, "Enter your unflavored Nic strength")
        toolTip1.SetToolTip(txtTargetNic, "What you want your recipe Nic strength to be")
        ''End ToolTips

        PGVGflavck1 = ckbx_0_1.CheckState
        ' Done before the file is read, so the fields hold the checkbox states from the form's
        ' initial setup, not the loaded ones. The close handler copies the boxes again before
        ' saving, so these copies never reach a file.
        PGVGflavck2 = ckbx_0_2.CheckState
        PGVGflavck3 = ckbx_0_3.CheckState
        PGVGflavck4 = ckbx_0_4.CheckState
        PGVGflavck5 = ckbx_0_5.CheckState
        PGVGflavck6 = ckbx_0_6.CheckState
        PGVGflavck7 = ckbx_0_7.CheckState
        PGVGflavck8 = ckbx_0_8.CheckState
        PGVGflavck9 = ckbx_0_9.CheckState
        PGVGflavck10 = ckbx_0_10.CheckState

        'Reads the default file at launch
        Using inputFile As New StreamReader(FileName)
            ' Each ReadLine takes the next line in order, so this sequence must match the line
            ' layout of the file, which is the one every recipe writer uses, so a recipe saved
            ' under this name loads here. Past the end of the file ReadLine returns Nothing.
            txtNicBase.Text = inputFile.ReadLine 'Line 1
            txtTargetNic.Text = inputFile.ReadLine 'Line 2

            txtAmount.Text = inputFile.ReadLine 'Line 3
            txtWater.Text = inputFile.ReadLine 'Line 4

            txtFlavor1.Text = inputFile.ReadLine 'Line 5
            txtFlavor2.Text = inputFile.ReadLine 'Line 6
            txtFlavor3.Text = inputFile.ReadLine 'Line 7
            txtFlavor4.Text = inputFile.ReadLine 'Line 8
            txtFlavor5.Text = inputFile.ReadLine 'Line 9
            txtFlav1Label.Text = inputFile.ReadLine 'Line 10
            txtFlav2Label.Text = inputFile.ReadLine 'Line 11
            txtFlav3Label.Text = inputFile.ReadLine 'Line 12
            txtFlav4Label.Text = inputFile.ReadLine 'Line 13
            txtFlav5Label.Text = inputFile.ReadLine 'Line 14
            txtPG_Ratio.Text = inputFile.ReadLine 'Line 15
            txtVG_Ratio.Text = inputFile.ReadLine 'Line 16
            ' The line's text becomes a CheckState through Visual Basic's implicit conversion, so
            ' it must be numeric text; other text makes the assignment throw at launch.
            ckPG1.CheckState = inputFile.ReadLine 'Line 17
            ckVG1.CheckState = inputFile.ReadLine 'Line 18
            txtPG_Ratio_Base.Text = inputFile.ReadLine 'Line 19
            txtVG_Ratio_Base.Text = inputFile.ReadLine 'Line 20
            txtPG_Flav1.Text = inputFile.ReadLine 'Line 21
            txtPG_Flav2.Text = inputFile.ReadLine 'Line 22
            txtPG_Flav3.Text = inputFile.ReadLine 'Line 23
            txtPG_Flav4.Text = inputFile.ReadLine 'Line 24
            txtPG_Flav5.Text = inputFile.ReadLine 'Line 25
            txtVG_Flav1.Text = inputFile.ReadLine 'Line 26
            txtVG_Flav2.Text = inputFile.ReadLine 'Line 27
            txtVG_Flav3.Text = inputFile.ReadLine 'Line 28
            txtVG_Flav4.Text = inputFile.ReadLine 'Line 29
            txtVG_Flav5.Text = inputFile.ReadLine 'Line 30
            txtDrops.Text = inputFile.ReadLine 'Line 31
            ' These boxes are set straight from the file while the PGVGflavck fields keep the
            ' values copied earlier, which the save handler refreshes.
            ckbx_0_1.CheckState = inputFile.ReadLine 'Line 32
            ckbx_0_2.CheckState = inputFile.ReadLine 'Line 33
            ckbx_0_3.CheckState = inputFile.ReadLine 'Line 34
            ckbx_0_4.CheckState = inputFile.ReadLine 'Line 35
            ckbx_0_5.CheckState = inputFile.ReadLine 'Line 36
            txtFlavor6.Text = inputFile.ReadLine 'Line 37
            txtFlav6Label.Text = inputFile.ReadLine 'Line 38
            txtPG_Flav6.Text = inputFile.ReadLine 'Line 39
            txtVG_Flav6.Text = inputFile.ReadLine 'Line 40
            ckbx_0_6.CheckState = inputFile.ReadLine 'Line 41
            txtFlavor7.Text = inputFile.ReadLine 'Line 42
            txtFlav7Label.Text = inputFile.ReadLine 'Line 43
            txtPG_Flav7.Text = inputFile.ReadLine 'Line 44
            txtVG_Flav7.Text = inputFile.ReadLine 'Line 45
            ckbx_0_7.CheckState = inputFile.ReadLine 'Line 46
            ' ReadToEnd takes everything after the 46 fixed lines, including line breaks, so the
            ' free comment must stay the last item in the file.
            CommentBox.Text = inputFile.ReadToEnd
            inputFile.Close()
        End Using

        ' The shown name is what the save dialog offers first when the program is closed.
        lbFileName.Text = FileName

        ' The companion is optional. When it's absent, flavours 8 to 10 keep their initial control
        ' values and the gram fields keep whatever they held.
        If My.Computer.FileSystem.FileExists(FileName + "2") = True Then
            Using inputFile2 As StreamReader = My.Computer.FileSystem.OpenTextFileReader(FileName + "2")
                txtFlavor8.Text = inputFile2.ReadLine
                txtFlavor9.Text = inputFile2.ReadLine
                txtFlavor10.Text = inputFile2.ReadLine
                txtFlav8Label.Text = inputFile2.ReadLine
                txtFlav9Label.Text = inputFile2.ReadLine
                txtFlav10Label.Text = inputFile2.ReadLine
                txtPG_Flav8.Text = inputFile2.ReadLine
                txtPG_Flav9.Text = inputFile2.ReadLine
                txtPG_Flav10.Text = inputFile2.ReadLine
                txtVG_Flav8.Text = inputFile2.ReadLine
                txtVG_Flav9.Text = inputFile2.ReadLine
                txtVG_Flav10.Text = inputFile2.ReadLine
                ' Assigns the checkboxes directly, as for flavours 1 to 7 above.
                ckbx_0_8.CheckState = inputFile2.ReadLine
                ckbx_0_9.CheckState = inputFile2.ReadLine
                ckbx_0_10.CheckState = inputFile2.ReadLine
                ' Val reads the leading number and ignores the current culture. For example,
                ' Val("12.5abc") gives 12.5 and an empty line gives 0, so a short or missing line
                ' sets the total to zero instead of failing.
                NicGrams = Val(inputFile2.ReadLine)
                PgGrams = Val(inputFile2.ReadLine)
                VgGrams = Val(inputFile2.ReadLine)
                WaterGrams = Val(inputFile2.ReadLine)
                FlavGrams = Val(inputFile2.ReadLine)
                inputFile2.Close()
            End Using
        End If

        ' PerformClick raises Button1's Click event as if the user had pressed it, running its
        ' handler once with the values just loaded.
        Button1.PerformClick()

    End Sub

    
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtTargetNic As System.Windows.Forms.TextBox
    Friend WithEvents txtNicBase As System.Windows.Forms.TextBox
    Friend WithEvents txtFlavor1 As System.Windows.Forms.TextBox
    Friend WithEvents txtFlavor2 As System.Windows.Forms.TextBox
    Friend WithEvents txtWater As System.Windows.Forms.TextBox
    Friend WithEvents txtAmount As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label

    ''' <summary>
    ''' Selecting the whole text on focus means the first keystroke replaces the old value instead
    ''' of appending to it. The same pattern repeats for each numeric box below.
    ''' </summary>
    Private Sub txtTargetNic_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTargetNic.Enter
        txtTargetNic.SelectionStart = 0
        txtTargetNic.SelectionLength = txtTargetNic.Text.Length
    End Sub

    ''' <summary>
    ''' Declared with EventArgs instead of MouseEventArgs; Visual Basic's relaxed delegate
    ''' conversion still lets Handles attach it, since MouseEventArgs derives from EventArgs.
    ''' </summary>
    Private Sub txtTargetNic_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTargetNic.MouseDown
        txtTargetNic.SelectionStart = 0
        txtTargetNic.SelectionLength = txtTargetNic.Text.Length
    End Sub

    Private Sub txtTargetNic_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtTargetNic.TextChanged

    End Sub

    ''' <summary>
    ''' Selects the whole nicotine base value on focus so typing overwrites it.
    ''' </summary>
    Private Sub txtNicBase_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNicBase.Enter
        txtNicBase.SelectionStart = 0
        txtNicBase.SelectionLength = txtNicBase.Text.Length
    End Sub

    Private Sub txtNicBase_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNicBase.MouseDown
        txtNicBase.SelectionStart = 0
        txtNicBase.SelectionLength = txtNicBase.Text.Length
    End Sub

    Private Sub txtNicBase_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtNicBase.TextChanged

    End Sub

    Private Sub txtWater_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWater.Enter
        txtWater.SelectionStart = 0
        txtWater.SelectionLength = txtWater.Text.Length
    End Sub

    Private Sub txtWater_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtWater.MouseDown
        txtWater.SelectionStart = 0
        txtWater.SelectionLength = txtWater.Text.Length
    End Sub

    Private Sub txtWater_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtWater.TextChanged

    End Sub

    ''' <summary>
    ''' Selects the whole amount on focus, so a new batch size can be typed directly over the old
    ''' one.
    ''' </summary>
    Private Sub txtAmount_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.Enter
        txtAmount.SelectionStart = 0
        txtAmount.SelectionLength = txtAmount.Text.Length
    End Sub

    Private Sub txtAmount_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtAmount.MouseDown
        txtAmount.SelectionStart = 0
        txtAmount.SelectionLength = txtAmount.Text.Length
    End Sub

    Private Sub txtAmount_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtAmount.TextChanged

    End Sub

    ''' <summary>
    ''' Flavour boxes use the same select-all behaviour on focus and on mouse press as the amount
    ''' and nicotine boxes.
    ''' </summary>
    Private Sub txtFlavor1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor1.Enter
        txtFlavor1.SelectionStart = 0
        txtFlavor1.SelectionLength = txtFlavor1.Text.Length
    End Sub

    Private Sub txtFlavor1_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor1.MouseDown
        txtFlavor1.SelectionStart = 0
        txtFlavor1.SelectionLength = txtFlavor1.Text.Length
    End Sub

    Private Sub txtFlavor1_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor1.TextChanged

    End Sub

    Private Sub txtFlavor2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor2.Enter
        txtFlavor2.SelectionStart = 0
        txtFlavor2.SelectionLength = txtFlavor2.Text.Length
    End Sub

    Private Sub txtFlavor2_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor2.MouseDown
        txtFlavor2.SelectionStart = 0
        txtFlavor2.SelectionLength = txtFlavor2.Text.Length
    End Sub

    Private Sub txtFlavor2_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor2.TextChanged

    End Sub

    Private Sub txtFlavor3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor3.Enter
        txtFlavor3.SelectionStart = 0
        txtFlavor3.SelectionLength = txtFlavor3.Text.Length
    End Sub

    Private Sub txtFlavor3_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor3.MouseDown
        txtFlavor3.SelectionStart = 0
        txtFlavor3.SelectionLength = txtFlavor3.Text.Length
    End Sub


    Private Sub txtFlavor3_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor3.TextChanged

    End Sub
    Private Sub txtFlavor4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor4.Enter
        txtFlavor4.SelectionStart = 0
        txtFlavor4.SelectionLength = txtFlavor4.Text.Length
    End Sub


    Private Sub txtFlavor4_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor4.MouseDown
        txtFlavor4.SelectionStart = 0
        txtFlavor4.SelectionLength = txtFlavor4.Text.Length
    End Sub

    Private Sub txtFlavor4_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor4.TextChanged

    End Sub

    Private Sub txtFlavor5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor5.Enter
        txtFlavor5.SelectionStart = 0
        txtFlavor5.SelectionLength = txtFlavor5.Text.Length
    End Sub

    Private Sub txtFlavor5_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor5.MouseDown
        txtFlavor5.SelectionStart = 0
        txtFlavor5.SelectionLength = txtFlavor5.Text.Length
    End Sub
    ''' <summary>
    ''' Flavours 8 to 10 follow the same select-all pattern even though their values are stored in
    ''' the companion file.
    ''' </summary>
    Private Sub txtFlavor8_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor8.Enter
        txtFlavor8.SelectionStart = 0
        txtFlavor8.SelectionLength = txtFlavor8.Text.Length
    End Sub

    Private Sub txtFlavor8_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor8.MouseDown
        txtFlavor8.SelectionStart = 0
        txtFlavor8.SelectionLength = txtFlavor8.Text.Length
    End Sub

    Private Sub txtFlavor8_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor8.TextChanged

    End Sub

    Private Sub txtFlavor9_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor9.Enter
        txtFlavor9.SelectionStart = 0
        txtFlavor9.SelectionLength = txtFlavor9.Text.Length
    End Sub

    Private Sub txtFlavor9_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor9.MouseDown
        txtFlavor9.SelectionStart = 0
        txtFlavor9.SelectionLength = txtFlavor9.Text.Length
    End Sub

    Private Sub txtFlavor9_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor9.TextChanged

    End Sub

    Private Sub txtFlavor10_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor10.Enter
        txtFlavor10.SelectionStart = 0
        txtFlavor10.SelectionLength = txtFlavor10.Text.Length
    End Sub

    Private Sub txtFlavor10_MouseDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFlavor10.MouseDown
        txtFlavor10.SelectionStart = 0
        txtFlavor10.SelectionLength = txtFlavor10.Text.Length
    End Sub

    Private Sub txtFlavor10_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtFlavor10.TextChanged

    End Sub


    ''' <summary>
    ''' WithEvents is what allows methods in this class to name the control in a Handles clause.
    ''' </summary>
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
End Class
