' Prints and launches helpers for a form whose text boxes hold mix inputs and whose labels hold
' computed amounts. There are two print paths. btnPrint sends PrintDocument1 to the printer picked
' in PrintDialog1, and its PrintPage handler redraws the current text of those controls at fixed
' page coordinates. btnPrintForm and the print-form menu item pass the dialog's settings to
' PrintForm1, which prints the form itself in landscape. Both paths and print setup share
' PrintDialog1; the remaining handlers start Notepad, open the updates page or show the about box.
Imports System
Imports System.Drawing
Imports System.Drawing.Printing.PrintDocument
Imports System.Drawing.Printing.PrintPageEventArgs
Imports System.Data.OleDb


Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Several of these labels supply text to PrintDocument1_PrintPage, and WithEvents lets
    ''' handlers bind to the controls through Handles clauses.
    ''' </summary>
    Friend WithEvents lbFlavor5_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor5_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor5_ml As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lbFileName As System.Windows.Forms.Label

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents btnPrintForm As System.Windows.Forms.Button
    ''' <summary>
    ''' PrintForm1 prints a picture of the form rather than drawn strings, and it only gets printer
    ''' settings from the print-form and print-setup handlers below.
    ''' </summary>
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents PrintFormToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Everything PrintDocument1 puts on paper comes from PrintDocument1_PrintPage; btnPrint_Click
    ''' is what starts it.
    ''' </summary>
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintSetupToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WebSiteRecipesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button5 As System.Windows.Forms.Button


 ''' <summary>
 ''' Starts Notepad with no file argument, and the form keeps running without waiting for it; the
 ''' returned Process object is discarded.
 ''' </summary>
 Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click


        System.Diagnostics.Process.Start("Notepad.Exe")

    End Sub
    ''' <summary>
    ''' Performs the same Notepad launch as Button4_Click as a separate copy, so a change to one has
    ''' to be repeated in the other.
    ''' </summary>
    Private Sub NotesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)


        System.Diagnostics.Process.Start("Notepad.Exe")

    End Sub


    ''' <summary>
    ''' If the dialog is cancelled nothing is printed and PrintDocument1 keeps its previous
    ''' settings.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The settings are assigned before Print so the job goes to the printer and options
            ' chosen in the dialog; Print then raises PrintPage for each page.
            PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' Produces exactly one page, because e.HasMorePages is never set and so stays False. It prints
    ''' whatever the controls show at that moment, with no recalculation. The layout is two columns:
    ''' the inputs on the left and the computed amounts on the right, with rows sharing the same y
    ''' values so each line reads across.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The header row at y 20 has the file name on the left and Label2 at x 315 in the right
        ' column.
        e.Graphics.DrawString(lbFileName.Text, lbFileName.Font, Brushes.Blue, 10, 20)
        ' In the base row and in every flavour row, Label40 is drawn at x 170 and Label42 at x
        ' 220, each just before a percentage at x 190 or 240. That leaves only 20 units per
        ' caption, so longer caption text will run into the value beside it.
        e.Graphics.DrawString(Label3.Text, Label3.Font, Brushes.Blue, 10, 45)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 45)
        ' The unit is appended to the raw text with no parsing or formatting, so an empty box
        ' prints just "%" and a typed "70.0" stays "70.0%".
        e.Graphics.DrawString(txtPG_Ratio_Base.Text + "%", txtPG_Ratio_Base.Font, Brushes.Blue, 190, 45)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 45)
        e.Graphics.DrawString(txtVG_Ratio_Base.Text + "%", txtVG_Ratio_Base.Font, Brushes.Blue, 240, 45)
        ' The base strength sits at x 270, the last slot before the right column starts at x 315.
        e.Graphics.DrawString(txtNicBase.Text + "mg", txtNicBase.Font, Brushes.Blue, 270, 45)
        e.Graphics.DrawString(Label4.Text, Label4.Font, Brushes.Blue, 10, 70)
        e.Graphics.DrawString(txtTargetNic.Text + "mg", txtTargetNic.Font, Brushes.Blue, 170, 70)
        e.Graphics.DrawString(Label5.Text, Label5.Font, Brushes.Blue, 10, 95)
        e.Graphics.DrawString(txtAmount.Text + "ml", txtAmount.Font, Brushes.Blue, 170, 95)
        e.Graphics.DrawString(Label6.Text, Label6.Font, Brushes.Blue, 10, 120)
        e.Graphics.DrawString(txtWater.Text + "%", txtWater.Font, Brushes.Blue, 170, 120)
        ' Flavour rows start at y 145, then flavours 2 to 10 run from 160 in steps of 20. For
        ' example, flavour 6 lands at 160 + 20 × (6 − 2) = 240. Only the gap between flavours 1
        ' and 2 is 15.
        e.Graphics.DrawString(txtFlav1Label.Text, txtFlav1Label.Font, Brushes.Blue, 10, 145)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 145)
        e.Graphics.DrawString(txtPG_Flav1.Text + "%", txtPG_Flav1.Font, Brushes.Blue, 190, 145)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 145)
        e.Graphics.DrawString(txtVG_Flav1.Text + "%", txtVG_Flav1.Font, Brushes.Blue, 240, 145)
        e.Graphics.DrawString(txtFlav2Label.Text, txtFlav2Label.Font, Brushes.Blue, 10, 160)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 160)
        e.Graphics.DrawString(txtPG_Flav2.Text + "%", txtPG_Flav2.Font, Brushes.Blue, 190, 160)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 160)
        e.Graphics.DrawString(txtVG_Flav2.Text + "%", txtVG_Flav2.Font, Brushes.Blue, 240, 160)
        e.Graphics.DrawString(txtFlav3Label.Text, txtFlav3Label.Font, Brushes.Blue, 10, 180)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 180)
        e.Graphics.DrawString(txtPG_Flav3.Text + "%", txtPG_Flav3.Font, Brushes.Blue, 190, 180)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 180)
        e.Graphics.DrawString(txtVG_Flav3.Text + "%", txtVG_Flav3.Font, Brushes.Blue, 240, 180)
        e.Graphics.DrawString(txtFlav4Label.Text, txtFlav4Label.Font, Brushes.Blue, 10, 200)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 200)
        e.Graphics.DrawString(txtPG_Flav4.Text + "%", txtPG_Flav4.Font, Brushes.Blue, 190, 200)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 200)
        e.Graphics.DrawString(txtVG_Flav4.Text + "%", txtVG_Flav4.Font, Brushes.Blue, 240, 200)
        e.Graphics.DrawString(txtFlav5Label.Text, txtFlav5Label.Font, Brushes.Blue, 10, 220)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 220)
        e.Graphics.DrawString(txtPG_Flav5.Text + "%", txtPG_Flav5.Font, Brushes.Blue, 190, 220)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 220)
        e.Graphics.DrawString(txtVG_Flav5.Text + "%", txtVG_Flav5.Font, Brushes.Blue, 240, 220)
        e.Graphics.DrawString(txtFlav6Label.Text, txtFlav6Label.Font, Brushes.Blue, 10, 240)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 240)
        e.Graphics.DrawString(txtPG_Flav6.Text + "%", txtPG_Flav6.Font, Brushes.Blue, 190, 240)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 240)
        e.Graphics.DrawString(txtVG_Flav6.Text + "%", txtVG_Flav6.Font, Brushes.Blue, 240, 240)
        e.Graphics.DrawString(txtFlav7Label.Text, txtFlav7Label.Font, Brushes.Blue, 10, 260)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 260)
        e.Graphics.DrawString(txtPG_Flav7.Text + "%", txtPG_Flav7.Font, Brushes.Blue, 190, 260)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 260)
        e.Graphics.DrawString(txtVG_Flav7.Text + "%", txtVG_Flav7.Font, Brushes.Blue, 240, 260)
        e.Graphics.DrawString(txtFlav8Label.Text, txtFlav8Label.Font, Brushes.Blue, 10, 280)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 280)
        e.Graphics.DrawString(txtPG_Flav8.Text + "%", txtPG_Flav8.Font, Brushes.Blue, 190, 280)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 280)
        e.Graphics.DrawString(txtVG_Flav8.Text + "%", txtVG_Flav8.Font, Brushes.Blue, 240, 280)
        e.Graphics.DrawString(txtFlav9Label.Text, txtFlav9Label.Font, Brushes.Blue, 10, 300)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 300)
        e.Graphics.DrawString(txtPG_Flav9.Text + "%", txtPG_Flav9.Font, Brushes.Blue, 190, 300)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 300)
        e.Graphics.DrawString(txtVG_Flav9.Text + "%", txtVG_Flav9.Font, Brushes.Blue, 240, 300)
        e.Graphics.DrawString(txtFlav10Label.Text, txtFlav10Label.Font, Brushes.Blue, 10, 320)
        e.Graphics.DrawString(Label40.Text, Label40.Font, Brushes.Blue, 170, 320)
        e.Graphics.DrawString(txtPG_Flav10.Text + "%", txtPG_Flav10.Font, Brushes.Blue, 190, 320)
        e.Graphics.DrawString(Label42.Text, Label42.Font, Brushes.Blue, 220, 320)
        e.Graphics.DrawString(txtVG_Flav10.Text + "%", txtVG_Flav10.Font, Brushes.Blue, 240, 320)
        ' The right column puts row captions at x 315 and computed amounts at x 450 for ml, 500
        ' for grams and 550 for percent, using the same y as the matching input row on the left.
        e.Graphics.DrawString(Label2.Text, Label2.Font, Brushes.Blue, 315, 20)
        e.Graphics.DrawString(Label13.Text, Label13.Font, Brushes.Blue, 315, 45)
        ' The nicotine row has no ratio value, so x 395 stays empty here while the PG and VG rows
        ' fill it.
        e.Graphics.DrawString(lbNic_ml.Text + "ml", lbNic_ml.Font, Brushes.Blue, 450, 45)
        e.Graphics.DrawString(lbNicGrams.Text + "gr", lbNicGrams.Font, Brushes.Blue, 500, 45)
        e.Graphics.DrawString(lbNic_per.Text + "%", lbNic_per.Font, Brushes.Blue, 550, 45)
        e.Graphics.DrawString(Label14.Text, Label14.Font, Brushes.Blue, 315, 70)
        e.Graphics.DrawString(lbPG_ml.Text + "ml", lbPG_ml.Font, Brushes.Blue, 450, 70)
        ' This is drawn after the ml amount but placed to its left at x 395. Position comes only
        ' from the coordinates, and call order matters only where strings overlap, with later ones
        ' painting over earlier ones.
        e.Graphics.DrawString(txtPG_Ratio.Text + "%", txtPG_Ratio.Font, Brushes.Blue, 395, 70)
        e.Graphics.DrawString(lbPgGrams.Text + "gr", lbPgGrams.Font, Brushes.Blue, 500, 70)
        e.Graphics.DrawString(lbPG_per.Text + "%", lbPG_per.Font, Brushes.Blue, 550, 70)
        e.Graphics.DrawString(Label36.Text, Label36.Font, Brushes.Blue, 315, 95)
        e.Graphics.DrawString(txtVG_Ratio.Text + "%", txtVG_Ratio.Font, Brushes.Blue, 395, 95)
        e.Graphics.DrawString(lbVG_ml.Text + "ml", lbVG_ml.Font, Brushes.Blue, 450, 95)
        e.Graphics.DrawString(lbVgGrams.Text + "gr", lbVgGrams.Font, Brushes.Blue, 500, 95)
        e.Graphics.DrawString(lbVG_per.Text + "%", lbVG_per.Font, Brushes.Blue, 550, 95)
        e.Graphics.DrawString(Label15.Text, Label15.Font, Brushes.Blue, 315, 120)
        e.Graphics.DrawString(lbWater_ml.Text + "ml", lbWater_ml.Font, Brushes.Blue, 450, 120)
        e.Graphics.DrawString(lbWaterGrams.Text + "gr", lbWaterGrams.Font, Brushes.Blue, 500, 120)
        e.Graphics.DrawString(lbWater_per.Text + "%", lbWater_per.Font, Brushes.Blue, 550, 120)
        ' Each flavour's computed row pairs a row caption (Label17, Label30, Label37 and so on)
        ' with the same y as that flavour's input row. Adding an eleventh flavour means extending
        ' both columns at y 340.
        e.Graphics.DrawString(Label17.Text, Label17.Font, Brushes.Blue, 315, 145)
        e.Graphics.DrawString(lbFlavor1_ml.Text + "ml", lbFlavor1_ml.Font, Brushes.Blue, 450, 145)
        e.Graphics.DrawString(lbFlav1Grams.Text + "gr", lbFlav1Grams.Font, Brushes.Blue, 500, 145)
        e.Graphics.DrawString(lbFlavor1_per.Text + "%", lbFlavor1_per.Font, Brushes.Blue, 550, 145)
        e.Graphics.DrawString(Label30.Text, Label30.Font, Brushes.Blue, 315, 160)
        e.Graphics.DrawString(lbFlavor2_ml.Text + "ml", lbFlavor2_ml.Font, Brushes.Blue, 450, 160)
        e.Graphics.DrawString(lbFlav2Grams.Text + "gr", lbFlav2Grams.Font, Brushes.Blue, 500, 160)
        e.Graphics.DrawString(lbFlavor2_per.Text + "%", lbFlavor2_per.Font, Brushes.Blue, 550, 160)
        e.Graphics.DrawString(Label37.Text, Label37.Font, Brushes.Blue, 315, 180)
        e.Graphics.DrawString(lbFlavor3_ml.Text + "ml", lbFlavor3_ml.Font, Brushes.Blue, 450, 180)
        e.Graphics.DrawString(lbFlav3Grams.Text + "gr", lbFlav3Grams.Font, Brushes.Blue, 500, 180)
        e.Graphics.DrawString(lbFlavor3_per.Text + "%", lbFlavor3_per.Font, Brushes.Blue, 550, 180)
        e.Graphics.DrawString(Label38.Text, Label38.Font, Brushes.Blue, 315, 200)
        e.Graphics.DrawString(lbFlavor4_ml.Text + "ml", lbFlavor4_ml.Font, Brushes.Blue, 450, 200)
        e.Graphics.DrawString(lbFlav4Grams.Text + "gr", lbFlav4Grams.Font, Brushes.Blue, 500, 200)
        e.Graphics.DrawString(lbFlavor4_per.Text + "%", lbFlavor4_per.Font, Brushes.Blue, 550, 200)
        e.Graphics.DrawString(Label39.Text, Label39.Font, Brushes.Blue, 315, 220)
        e.Graphics.DrawString(lbFlavor5_ml.Text + "ml", lbFlavor5_ml.Font, Brushes.Blue, 450, 220)
        e.Graphics.DrawString(lbFlav5Grams.Text + "gr", lbFlav5Grams.Font, Brushes.Blue, 500, 220)
        e.Graphics.DrawString(lbFlavor5_per.Text + "%", lbFlavor5_per.Font, Brushes.Blue, 550, 220)
        e.Graphics.DrawString(Label82.Text, Label82.Font, Brushes.Blue, 315, 240)
        e.Graphics.DrawString(lbFlavor6_ml.Text + "ml", lbFlavor6_ml.Font, Brushes.Blue, 450, 240)
        e.Graphics.DrawString(lbFlav6Grams.Text + "gr", lbFlav6Grams.Font, Brushes.Blue, 500, 240)
        e.Graphics.DrawString(lbFlavor6_per.Text + "%", lbFlavor6_per.Font, Brushes.Blue, 550, 240)
        e.Graphics.DrawString(Label78.Text, Label78.Font, Brushes.Blue, 315, 260)
        e.Graphics.DrawString(lbFlavor7_ml.Text + "ml", lbFlavor7_ml.Font, Brushes.Blue, 450, 260)
        e.Graphics.DrawString(lbFlav7Grams.Text + "gr", lbFlav7Grams.Font, Brushes.Blue, 500, 260)
        e.Graphics.DrawString(lbFlavor7_per.Text + "%", lbFlavor7_per.Font, Brushes.Blue, 550, 260)
        e.Graphics.DrawString(Label110.Text, Label110.Font, Brushes.Blue, 315, 280)
        e.Graphics.DrawString(lbFlavor8_ml.Text + "ml", lbFlavor8_ml.Font, Brushes.Blue, 450, 280)
        e.Graphics.DrawString(lbFlav8Grams.Text + "gr", lbFlav8Grams.Font, Brushes.Blue, 500, 280)
        e.Graphics.DrawString(lbFlavor8_per.Text + "%", lbFlavor8_per.Font, Brushes.Blue, 550, 280)
        e.Graphics.DrawString(Label106.Text, Label106.Font, Brushes.Blue, 315, 300)
        e.Graphics.DrawString(lbFlavor9_ml.Text + "ml", lbFlavor9_ml.Font, Brushes.Blue, 450, 300)
        e.Graphics.DrawString(lbFlav9Grams.Text + "gr", lbFlav9Grams.Font, Brushes.Blue, 500, 300)
        e.Graphics.DrawString(lbFlavor9_per.Text + "%", lbFlavor9_per.Font, Brushes.Blue, 550, 300)
        e.Graphics.DrawString(Label102.Text, Label102.Font, Brushes.Blue, 315, 320)
        e.Graphics.DrawString(lbFlavor10_ml.Text + "ml", lbFlavor10_ml.Font, Brushes.Blue, 450, 320)
        e.Graphics.DrawString(lbFlav10Grams.Text + "gr", lbFlav10Grams.Font, Brushes.Blue, 500, 320)
        ' y 320 is the lowest thing drawn, so the whole layout has to fit on one page for this
        ' single-page handler.
        e.Graphics.DrawString(lbFlavor10_per.Text + "%", lbFlavor10_per.Font, Brushes.Blue, 550, 320)

    End Sub

    ''' <summary>
    ''' Prints the on-screen form through PrintForm1 rather than the drawn summary, so the page
    ''' shows the form's controls as laid out.
    ''' </summary>
    Private Sub btnPrintForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrintForm.Click
        ' This prints the entire form and its design 
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' Landscape is set on the dialog's settings before they are handed to PrintForm1, so
            ' the page is turned whatever orientation the user picked.
            PrintDialog1.PrinterSettings.DefaultPageSettings.Landscape = True
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            ' Only the left and right margins are zeroed, after the assignment, so they apply to
            ' PrintForm1's settings; the top and bottom margins stay as chosen.
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.Print()
        End If

    End Sub

    ''' <summary>
    ''' Repeats btnPrintForm_Click line for line for the menu; the orientation and margin steps must
    ''' stay in step between the two.
    ''' </summary>
    Private Sub PrintFormToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintFormToolStripMenuItem.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintDialog1.PrinterSettings.DefaultPageSettings.Landscape = True
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Left = 0
            PrintForm1.PrinterSettings.DefaultPageSettings.Margins.Right = 0
            PrintForm1.Print()
        End If

    End Sub


    ''' <summary>
    ''' Stores the chosen settings only in PrintForm1, not PrintDocument1, and sets neither
    ''' landscape nor margins. The print-form handlers show the dialog again and reassign, so what
    ''' they print with comes from that later dialog.
    ''' </summary>
    Private Sub PrintSetupToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSetupToolStripMenuItem.Click
        If PrintDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            PrintForm1.PrinterSettings = PrintDialog1.PrinterSettings
        End If
    End Sub

    Private Sub UpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpdatesToolStripMenuItem.Click
        ' Process.Start with a web address goes through the shell, which opens it in the system's
        ' default handler for the scheme.
        System.Diagnostics.Process.Start("http://updates.vendor.example")

    End Sub

    Private Sub AboutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem1.Click
        ' Shows the about box modally with this form as owner, so input to this form is blocked
        ' until the box is closed.
        AboutBox1.ShowDialog(Me)

    End Sub

End Class
