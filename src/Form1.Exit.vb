' Handles leaving the recipe form, plus a few small handlers that open other windows. The Exit
' button and the Exit menu item both ask whether to save. On Yes they copy the ten flavour check
' states into the shared PGVGflavck fields, write the recipe as plain text across a .rec file and
' a companion .rec2 file, show the saved name in lbFileName, and then stop the process with End.
' The two files and the order of their lines make up the saved layout, so the two exit handlers
' must stay in step with each other and with whatever reads those files. The other handlers open
' the Nicotine form modally and pass a link to the shell.
Partial Class Form1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    ''' <summary>
    ''' Asks whether to save before exiting. No ends at once, Cancel leaves the form open, and Yes
    ''' saves the recipe to two files and then ends; cancelling the save dialog leaves the form open.
    ''' ExitToolStripMenuItem_Click repeats this code, so any change to the file layout must be made
    ''' in both places.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim s As IO.Stream
        Dim F As String
        Dim L As Integer
        Dim myFile As String

        Dim Result As MsgBoxResult = MsgBox("       Save Before Exit?", MsgBoxStyle.YesNoCancel, "Save / Exit / Cancel")
        ' End, used on No and after a successful save, stops the process at once, so the form's
        ' FormClosing and FormClosed events do not run for this exit.
        If Result = MsgBoxResult.No Then
            End
        ElseIf Result = MsgBoxResult.Yes Then
            Dim MyDialog As New SaveFileDialog

            ' The check states are copied into the PGVGflavck fields before the dialog opens, so
            ' the fields change even if the user then cancels the save. Both files receive the
            ' fields, not the checkboxes: flavours 1 to 7 go in the .rec file and 8 to 10 in the
            ' .rec2 file.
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

            ' Default file extension
            MyDialog.Filter = "rec files (*.rec)|*.rec"
            MyDialog.FilterIndex = 2
            ' Keeps the process's current directory unchanged by the dialog.
            MyDialog.RestoreDirectory = True
            ' Offering the current lbFileName text as the default name lets a later save propose
            ' the file saved last, because lbFileName is updated after each successful save below.
            MyDialog.FileName = lbFileName.Text

            If MyDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                ' OpenFile creates the chosen file, or overwrites an existing one. The
                ' StreamWriter below takes this stream and closes it when disposed.
                s = MyDialog.OpenFile()

                'Open file Write file
                Using sw As New IO.StreamWriter(s)

                    ' Values carry no tags, only their line position. Inserting, removing or
                    ' reordering a WriteLine shifts every later value for any reader of the file,
                    ' and a text box holding a line break would add a line and shift the rest the
                    ' same way.
                    sw.WriteLine(txtNicBase.Text)
                    sw.WriteLine(txtTargetNic.Text)
                    sw.WriteLine(txtAmount.Text)
                    sw.WriteLine(txtWater.Text)

                    sw.WriteLine(txtFlavor1.Text)
                    sw.WriteLine(txtFlavor2.Text)
                    sw.WriteLine(txtFlavor3.Text)
                    sw.WriteLine(txtFlavor4.Text)
                    sw.WriteLine(txtFlavor5.Text)

                    sw.WriteLine(txtFlav1Label.Text)
                    sw.WriteLine(txtFlav2Label.Text)
                    sw.WriteLine(txtFlav3Label.Text)
                    sw.WriteLine(txtFlav4Label.Text)
                    sw.WriteLine(txtFlav5Label.Text)

                    sw.WriteLine(txtPG_Ratio.Text)
                    sw.WriteLine(txtVG_Ratio.Text)
                    ' The two checkbox states are written as CheckState values, not as text,
                    ' between the ratio boxes and the base ratio boxes.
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

                    ' Flavours 1 to 5 are written in grouped blocks by kind. Flavours 6 and 7 then
                    ' follow as separate blocks of five values each: amount, label, PG, VG and
                    ' check state.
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

                    ' Write, not WriteLine, and placed last. The comment may contain line breaks,
                    ' so it takes all the remaining text up to the end of the file and must stay
                    ' the final item.
                    sw.Write(CommentBox.Text)

                    sw.Close()
                End Using

                ' Disposing the writer has already closed s, so this second Close has no further
                ' effect.
                If Not (s Is Nothing) Then s.Close()

            Else
                ' Nothing is written and the form stays open, but the PGVGflavck fields keep the
                ' snapshot taken above.
                Exit Sub
            End If


            'Get Filename Save Text Box after user closes the SaveDialog
            F = MyDialog.FileName
            ' Trims the folder from the path. For "C:\Recipes\mix.rec", L is 10 and myFile is
            ' "mix.rec". With no backslash, L is -1 and Substring(0) keeps the whole name.
            L = F.LastIndexOf("\")
            myFile = F.Substring(L + 1)
            lbFileName.Text = myFile

            ' The companion file is the full name plus "2", such as "C:\Recipes\mix.rec2", next to
            ' the .rec file. It holds flavours 8 to 10 and the computed gram totals, one value per
            ' line in this order.
            Using SW As New IO.StreamWriter(F & "2")

                ' StreamWriter opened by path creates the .rec2 file or overwrites an existing
                ' one. It is reached only after the .rec file was written.
                SW.WriteLine(txtFlavor8.Text)
                SW.WriteLine(txtFlavor9.Text)
                SW.WriteLine(txtFlavor10.Text)
                SW.WriteLine(txtFlav8Label.Text)
                SW.WriteLine(txtFlav9Label.Text)
                SW.WriteLine(txtFlav10Label.Text)
                SW.WriteLine(txtPG_Flav8.Text)
                SW.WriteLine(txtPG_Flav9.Text)
                SW.WriteLine(txtPG_Flav10.Text)
                SW.WriteLine(txtVG_Flav8.Text)
                SW.WriteLine(txtVG_Flav9.Text)
                SW.WriteLine(txtVG_Flav10.Text)

                SW.WriteLine(PGVGflavck8)
                SW.WriteLine(PGVGflavck9)
                SW.WriteLine(PGVGflavck10)

                ' The gram totals are written as the fields currently hold them. Nothing here
                ' recomputes them, so they reflect the last calculation made elsewhere in the
                ' form.
                SW.WriteLine(NicGrams)
                SW.WriteLine(PgGrams)
                SW.WriteLine(VgGrams)
                SW.WriteLine(WaterGrams)
                SW.WriteLine(FlavGrams)

                SW.Close()
            End Using
            End
        ElseIf Result = MsgBoxResult.Cancel Then
        End If
    End Sub

    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Runs the same sequence as Button2_Click, line for line, so the menu exit and the button exit
    ''' write identical .rec and .rec2 files. Keep both handlers in step.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Dim s As IO.Stream
        Dim F As String
        Dim L As Integer
        Dim myFile As String

        Dim Result As MsgBoxResult = MsgBox("        Save Before Exit?", MsgBoxStyle.YesNoCancel, "Save / Exit / Cancel")
        If Result = MsgBoxResult.No Then
            End
        ElseIf Result = MsgBoxResult.Yes Then
            Dim MyDialog As New SaveFileDialog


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


            ' Default file extension
            MyDialog.Filter = "rec files (*.rec)|*.rec"
            MyDialog.FilterIndex = 2
            MyDialog.RestoreDirectory = True
            MyDialog.FileName = lbFileName.Text

            If MyDialog.ShowDialog() = System.Windows.Forms.DialogResult.OK Then

                s = MyDialog.OpenFile()

                'Open file Write file
                Using sw As New IO.StreamWriter(s)

                    sw.WriteLine(txtNicBase.Text)
                    sw.WriteLine(txtTargetNic.Text)
                    sw.WriteLine(txtAmount.Text)
                    sw.WriteLine(txtWater.Text)

                    sw.WriteLine(txtFlavor1.Text)
                    sw.WriteLine(txtFlavor2.Text)
                    sw.WriteLine(txtFlavor3.Text)
                    sw.WriteLine(txtFlavor4.Text)
                    sw.WriteLine(txtFlavor5.Text)

                    sw.WriteLine(txtFlav1Label.Text)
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

                    sw.Close()
                End Using

                If Not (s Is Nothing) Then s.Close()

            Else
                Exit Sub
            End If


            'Get Filename Save Text Box after user closes the SaveDialog
            F = MyDialog.FileName
            L = F.LastIndexOf("\")
            myFile = F.Substring(L + 1)
            lbFileName.Text = myFile

            ' The full name plus "2", such as "C:\Recipes\mix.rec2", so it lands next to the .rec
            ' file.
            Using SW As New IO.StreamWriter(F & "2")

                SW.WriteLine(txtFlavor8.Text)
                SW.WriteLine(txtFlavor9.Text)
                SW.WriteLine(txtFlavor10.Text)
                SW.WriteLine(txtFlav8Label.Text)
                SW.WriteLine(txtFlav9Label.Text)
                SW.WriteLine(txtFlav10Label.Text)
                SW.WriteLine(txtPG_Flav8.Text)
                SW.WriteLine(txtPG_Flav9.Text)
                SW.WriteLine(txtPG_Flav10.Text)
                SW.WriteLine(txtVG_Flav8.Text)
                SW.WriteLine(txtVG_Flav9.Text)
                SW.WriteLine(txtVG_Flav10.Text)

                SW.WriteLine(PGVGflavck8)
                SW.WriteLine(PGVGflavck9)
                SW.WriteLine(PGVGflavck10)

                SW.WriteLine(NicGrams)
                SW.WriteLine(PgGrams)
                SW.WriteLine(VgGrams)
                SW.WriteLine(WaterGrams)
                SW.WriteLine(FlavGrams)

                SW.Close()
            End Using
            End
        ElseIf Result = MsgBoxResult.Cancel Then
        End If
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click


    End Sub

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Nicotine is shown modally with this form as owner, so this form takes no input until
        ' that window closes.
        Nicotine.ShowDialog(Me)

    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Nicotine.Show()
    End Sub

    Friend WithEvents WarningToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private Sub WarningToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WarningToolStripMenuItem.Click

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Process.Start with a bare address hands it to the shell, which opens it in the
        ' associated program, normally the default browser. The call's result is not checked.
        System.Diagnostics.Process.Start("www.liquid-supplies.example")
    End Sub
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents lbNic_per As System.Windows.Forms.Label
    Friend WithEvents lbNic_drops As System.Windows.Forms.Label
    Friend WithEvents lbNic_ml As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lbPG_per As System.Windows.Forms.Label
    Friend WithEvents lbPG_drops As System.Windows.Forms.Label
    Friend WithEvents lbPG_ml As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lbFlavor1_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavor1_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavor1_ml As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents lbWater_per As System.Windows.Forms.Label
    Friend WithEvents lbWater_drops As System.Windows.Forms.Label
End Class
