Imports System.Diagnostics

''' <summary>
''' Tests of the main window: saving and reopening recipes, the default file, the exit questions,
''' the linked PG/VG boxes and input focus.
''' </summary>
Public Class MainWindowTests

    <Fact>
    Public Sub SavedRecipeOpensInAFreshWindow()
        Dim f = StartMain()
        f.txtAmount.Text = "30"
        f.txtFlav1Label.Text = "Strawberry"
        f.txtFlavor1.Text = "8"
        f.ckbx_0_3.Checked = True
        f.txtFlav9Label.Text = "Menthol"
        f.txtFlavor9.Text = "2"
        f.ckbx_0_9.Checked = True
        f.CommentBox.Text = "steep a week" & vbCrLf & "shake daily"
        Dim comment As String = f.CommentBox.Text
        ' The file dialog's ShowDialog blocks the click, so the answer must be set up before it.
        WhenOpened(Sub(d) ChooseFile(d, Path.GetFullPath("berry.rec")))
        f.SaveToolStripMenuItem.PerformClick()
        ' Saving also writes a companion file named after the first with "2" added.
        Assert.True(File.Exists("berry.rec2"))

        Dim g = Restart()
        WhenOpened(Sub(d) ChooseFile(d, Path.GetFullPath("berry.rec")))
        g.OpenToolStripMenuItem.PerformClick()
        Assert.EndsWith("berry.rec", g.lbFileName.Text)
        Assert.Equal("30", g.txtAmount.Text)
        Assert.Equal("Strawberry", g.txtFlav1Label.Text)
        Assert.Equal("8", g.txtFlavor1.Text)
        Assert.True(g.ckbx_0_3.Checked)
        ' A checked 0/0 box forces both its PG and VG fields to 0, so PG 0 shows the box state
        ' came back and re-applied its rule.
        Assert.Equal("0", g.txtPG_Flav3.Text)
        Assert.Equal("Menthol", g.txtFlav9Label.Text)
        Assert.Equal("2", g.txtFlavor9.Text)
        Assert.True(g.ckbx_0_9.Checked)
        Assert.False(g.ckbx_0_8.Checked)
        ' The comment holds a line break, so the round trip must keep a value that spans two
        ' lines.
        Assert.Equal(comment, g.CommentBox.Text)
        ' 30 ml × 8% = 2.4 ml, so the reopened window has also recalculated.
        Assert.Equal("2.4", g.lbFlavor1_ml.Text)
    End Sub

    <Fact>
    Public Sub SaveAsDefaultIsWhatTheNextStartLoads()
        Dim f = StartMain()
        f.txtTargetNic.Text = "6"
        f.ckbx_0_2.Checked = True
        f.txtFlav10Label.Text = "Cooling"
        f.ckbx_0_10.Checked = True
        WhenOpened(Sub(d)
                       ' Default.dft already exists here, and SaveFileDialog asks before
                       ' overwriting by default, so a second callback accepts that question.
                       WhenOpened(Sub(box) box.AcceptButton.PerformClick())
                       ChooseFile(d, Path.GetFullPath("Default.dft"))
                   End Sub)
        f.SaveAsDefaultToolStripMenuItem.PerformClick()
        ' SaveAsDefault writes flavours 8 to 10, their check states and the gram values to
        ' Default.dft plus "2".
        Assert.True(File.Exists("Default.dft2"))

        Dim g = Restart()
        Assert.Equal("6", g.txtTargetNic.Text)
        Assert.True(g.ckbx_0_2.Checked)
        Assert.Equal("0", g.txtPG_Flav2.Text)
        Assert.Equal("Cooling", g.txtFlav10Label.Text)
        Assert.True(g.ckbx_0_10.Checked)
        ' Box 9 must stay unchecked, so the three check states in the second file are read in
        ' order and not shifted.
        Assert.False(g.ckbx_0_9.Checked)
    End Sub

    <Fact>
    Public Sub LoadDefaultResetsTheBoxesThenLoadsTheChosenFile()
        Dim f = StartMain()
        f.txtAmount.Text = "55"
        f.txtFlav1Label.Text = "Lime"
        f.txtPG_Flav8.Text = "20"
        WhenOpened(Sub(d) Press(d, "Cancel"))
        ' With Cancel the boxes are still reset: amount 10, empty labels, and PG 100 from the
        ' unchecked 0/0 rule.
        f.Button5.PerformClick()
        Assert.Equal("10", f.txtAmount.Text)
        Assert.Equal("", f.txtFlav1Label.Text)
        Assert.Equal("100", f.txtPG_Flav8.Text)

        Dim lines As String() = File.ReadAllLines("Default.dft")
        lines(2) = "25"
        lines(9) = "Peach"
        File.WriteAllLines("peach.dft", lines)
        WhenOpened(Sub(d) ChooseFile(d, Path.GetFullPath("peach.dft")))
        f.Button5.PerformClick()
        Assert.EndsWith("peach.dft", f.lbFileName.Text)
        Assert.Equal("25", f.txtAmount.Text)
        Assert.Equal("Peach", f.txtFlav1Label.Text)
        ' 25 ml × 12 / 100 = 3 ml of nicotine, so the loaded file was recalculated.
        Assert.Equal("3", f.lbNic_ml.Text)
    End Sub

    ''' <summary>
    ''' Runs the child process (Ui.Main) with these arguments in the folder and checks what it
    ''' printed and its exit code.
    ''' </summary>
    Private Shared Sub RunChild(ByVal dir As String, ByVal args As String, ByVal code As Integer, ByVal output As String)
        ' Starts this test assembly under mono, so the child runs the program with scripted
        ' answers in its own folder.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDir, "eJuiceMeUp.Tests.exe") & """ " & args) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = dir}
        Using p As Process = Process.Start(info)
            ' Output is read while the child runs, so a full output pipe cannot stop it from
            ' ending.
            Dim printed = p.StandardOutput.ReadToEndAsync()
            Dim ended As Boolean = p.WaitForExit(30000)
            ' After 30 s the child is killed so a hung dialog cannot stall the run; the assert
            ' then fails the test.
            If Not ended Then p.Kill()
            Assert.True(ended, "the child process did not end")
            Assert.Equal(output, printed.Result)
            Assert.Equal(code, p.ExitCode)
        End Using
    End Sub

    ''' <summary>
    ''' Each argument string is the answers the child gives in turn; Exit No ends with code 0 and
    ''' prints nothing, while any Cancel keeps the program and ends with 3 and "True".
    ''' </summary>
    <Theory>
    <InlineData("Exit No", 0, "")>
    <InlineData("Exit Cancel", 3, "True")>
    <InlineData("Exit Yes Cancel", 3, "True")>
    <InlineData("Menu Yes Cancel", 3, "True")>
    <InlineData("Close Yes Cancel", 3, "True")>
    Public Sub ExitAnsweredNoEndsTheProgramAndCancelKeepsIt(ByVal args As String, ByVal code As Integer, ByVal output As String)
        Dim dir As String = NewWorkDir()
        RunChild(dir, args, code, output)
        ' No file ending in "2" means none of these answer sequences saved a recipe.
        Assert.Empty(Directory.GetFiles(dir, "*2"))
    End Sub

    <Fact>
    Public Sub SavedOnCloseUnderTheOfferedNameIsWhatTheNextStartLoads()
        Dim dir As String = NewWorkDir()
        ' Answering Yes on close and choosing Default.dft with OK saves under the offered name and
        ' ends with code 0.
        RunChild(dir, "Close Yes " & Path.Combine(dir, "Default.dft") & " OK", 0, "")
        Assert.True(File.Exists(Path.Combine(dir, "Default.dft2")))
        ' The next start reads Default.dft from the current directory, so it must point at the
        ' folder just written.
        Environment.CurrentDirectory = dir
        Dim g = Restart()
        Assert.Equal("", g.txtFlav6Label.Text)
        Assert.Equal("100", g.txtPG_Flav6.Text)
        ' 1.2 ml of nicotine × 1.01 = 1.21 g, so the saved gram values came back.
        Assert.Equal("1.21", g.lbNicGrams.Text)
    End Sub

    <Fact>
    Public Sub CancelledSaveAndOpenLeaveTheRecipeAsItIs()
        Dim f = StartMain()
        f.ckbx_0_3.Checked = True
        f.ckPG1.Checked = True
        WhenOpened(Sub(d) Press(d, "Cancel"))
        f.SaveToolStripMenuItem.PerformClick()
        WhenOpened(Sub(d) Press(d, "Cancel"))
        f.OpenToolStripMenuItem.PerformClick()
        ' Both dialogs were cancelled, so the check states and the shown file name must be
        ' unchanged.
        Assert.True(f.ckbx_0_3.Checked And f.ckPG1.Checked)
        Assert.Equal("Default.dft", f.lbFileName.Text)
        ' No "*2" file means the cancelled save wrote neither file.
        Assert.Empty(Directory.GetFiles(".", "*2"))
    End Sub

    <Fact>
    Public Sub PGVGPairsStayAt100AndAnEmptiedBoxIsZero()
        Dim f = StartMain()
        f.txtPG_Ratio.Text = "30"
        ' Each PG/VG pair is kept at 100: 30 in one box sets 70 in the other.
        Assert.Equal("70", f.txtVG_Ratio.Text)
        f.txtVG_Ratio_Base.Text = ""
        ' An emptied box becomes "0" and its partner 100.
        Assert.Equal("0", f.txtVG_Ratio_Base.Text)
        Assert.Equal("100", f.txtPG_Ratio_Base.Text)
        f.txtVG_Flav4.Text = "25"
        Assert.Equal("75", f.txtPG_Flav4.Text)
        f.txtPG_Flav7.Text = ""
        Assert.Equal("0", f.txtPG_Flav7.Text)
        Assert.Equal("100", f.txtVG_Flav7.Text)
        f.txtPG_Flav2.Text = "-"
        f.txtPG_Ratio.Text = "x"
        ' Text that is not a number, such as "-" or "x", is taken as 0, so the partner becomes
        ' 100.
        Assert.Equal("0 100 0 100", String.Join(" ", f.txtPG_Flav2.Text, f.txtVG_Flav2.Text, f.txtPG_Ratio.Text, f.txtVG_Ratio.Text))
        f.txtVG_Flav5.Text = "0.1"
        ' Decimals are kept: 100 − 0.1 = 99.9.
        Assert.Equal("99.9 0.1", f.txtPG_Flav5.Text & " " & f.txtVG_Flav5.Text)
    End Sub

    <Fact>
    Public Sub MaxPGAndMaxVGAreNeverCheckedTogether()
        Dim f = StartMain()
        f.ckPG1.Checked = True
        f.ckVG1.Checked = True
        ' Checking max VG unchecks max PG, so at most one of the two is checked.
        Assert.Equal("False True", f.ckPG1.Checked & " " & f.ckVG1.Checked)
        f.Button1.PerformClick()
        ' With max VG, all of the 10 − 1.2 ml left after nicotine goes to VG and none to PG.
        Assert.Equal("0 8.8", f.lbPG_ml.Text & " " & f.lbVG_ml.Text)
        f.ckPG1.Checked = True
        Assert.Equal("True False", f.ckPG1.Checked & " " & f.ckVG1.Checked)
        f.Button1.PerformClick()
        Assert.Equal("8.8 0", f.lbPG_ml.Text & " " & f.lbVG_ml.Text)
    End Sub

    <Fact>
    Public Sub AFocusedInputBoxHasItsWholeTextSelected()
        Dim f = StartMain()
        For Each box In {f.txtAmount, f.txtDrops, f.txtFlavor8}
            ' The selection is cleared first, so the assert shows that the focus itself selected
            ' the whole text.
            box.Select(0, 0)
            box.Focus()
            Assert.Equal(box.Text.Length, box.SelectionLength)
        Next
    End Sub

End Class
