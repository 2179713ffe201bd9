Imports eJuice_Me_Up.My

''' <summary>
''' Each test opens a helper window from the main window's menu or buttons, drives its controls,
''' then checks both the window and what it writes back.
''' </summary>
Public Class HelperWindowTests

    <Fact>
    Public Sub GramsSetChangesTheGramsColumnAndCancelLeavesIt()
        Dim f = StartMain()
        Try
            ' OK stores Val("2") in the shared PgGrams and recalculates, so the grams column
            ' becomes PG ml × 2, rounded to two places.
            f.GramsSetToolStripMenuItem.PerformClick()
            MyProject.Forms.Grams.txtPgGrams.Text = "2"
            MyProject.Forms.Grams.OK_Button.PerformClick()
            Assert.Equal(Math.Round(Val(f.lbPG_ml.Text) * 2, 2).ToString(), f.lbPgGrams.Text)

            f.GramsSetToolStripMenuItem.PerformClick()
            ' The reopened window shows 2 because its Load handler reads the module field, not the
            ' old text box.
            Assert.Equal("2", MyProject.Forms.Grams.txtPgGrams.Text)
            MyProject.Forms.Grams.txtPgGrams.Text = "5"
            ' Cancel only closes, so the 5 is never stored and the recalculation below still uses
            ' 2.
            MyProject.Forms.Grams.Cancel_Button.PerformClick()
            f.Button1.PerformClick()
            Assert.Equal(Math.Round(Val(f.lbPG_ml.Text) * 2, 2).ToString(), f.lbPgGrams.Text)
        Finally
            ' Module fields outlive the test, so PgGrams goes back to its declared 1.036 for the
            ' other tests.
            eJuice_Me_Up.Module1.PgGrams = 1.036
        End Try
    End Sub

    <Fact>
    Public Sub NicMixGivesTheStrongBaseAndThePGVGToAdd()
        Dim f = StartMain()
        Dim base As String = Nothing, pgvg As String = Nothing
        ' The callback is set up before the click that opens the window; its results are read
        ' after the click returns.
        WhenOpened(Sub(d)
                       Dim n = CType(d, eJuice_Me_Up.Nicotine)
                       n.txtNicStrong.Text = "100"
                       n.txtNicWanted.Text = "24"
                       n.txtNicAmount.Text = "50"
                       n.btnCalc.PerformClick()
                       base = n.lbBase_ml.Text
                       pgvg = n.lbPGVG_ml.Text
                       n.btnExit.PerformClick()
                   End Sub)
        f.Button3.PerformClick()
        ' 50 ml × 24 / 100 = 12 ml of strong base, and 50 − 12 = 38 ml of PG/VG.
        Assert.Equal("12", base)
        Assert.Equal("38", pgvg)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProductAndVersion()
        Dim f = StartMain()
        Dim shown As String = Nothing
        WhenOpened(Sub(d)
                       Dim a = CType(d, eJuice_Me_Up.AboutBox1)
                       shown = a.LabelProductName.Text & " / " & a.LabelVersion.Text
                       a.OKButton.PerformClick()
                   End Sub)
        f.AboutToolStripMenuItem1.PerformClick()
        Dim asm = GetType(eJuice_Me_Up.Form1).Assembly.GetName()
        ' The expected text is the product name, a slash, then "Version " and the assembly
        ' version.
        Assert.Equal("eJuice Me Up / Version " & asm.Version.ToString(), shown)
    End Sub

    <Fact>
    Public Sub WarningOpensWithItsText()
        Dim f = StartMain()
        Dim text As String = Nothing
        WhenOpened(Sub(d)
                       text = CType(d, eJuice_Me_Up.Dialog_Warning).RichTextBox1.Text
                       Press(d, "OK")
                   End Sub)
        f.ReadMeToolStripMenuItem.PerformClick()
        Assert.Contains("children", text)
        Assert.Contains("gloves", text)
    End Sub

    <Fact>
    Public Sub PVTuningWorksOutWattsAndAmpsAndResets()
        Dim f = StartMain()
        f.PVTuningToolStripMenuItem.PerformClick()
        Dim pv = MyProject.Forms.PV_Tune
        pv.txtVolts.Text = "4"
        pv.txtOhms.Text = "2"
        pv.btnCalc.PerformClick()
        ' 4 V over 2 Ω: watts 4² / 2 = 8 and amps 4 / 2 = 2.
        Assert.Equal("8 2", pv.txtWatts.Text & " " & pv.txtAmps.Text)
        pv.btnReset.PerformClick()
        Assert.Equal("0 0 0 0", String.Join(" ", pv.txtWatts.Text, pv.txtVolts.Text, pv.txtOhms.Text, pv.txtAmps.Text))
        pv.txtWatts.Text = "8 W"
        pv.txtOhms.Text = ".5"
        pv.btnCalc.PerformClick()
        ' With watts and ohms given, volts are √(8 × 0.5) = 2 and amps 2 / 0.5 = 4; "8 W" is kept
        ' as typed and ".5" comes back as "0.5".
        Assert.Equal("8 W 2 0.5 4", String.Join(" ", pv.txtWatts.Text, pv.txtVolts.Text, pv.txtOhms.Text, pv.txtAmps.Text))
        pv.Close()
    End Sub

    <Fact>
    Public Sub FlavorPercentageSplitsTheShareAndFillsTheMainWindow()
        Dim f = StartMain()
        f.FlavorPercentageToolStripMenuItem2.PerformClick()
        Dim fp = MyProject.Forms.FlavPercent
        fp.txtFlavOfAmt.Text = "20"
        fp.txtFlav1_percent.Text = "50"
        fp.txtFlav2_percent.Text = "50"
        fp.txtFlav3_percent.Text = ""
        fp.OK_Button.PerformClick()
        ' A 20% share split 50/50 gives 10 and 10; the empty third counts as 0, and the total is
        ' 100.
        Assert.Equal("10 10 0 100", String.Join(" ", fp.lbFlav1_Breakdown.Text, fp.lbFlav2_Breakdown.Text, fp.lbFlav3_Breakdown.Text, fp.lbTotalPercent.Text))
        fp.Button1.PerformClick()
        ' The window's Button1 copies the breakdowns into the first two flavour boxes of the main
        ' window.
        Assert.Equal("10 10", f.txtFlavor1.Text & " " & f.txtFlavor2.Text)
        fp.txtFlavOfAmt.Text = ""
        fp.OK_Button.PerformClick()
        Assert.Equal("0 0", fp.lbFlav1_Breakdown.Text & " " & fp.lbFlav2_Breakdown.Text)
        fp.Close()
    End Sub

    <Fact>
    Public Sub NotesAndReadMeItemsStartNotepadWithTheirFile()
        Dim f = StartMain()
        Dim bin As String = Path.Combine(Environment.CurrentDirectory, "bin")
        Dim log As String = Path.Combine(bin, "log")
        Directory.CreateDirectory(bin)
        ' The script is named Notepad.Exe so the program's Notepad start finds it; it logs "[arg]"
        ' only when there is no argument or the argument is an existing file.
        File.WriteAllText(Path.Combine(bin, "Notepad.Exe"), "#!/bin/sh" & vbLf & "[ -z ""$1"" ] || [ -f ""$1"" ] && echo ""[$1]"" >> " & log & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(bin, "Notepad.Exe")).WaitForExit()
        Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
        ' Putting bin first in PATH, with the Unix ":" separator, makes it win over any real
        ' program of that name.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
        Try
            f.NotesToolStripMenuItem1.PerformClick()
            f.ReadMeToolStripMenuItem1.PerformClick()
            f.FlavorPercentageToolStripMenuItem1.PerformClick()
            ' The three processes run on their own, so the log is polled up to 100 × 100 ms for
            ' all three lines.
            For i As Integer = 1 To 100
                If File.Exists(log) AndAlso File.ReadAllLines(log).Length = 3 Then Exit For
                Threading.Thread.Sleep(100)
            Next
            ' Sorted ordinally, since the processes can finish in any order; "[]" is the start
            ' with no file argument.
            Assert.Equal({"[Flavor_Percentage.txt]", "[]", "[eJuice_Mixes.txt]"}, File.ReadAllLines(log).OrderBy(Function(l) l, StringComparer.Ordinal))
        Finally
            Environment.SetEnvironmentVariable("PATH", oldPath)
        End Try
    End Sub

End Class
