Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FlavPercent
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.OK_Button = New System.Windows.Forms.Button()
        Me.Cancel_Button = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtFlavOfAmt = New System.Windows.Forms.TextBox()
        Me.txtFlav1_percent = New System.Windows.Forms.TextBox()
        Me.txtFlav2_percent = New System.Windows.Forms.TextBox()
        Me.txtFlav3_percent = New System.Windows.Forms.TextBox()
        Me.txtFlav4_percent = New System.Windows.Forms.TextBox()
        Me.txtFlav5_percent = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.lbFlav1_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav2_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav3_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav4_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav5_Breakdown = New System.Windows.Forms.Label()
        Me.lbTotalPercent = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtFlav7_percent = New System.Windows.Forms.TextBox()
        Me.txtFlav6_percent = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.lbFlav6_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav7_Breakdown = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.txtFlav8_percent = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.txtFlav9_percent = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtFlav10_percent = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.lbFlav8_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav9_Breakdown = New System.Windows.Forms.Label()
        Me.lbFlav10_Breakdown = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(124, 316)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 29)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 23)
        Me.OK_Button.TabIndex = 16
        Me.OK_Button.Text = "Calculate"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 23)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "Exit"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(194, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Percentage of Flavor to eLiquid"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(152, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Flavors totalling to 100%"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(19, 106)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(45, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Flavor 1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(19, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Flavor 2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(19, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(45, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Flavor 3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 181)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Flavor 4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 206)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Flavor 5"
        '
        'txtFlavOfAmt
        '
        Me.txtFlavOfAmt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFlavOfAmt.Location = New System.Drawing.Point(213, 15)
        Me.txtFlavOfAmt.Name = "txtFlavOfAmt"
        Me.txtFlavOfAmt.Size = New System.Drawing.Size(33, 22)
        Me.txtFlavOfAmt.TabIndex = 8
        Me.txtFlavOfAmt.Text = "20"
        Me.txtFlavOfAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav1_percent
        '
        Me.txtFlav1_percent.Location = New System.Drawing.Point(70, 102)
        Me.txtFlav1_percent.Name = "txtFlav1_percent"
        Me.txtFlav1_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav1_percent.TabIndex = 9
        Me.txtFlav1_percent.Text = "100"
        Me.txtFlav1_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav2_percent
        '
        Me.txtFlav2_percent.Location = New System.Drawing.Point(70, 127)
        Me.txtFlav2_percent.Name = "txtFlav2_percent"
        Me.txtFlav2_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav2_percent.TabIndex = 10
        Me.txtFlav2_percent.Text = "0"
        Me.txtFlav2_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav3_percent
        '
        Me.txtFlav3_percent.Location = New System.Drawing.Point(70, 152)
        Me.txtFlav3_percent.Name = "txtFlav3_percent"
        Me.txtFlav3_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav3_percent.TabIndex = 11
        Me.txtFlav3_percent.Text = "0"
        Me.txtFlav3_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav4_percent
        '
        Me.txtFlav4_percent.Location = New System.Drawing.Point(70, 177)
        Me.txtFlav4_percent.Name = "txtFlav4_percent"
        Me.txtFlav4_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav4_percent.TabIndex = 12
        Me.txtFlav4_percent.Text = "0"
        Me.txtFlav4_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav5_percent
        '
        Me.txtFlav5_percent.Location = New System.Drawing.Point(70, 202)
        Me.txtFlav5_percent.Name = "txtFlav5_percent"
        Me.txtFlav5_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav5_percent.TabIndex = 13
        Me.txtFlav5_percent.Text = "0"
        Me.txtFlav5_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(193, 51)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 38)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Put these #'s on the main form:"
        '
        'lbFlav1_Breakdown
        '
        Me.lbFlav1_Breakdown.AutoSize = True
        Me.lbFlav1_Breakdown.Location = New System.Drawing.Point(132, 106)
        Me.lbFlav1_Breakdown.Name = "lbFlav1_Breakdown"
        Me.lbFlav1_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav1_Breakdown.TabIndex = 20
        '
        'lbFlav2_Breakdown
        '
        Me.lbFlav2_Breakdown.AutoSize = True
        Me.lbFlav2_Breakdown.Location = New System.Drawing.Point(132, 131)
        Me.lbFlav2_Breakdown.Name = "lbFlav2_Breakdown"
        Me.lbFlav2_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav2_Breakdown.TabIndex = 21
        '
        'lbFlav3_Breakdown
        '
        Me.lbFlav3_Breakdown.AutoSize = True
        Me.lbFlav3_Breakdown.Location = New System.Drawing.Point(132, 156)
        Me.lbFlav3_Breakdown.Name = "lbFlav3_Breakdown"
        Me.lbFlav3_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav3_Breakdown.TabIndex = 22
        '
        'lbFlav4_Breakdown
        '
        Me.lbFlav4_Breakdown.AutoSize = True
        Me.lbFlav4_Breakdown.Location = New System.Drawing.Point(132, 181)
        Me.lbFlav4_Breakdown.Name = "lbFlav4_Breakdown"
        Me.lbFlav4_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav4_Breakdown.TabIndex = 23
        '
        'lbFlav5_Breakdown
        '
        Me.lbFlav5_Breakdown.AutoSize = True
        Me.lbFlav5_Breakdown.Location = New System.Drawing.Point(132, 206)
        Me.lbFlav5_Breakdown.Name = "lbFlav5_Breakdown"
        Me.lbFlav5_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav5_Breakdown.TabIndex = 24
        '
        'lbTotalPercent
        '
        Me.lbTotalPercent.AutoSize = True
        Me.lbTotalPercent.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbTotalPercent.Location = New System.Drawing.Point(138, 239)
        Me.lbTotalPercent.Name = "lbTotalPercent"
        Me.lbTotalPercent.Size = New System.Drawing.Size(0, 16)
        Me.lbTotalPercent.TabIndex = 25
        Me.lbTotalPercent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(82, 239)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(44, 16)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "Total"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 47)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 16)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Flavors Break Down %"
        '
        'txtFlav7_percent
        '
        Me.txtFlav7_percent.Location = New System.Drawing.Point(252, 127)
        Me.txtFlav7_percent.Name = "txtFlav7_percent"
        Me.txtFlav7_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav7_percent.TabIndex = 15
        Me.txtFlav7_percent.Text = "0"
        Me.txtFlav7_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFlav6_percent
        '
        Me.txtFlav6_percent.Location = New System.Drawing.Point(252, 102)
        Me.txtFlav6_percent.Name = "txtFlav6_percent"
        Me.txtFlav6_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav6_percent.TabIndex = 14
        Me.txtFlav6_percent.Text = "0"
        Me.txtFlav6_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(201, 131)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Flavor 7"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(201, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "Flavor 6"
        '
        'lbFlav6_Breakdown
        '
        Me.lbFlav6_Breakdown.AutoSize = True
        Me.lbFlav6_Breakdown.Location = New System.Drawing.Point(313, 106)
        Me.lbFlav6_Breakdown.Name = "lbFlav6_Breakdown"
        Me.lbFlav6_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav6_Breakdown.TabIndex = 25
        '
        'lbFlav7_Breakdown
        '
        Me.lbFlav7_Breakdown.AutoSize = True
        Me.lbFlav7_Breakdown.Location = New System.Drawing.Point(313, 131)
        Me.lbFlav7_Breakdown.Name = "lbFlav7_Breakdown"
        Me.lbFlav7_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav7_Breakdown.TabIndex = 26
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(202, 241)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(101, 13)
        Me.Label13.TabIndex = 30
        Me.Label13.Text = "<- Must Equal 100%"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(158, 263)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 39)
        Me.Button1.TabIndex = 31
        Me.Button1.Text = "To Main Form"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'txtFlav8_percent
        '
        Me.txtFlav8_percent.Location = New System.Drawing.Point(252, 152)
        Me.txtFlav8_percent.Name = "txtFlav8_percent"
        Me.txtFlav8_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav8_percent.TabIndex = 32
        Me.txtFlav8_percent.Text = "0"
        Me.txtFlav8_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(201, 156)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(45, 13)
        Me.Label14.TabIndex = 33
        Me.Label14.Text = "Flavor 8"
        '
        'txtFlav9_percent
        '
        Me.txtFlav9_percent.Location = New System.Drawing.Point(252, 177)
        Me.txtFlav9_percent.Name = "txtFlav9_percent"
        Me.txtFlav9_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav9_percent.TabIndex = 34
        Me.txtFlav9_percent.Text = "0"
        Me.txtFlav9_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(201, 181)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(42, 13)
        Me.Label15.TabIndex = 35
        Me.Label15.Text = "Flavor9"
        '
        'txtFlav10_percent
        '
        Me.txtFlav10_percent.Location = New System.Drawing.Point(252, 202)
        Me.txtFlav10_percent.Name = "txtFlav10_percent"
        Me.txtFlav10_percent.Size = New System.Drawing.Size(44, 20)
        Me.txtFlav10_percent.TabIndex = 36
        Me.txtFlav10_percent.Text = "0"
        Me.txtFlav10_percent.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(201, 206)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 13)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Flavor10"
        '
        'lbFlav8_Breakdown
        '
        Me.lbFlav8_Breakdown.AutoSize = True
        Me.lbFlav8_Breakdown.Location = New System.Drawing.Point(313, 156)
        Me.lbFlav8_Breakdown.Name = "lbFlav8_Breakdown"
        Me.lbFlav8_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav8_Breakdown.TabIndex = 38
        '
        'lbFlav9_Breakdown
        '
        Me.lbFlav9_Breakdown.AutoSize = True
        Me.lbFlav9_Breakdown.Location = New System.Drawing.Point(313, 181)
        Me.lbFlav9_Breakdown.Name = "lbFlav9_Breakdown"
        Me.lbFlav9_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav9_Breakdown.TabIndex = 39
        '
        'lbFlav10_Breakdown
        '
        Me.lbFlav10_Breakdown.AutoSize = True
        Me.lbFlav10_Breakdown.Location = New System.Drawing.Point(313, 206)
        Me.lbFlav10_Breakdown.Name = "lbFlav10_Breakdown"
        Me.lbFlav10_Breakdown.Size = New System.Drawing.Size(0, 13)
        Me.lbFlav10_Breakdown.TabIndex = 40
        '
        'FlavPercent
        '
        Me.AcceptButton = Me.OK_Button
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.CancelButton = Me.Cancel_Button
        Me.ClientSize = New System.Drawing.Size(372, 355)
        Me.Controls.Add(Me.lbFlav10_Breakdown)
        Me.Controls.Add(Me.lbFlav9_Breakdown)
        Me.Controls.Add(Me.lbFlav8_Breakdown)
        Me.Controls.Add(Me.txtFlav10_percent)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.txtFlav9_percent)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.txtFlav8_percent)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.lbFlav7_Breakdown)
        Me.Controls.Add(Me.lbFlav6_Breakdown)
        Me.Controls.Add(Me.txtFlav7_percent)
        Me.Controls.Add(Me.txtFlav6_percent)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.lbTotalPercent)
        Me.Controls.Add(Me.lbFlav5_Breakdown)
        Me.Controls.Add(Me.lbFlav4_Breakdown)
        Me.Controls.Add(Me.lbFlav3_Breakdown)
        Me.Controls.Add(Me.lbFlav2_Breakdown)
        Me.Controls.Add(Me.lbFlav1_Breakdown)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtFlav5_percent)
        Me.Controls.Add(Me.txtFlav4_percent)
        Me.Controls.Add(Me.txtFlav3_percent)
        Me.Controls.Add(Me.txtFlav2_percent)
        Me.Controls.Add(Me.txtFlav1_percent)
        Me.Controls.Add(Me.txtFlavOfAmt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FlavPercent"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Percentage of Flavors - eJuice Me Up"
        Me.TopMost = True
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtFlavOfAmt As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav1_percent As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav2_percent As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav3_percent As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav4_percent As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav5_percent As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lbFlav1_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav2_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav3_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav4_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav5_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbTotalPercent As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtFlav7_percent As System.Windows.Forms.TextBox
    Friend WithEvents txtFlav6_percent As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lbFlav6_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav7_Breakdown As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents txtFlav8_percent As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFlav9_percent As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtFlav10_percent As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbFlav8_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav9_Breakdown As System.Windows.Forms.Label
    Friend WithEvents lbFlav10_Breakdown As System.Windows.Forms.Label
End Class
