Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.txtDrops = New System.Windows.Forms.TextBox()
        Me.lbFlavor10_per = New System.Windows.Forms.Label()
        Me.lbFlavor10_drops = New System.Windows.Forms.Label()
        Me.lbFlavor10_ml = New System.Windows.Forms.Label()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor9_per = New System.Windows.Forms.Label()
        Me.lbFlavor9_drops = New System.Windows.Forms.Label()
        Me.lbFlavor9_ml = New System.Windows.Forms.Label()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor8_per = New System.Windows.Forms.Label()
        Me.lbFlavor8_drops = New System.Windows.Forms.Label()
        Me.lbFlavor8_ml = New System.Windows.Forms.Label()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor7_per = New System.Windows.Forms.Label()
        Me.lbFlavor7_drops = New System.Windows.Forms.Label()
        Me.lbFlavor7_ml = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor6_per = New System.Windows.Forms.Label()
        Me.lbFlavor6_drops = New System.Windows.Forms.Label()
        Me.lbFlavor6_ml = New System.Windows.Forms.Label()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.WarningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.lbNic_per = New System.Windows.Forms.Label()
        Me.lbNic_drops = New System.Windows.Forms.Label()
        Me.lbNic_ml = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.lbPG_per = New System.Windows.Forms.Label()
        Me.lbPG_drops = New System.Windows.Forms.Label()
        Me.lbPG_ml = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor1_per = New System.Windows.Forms.Label()
        Me.lbFlavor1_drops = New System.Windows.Forms.Label()
        Me.lbFlavor1_ml = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lbWater_per = New System.Windows.Forms.Label()
        Me.lbWater_drops = New System.Windows.Forms.Label()
        Me.lbWater_ml = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.lbFlavor2_per = New System.Windows.Forms.Label()
        Me.lbFlavor2_drops = New System.Windows.Forms.Label()
        Me.lbFlavor2_ml = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtFlav1Label = New System.Windows.Forms.TextBox()
        Me.txtFlav2Label = New System.Windows.Forms.TextBox()
        Me.txtFlav3Label = New System.Windows.Forms.TextBox()
        Me.txtFlav4Label = New System.Windows.Forms.TextBox()
        Me.txtFlav5Label = New System.Windows.Forms.TextBox()
        Me.txtFlavor3 = New System.Windows.Forms.TextBox()
        Me.txtFlavor4 = New System.Windows.Forms.TextBox()
        Me.txtFlavor5 = New System.Windows.Forms.TextBox()
        Me.ReadMeToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReadMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor3_per = New System.Windows.Forms.Label()
        Me.lbFlavor3_drops = New System.Windows.Forms.Label()
        Me.lbFlavor3_ml = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor4_per = New System.Windows.Forms.Label()
        Me.lbFlavor4_drops = New System.Windows.Forms.Label()
        Me.lbFlavor4_ml = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.lbFlavor5_per = New System.Windows.Forms.Label()
        Me.lbFlavor5_drops = New System.Windows.Forms.Label()
        Me.lbFlavor5_ml = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.lbFileName = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.btnPrintForm = New System.Windows.Forms.Button()
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.PrintFormToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebSiteRecipesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.lbVG_per = New System.Windows.Forms.Label()
        Me.lbVG_drops = New System.Windows.Forms.Label()
        Me.lbVG_ml = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.txtPG_Ratio = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.txtVG_Ratio = New System.Windows.Forms.TextBox()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.txtVG_Ratio_Base = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.txtPG_Ratio_Base = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.ckPG1 = New System.Windows.Forms.CheckBox()
        Me.ckVG1 = New System.Windows.Forms.CheckBox()
        Me.FlavorPercentageToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintCardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.txtVG_Flav5 = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.txtPG_Flav5 = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.txtVG_Flav4 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.txtPG_Flav4 = New System.Windows.Forms.TextBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.txtVG_Flav3 = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.txtPG_Flav3 = New System.Windows.Forms.TextBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.txtVG_Flav2 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.txtPG_Flav2 = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.txtVG_Flav1 = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.txtPG_Flav1 = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NicMixToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlavorPercentageToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.NotesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PVTuningToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsDefaultToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebSiteRecipesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ckbx_0_1 = New System.Windows.Forms.CheckBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ckbx_0_5 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_4 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_3 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_2 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_7 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_6 = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.txtVG_Flav7 = New System.Windows.Forms.TextBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.txtPG_Flav7 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.txtVG_Flav6 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.txtPG_Flav6 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.txtFlav7Label = New System.Windows.Forms.TextBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.txtFlavor7 = New System.Windows.Forms.TextBox()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.txtFlav6Label = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.txtFlavor6 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.CommentBox = New System.Windows.Forms.TextBox()
        Me.ckbx_0_10 = New System.Windows.Forms.CheckBox()
        Me.ckbx_0_9 = New System.Windows.Forms.CheckBox()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.txtVG_Flav10 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.txtPG_Flav10 = New System.Windows.Forms.TextBox()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.txtVG_Flav9 = New System.Windows.Forms.TextBox()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.txtPG_Flav9 = New System.Windows.Forms.TextBox()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.txtFlav10Label = New System.Windows.Forms.TextBox()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.txtFlavor10 = New System.Windows.Forms.TextBox()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.txtFlav9Label = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.txtFlavor9 = New System.Windows.Forms.TextBox()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.ckbx_0_8 = New System.Windows.Forms.CheckBox()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.txtVG_Flav8 = New System.Windows.Forms.TextBox()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.txtPG_Flav8 = New System.Windows.Forms.TextBox()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.txtFlav8Label = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.txtFlavor8 = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.GramsSetToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.lbNicGrams = New System.Windows.Forms.Label()
        Me.lbFlav1Grams = New System.Windows.Forms.Label()
        Me.lbFlav7Grams = New System.Windows.Forms.Label()
        Me.lbFlav6Grams = New System.Windows.Forms.Label()
        Me.lbFlav5Grams = New System.Windows.Forms.Label()
        Me.lbFlav4Grams = New System.Windows.Forms.Label()
        Me.lbFlav3Grams = New System.Windows.Forms.Label()
        Me.lbFlav2Grams = New System.Windows.Forms.Label()
        Me.lbFlav10Grams = New System.Windows.Forms.Label()
        Me.lbFlav9Grams = New System.Windows.Forms.Label()
        Me.lbFlav8Grams = New System.Windows.Forms.Label()
        Me.lbVgGrams = New System.Windows.Forms.Label()
        Me.lbWaterGrams = New System.Windows.Forms.Label()
        Me.lbPgGrams = New System.Windows.Forms.Label()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.lbFlavTot_ml = New System.Windows.Forms.Label()
        Me.lbFlavTot_drops = New System.Windows.Forms.Label()
        Me.lbFlavTot_per = New System.Windows.Forms.Label()
        Me.lbFlavTot_grams = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtTargetNic = New System.Windows.Forms.TextBox()
        Me.txtNicBase = New System.Windows.Forms.TextBox()
        Me.txtFlavor1 = New System.Windows.Forms.TextBox()
        Me.txtFlavor2 = New System.Windows.Forms.TextBox()
        Me.txtWater = New System.Windows.Forms.TextBox()
        Me.txtAmount = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolsToolStripMenuItem, Me.WebSiteRecipesToolStripMenuItem, Me.WarningToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(860, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SaveAsDefaultToolStripMenuItem, Me.PrintSetupToolStripMenuItem, Me.PrintCardToolStripMenuItem, Me.PrintFormToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Text = "File"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SaveAsDefaultToolStripMenuItem
        '
        Me.SaveAsDefaultToolStripMenuItem.Name = "SaveAsDefaultToolStripMenuItem"
        Me.SaveAsDefaultToolStripMenuItem.Text = "Save As Default"
        '
        'PrintSetupToolStripMenuItem
        '
        Me.PrintSetupToolStripMenuItem.Name = "PrintSetupToolStripMenuItem"
        Me.PrintSetupToolStripMenuItem.Text = "Print Setup"
        '
        'PrintCardToolStripMenuItem
        '
        Me.PrintCardToolStripMenuItem.Name = "PrintCardToolStripMenuItem"
        Me.PrintCardToolStripMenuItem.Text = "Print Card"
        '
        'PrintFormToolStripMenuItem
        '
        Me.PrintFormToolStripMenuItem.Name = "PrintFormToolStripMenuItem"
        Me.PrintFormToolStripMenuItem.Text = "Print Form"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NicMixToolStripMenuItem, Me.FlavorPercentageToolStripMenuItem2, Me.GramsSetToolStripMenuItem, Me.PVTuningToolStripMenuItem, Me.NotesToolStripMenuItem1})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Text = "Tools"
        '
        'NicMixToolStripMenuItem
        '
        Me.NicMixToolStripMenuItem.Name = "NicMixToolStripMenuItem"
        Me.NicMixToolStripMenuItem.Text = "Nic Mix"
        '
        'FlavorPercentageToolStripMenuItem2
        '
        Me.FlavorPercentageToolStripMenuItem2.Name = "FlavorPercentageToolStripMenuItem2"
        Me.FlavorPercentageToolStripMenuItem2.Text = "Flavor Percentage"
        '
        'GramsSetToolStripMenuItem
        '
        Me.GramsSetToolStripMenuItem.Name = "GramsSetToolStripMenuItem"
        Me.GramsSetToolStripMenuItem.Text = "Grams Set"
        '
        'PVTuningToolStripMenuItem
        '
        Me.PVTuningToolStripMenuItem.Name = "PVTuningToolStripMenuItem"
        Me.PVTuningToolStripMenuItem.Text = "PV Tuning"
        '
        'NotesToolStripMenuItem1
        '
        Me.NotesToolStripMenuItem1.Name = "NotesToolStripMenuItem1"
        Me.NotesToolStripMenuItem1.Text = "Notes"
        '
        'WebSiteRecipesToolStripMenuItem
        '
        Me.WebSiteRecipesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WebSiteRecipesToolStripMenuItem1, Me.HowToToolStripMenuItem, Me.HowToToolStripMenuItem1})
        Me.WebSiteRecipesToolStripMenuItem.Name = "WebSiteRecipesToolStripMenuItem"
        Me.WebSiteRecipesToolStripMenuItem.Text = "Web Site"
        '
        'WebSiteRecipesToolStripMenuItem1
        '
        Me.WebSiteRecipesToolStripMenuItem1.Name = "WebSiteRecipesToolStripMenuItem1"
        Me.WebSiteRecipesToolStripMenuItem1.Text = "Recipes"
        '
        'HowToToolStripMenuItem
        '
        Me.HowToToolStripMenuItem.Name = "HowToToolStripMenuItem"
        Me.HowToToolStripMenuItem.Text = "How To"
        '
        'HowToToolStripMenuItem1
        '
        Me.HowToToolStripMenuItem1.Name = "HowToToolStripMenuItem1"
        Me.HowToToolStripMenuItem1.Text = "How To 2"
        '
        'WarningToolStripMenuItem
        '
        Me.WarningToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReadMeToolStripMenuItem, Me.ReadMeToolStripMenuItem1, Me.FlavorPercentageToolStripMenuItem1})
        Me.WarningToolStripMenuItem.Name = "WarningToolStripMenuItem"
        Me.WarningToolStripMenuItem.Text = "Read Me"
        '
        'ReadMeToolStripMenuItem
        '
        Me.ReadMeToolStripMenuItem.Name = "ReadMeToolStripMenuItem"
        Me.ReadMeToolStripMenuItem.Text = "Warning"
        '
        'ReadMeToolStripMenuItem1
        '
        Me.ReadMeToolStripMenuItem1.Name = "ReadMeToolStripMenuItem1"
        Me.ReadMeToolStripMenuItem1.Text = "Mixes"
        '
        'FlavorPercentageToolStripMenuItem1
        '
        Me.FlavorPercentageToolStripMenuItem1.Name = "FlavorPercentageToolStripMenuItem1"
        Me.FlavorPercentageToolStripMenuItem1.Text = "Flavor Percentage"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UpdatesToolStripMenuItem, Me.AboutToolStripMenuItem1})
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "Help"
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Text = "Updates"
        '
        'AboutToolStripMenuItem1
        '
        Me.AboutToolStripMenuItem1.Name = "AboutToolStripMenuItem1"
        Me.AboutToolStripMenuItem1.Text = "About"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.lbFlavor9_per)
        Me.GroupBox15.Controls.Add(Me.lbFlavor9_drops)
        Me.GroupBox15.Controls.Add(Me.lbFlavor9_ml)
        Me.GroupBox15.Controls.Add(Me.Label106)
        Me.GroupBox15.Controls.Add(Me.lbFlav9Grams)
        Me.GroupBox15.Location = New System.Drawing.Point(460, 376)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor9_per
        '
        Me.lbFlavor9_per.AutoSize = True
        Me.lbFlavor9_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor9_per.Name = "lbFlavor9_per"
        Me.lbFlavor9_per.Text = "0"
        '
        'lbFlavor9_drops
        '
        Me.lbFlavor9_drops.AutoSize = True
        Me.lbFlavor9_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor9_drops.Name = "lbFlavor9_drops"
        Me.lbFlavor9_drops.Text = "0"
        '
        'lbFlavor9_ml
        '
        Me.lbFlavor9_ml.AutoSize = True
        Me.lbFlavor9_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor9_ml.Name = "lbFlavor9_ml"
        Me.lbFlavor9_ml.Text = "0"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(8, 10)
        Me.Label106.Name = "Label106"
        Me.Label106.Text = "Flavor 9"
        '
        'lbFlav9Grams
        '
        Me.lbFlav9Grams.AutoSize = True
        Me.lbFlav9Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav9Grams.Name = "lbFlav9Grams"
        Me.lbFlav9Grams.Text = "0"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.lbFlavor8_per)
        Me.GroupBox16.Controls.Add(Me.lbFlavor8_drops)
        Me.GroupBox16.Controls.Add(Me.lbFlavor8_ml)
        Me.GroupBox16.Controls.Add(Me.Label110)
        Me.GroupBox16.Controls.Add(Me.lbFlav8Grams)
        Me.GroupBox16.Location = New System.Drawing.Point(460, 350)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor8_per
        '
        Me.lbFlavor8_per.AutoSize = True
        Me.lbFlavor8_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor8_per.Name = "lbFlavor8_per"
        Me.lbFlavor8_per.Text = "0"
        '
        'lbFlavor8_drops
        '
        Me.lbFlavor8_drops.AutoSize = True
        Me.lbFlavor8_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor8_drops.Name = "lbFlavor8_drops"
        Me.lbFlavor8_drops.Text = "0"
        '
        'lbFlavor8_ml
        '
        Me.lbFlavor8_ml.AutoSize = True
        Me.lbFlavor8_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor8_ml.Name = "lbFlavor8_ml"
        Me.lbFlavor8_ml.Text = "0"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(8, 10)
        Me.Label110.Name = "Label110"
        Me.Label110.Text = "Flavor 8"
        '
        'lbFlav8Grams
        '
        Me.lbFlav8Grams.AutoSize = True
        Me.lbFlav8Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav8Grams.Name = "lbFlav8Grams"
        Me.lbFlav8Grams.Text = "0"
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.lbFlavor7_per)
        Me.GroupBox12.Controls.Add(Me.lbFlavor7_drops)
        Me.GroupBox12.Controls.Add(Me.lbFlavor7_ml)
        Me.GroupBox12.Controls.Add(Me.Label78)
        Me.GroupBox12.Controls.Add(Me.lbFlav7Grams)
        Me.GroupBox12.Location = New System.Drawing.Point(460, 324)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor7_per
        '
        Me.lbFlavor7_per.AutoSize = True
        Me.lbFlavor7_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor7_per.Name = "lbFlavor7_per"
        Me.lbFlavor7_per.Text = "0"
        '
        'lbFlavor7_drops
        '
        Me.lbFlavor7_drops.AutoSize = True
        Me.lbFlavor7_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor7_drops.Name = "lbFlavor7_drops"
        Me.lbFlavor7_drops.Text = "0"
        '
        'lbFlavor7_ml
        '
        Me.lbFlavor7_ml.AutoSize = True
        Me.lbFlavor7_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor7_ml.Name = "lbFlavor7_ml"
        Me.lbFlavor7_ml.Text = "0"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(8, 10)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Flavor 7"
        '
        'lbFlav7Grams
        '
        Me.lbFlav7Grams.AutoSize = True
        Me.lbFlav7Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav7Grams.Name = "lbFlav7Grams"
        Me.lbFlav7Grams.Text = "0"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.lbFlavor6_per)
        Me.GroupBox13.Controls.Add(Me.lbFlavor6_drops)
        Me.GroupBox13.Controls.Add(Me.lbFlavor6_ml)
        Me.GroupBox13.Controls.Add(Me.Label82)
        Me.GroupBox13.Controls.Add(Me.lbFlav6Grams)
        Me.GroupBox13.Location = New System.Drawing.Point(460, 298)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor6_per
        '
        Me.lbFlavor6_per.AutoSize = True
        Me.lbFlavor6_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor6_per.Name = "lbFlavor6_per"
        Me.lbFlavor6_per.Text = "0"
        '
        'lbFlavor6_drops
        '
        Me.lbFlavor6_drops.AutoSize = True
        Me.lbFlavor6_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor6_drops.Name = "lbFlavor6_drops"
        Me.lbFlavor6_drops.Text = "0"
        '
        'lbFlavor6_ml
        '
        Me.lbFlavor6_ml.AutoSize = True
        Me.lbFlavor6_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor6_ml.Name = "lbFlavor6_ml"
        Me.lbFlavor6_ml.Text = "0"
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Location = New System.Drawing.Point(8, 10)
        Me.Label82.Name = "Label82"
        Me.Label82.Text = "Flavor 6"
        '
        'lbFlav6Grams
        '
        Me.lbFlav6Grams.AutoSize = True
        Me.lbFlav6Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav6Grams.Name = "lbFlav6Grams"
        Me.lbFlav6Grams.Text = "0"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(460, 462)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(90, 28)
        Me.Button1.TabIndex = 65
        Me.Button1.Text = "Calculate"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(656, 496)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 28)
        Me.Button2.TabIndex = 71
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(520, 537)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.TabIndex = 72
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.liquid-supplies.example"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(656, 462)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 28)
        Me.Button3.TabIndex = 67
        Me.Button3.Text = "Nic Mix"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(460, 537)
        Me.Label25.Name = "Label25"
        Me.Label25.Text = "Supplies:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(560, 50)
        Me.Label26.Name = "Label26"
        Me.Label26.Text = "ml"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.lbNic_per)
        Me.GroupBox4.Controls.Add(Me.lbNic_drops)
        Me.GroupBox4.Controls.Add(Me.lbNic_ml)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.lbNicGrams)
        Me.GroupBox4.Location = New System.Drawing.Point(460, 64)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(390, 27)
        '
        'lbNic_per
        '
        Me.lbNic_per.AutoSize = True
        Me.lbNic_per.Location = New System.Drawing.Point(220, 9)
        Me.lbNic_per.Name = "lbNic_per"
        Me.lbNic_per.Text = "0"
        '
        'lbNic_drops
        '
        Me.lbNic_drops.AutoSize = True
        Me.lbNic_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbNic_drops.Name = "lbNic_drops"
        Me.lbNic_drops.Text = "0"
        '
        'lbNic_ml
        '
        Me.lbNic_ml.AutoSize = True
        Me.lbNic_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbNic_ml.Name = "lbNic_ml"
        Me.lbNic_ml.Text = "0"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(8, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "Nicotine"
        '
        'lbNicGrams
        '
        Me.lbNicGrams.AutoSize = True
        Me.lbNicGrams.Location = New System.Drawing.Point(280, 9)
        Me.lbNicGrams.Name = "lbNicGrams"
        Me.lbNicGrams.Text = "0"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lbFlavor2_per)
        Me.GroupBox6.Controls.Add(Me.lbFlavor2_drops)
        Me.GroupBox6.Controls.Add(Me.lbFlavor2_ml)
        Me.GroupBox6.Controls.Add(Me.Label30)
        Me.GroupBox6.Controls.Add(Me.lbFlav2Grams)
        Me.GroupBox6.Location = New System.Drawing.Point(460, 194)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor2_per
        '
        Me.lbFlavor2_per.AutoSize = True
        Me.lbFlavor2_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor2_per.Name = "lbFlavor2_per"
        Me.lbFlavor2_per.Text = "0"
        '
        'lbFlavor2_drops
        '
        Me.lbFlavor2_drops.AutoSize = True
        Me.lbFlavor2_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor2_drops.Name = "lbFlavor2_drops"
        Me.lbFlavor2_drops.Text = "0"
        '
        'lbFlavor2_ml
        '
        Me.lbFlavor2_ml.AutoSize = True
        Me.lbFlavor2_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor2_ml.Name = "lbFlavor2_ml"
        Me.lbFlavor2_ml.Text = "0"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(8, 10)
        Me.Label30.Name = "Label30"
        Me.Label30.Text = "Flavor 2"
        '
        'lbFlav2Grams
        '
        Me.lbFlav2Grams.AutoSize = True
        Me.lbFlav2Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav2Grams.Name = "lbFlav2Grams"
        Me.lbFlav2Grams.Text = "0"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lbPG_per)
        Me.GroupBox5.Controls.Add(Me.lbPG_drops)
        Me.GroupBox5.Controls.Add(Me.lbPG_ml)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.lbPgGrams)
        Me.GroupBox5.Location = New System.Drawing.Point(460, 90)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(390, 27)
        '
        'lbPG_per
        '
        Me.lbPG_per.AutoSize = True
        Me.lbPG_per.Location = New System.Drawing.Point(220, 9)
        Me.lbPG_per.Name = "lbPG_per"
        Me.lbPG_per.Text = "0"
        '
        'lbPG_drops
        '
        Me.lbPG_drops.AutoSize = True
        Me.lbPG_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbPG_drops.Name = "lbPG_drops"
        Me.lbPG_drops.Text = "0"
        '
        'lbPG_ml
        '
        Me.lbPG_ml.AutoSize = True
        Me.lbPG_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbPG_ml.Name = "lbPG_ml"
        Me.lbPG_ml.Text = "0"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(8, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "PG"
        '
        'lbPgGrams
        '
        Me.lbPgGrams.AutoSize = True
        Me.lbPgGrams.Location = New System.Drawing.Point(280, 9)
        Me.lbPgGrams.Name = "lbPgGrams"
        Me.lbPgGrams.Text = "0"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.lbWater_per)
        Me.GroupBox8.Controls.Add(Me.lbWater_drops)
        Me.GroupBox8.Controls.Add(Me.lbWater_ml)
        Me.GroupBox8.Controls.Add(Me.Label15)
        Me.GroupBox8.Controls.Add(Me.lbWaterGrams)
        Me.GroupBox8.Location = New System.Drawing.Point(460, 142)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(390, 27)
        '
        'lbWater_per
        '
        Me.lbWater_per.AutoSize = True
        Me.lbWater_per.Location = New System.Drawing.Point(220, 9)
        Me.lbWater_per.Name = "lbWater_per"
        Me.lbWater_per.Text = "0"
        '
        'lbWater_drops
        '
        Me.lbWater_drops.AutoSize = True
        Me.lbWater_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbWater_drops.Name = "lbWater_drops"
        Me.lbWater_drops.Text = "0"
        '
        'lbWater_ml
        '
        Me.lbWater_ml.AutoSize = True
        Me.lbWater_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbWater_ml.Name = "lbWater_ml"
        Me.lbWater_ml.Text = "0"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(8, 10)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "Water"
        '
        'lbWaterGrams
        '
        Me.lbWaterGrams.AutoSize = True
        Me.lbWaterGrams.Location = New System.Drawing.Point(280, 9)
        Me.lbWaterGrams.Name = "lbWaterGrams"
        Me.lbWaterGrams.Text = "0"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lbFlavor1_per)
        Me.GroupBox7.Controls.Add(Me.lbFlavor1_drops)
        Me.GroupBox7.Controls.Add(Me.lbFlavor1_ml)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.lbFlav1Grams)
        Me.GroupBox7.Location = New System.Drawing.Point(460, 168)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor1_per
        '
        Me.lbFlavor1_per.AutoSize = True
        Me.lbFlavor1_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor1_per.Name = "lbFlavor1_per"
        Me.lbFlavor1_per.Text = "0"
        '
        'lbFlavor1_drops
        '
        Me.lbFlavor1_drops.AutoSize = True
        Me.lbFlavor1_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor1_drops.Name = "lbFlavor1_drops"
        Me.lbFlavor1_drops.Text = "0"
        '
        'lbFlavor1_ml
        '
        Me.lbFlavor1_ml.AutoSize = True
        Me.lbFlavor1_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor1_ml.Name = "lbFlavor1_ml"
        Me.lbFlavor1_ml.Text = "0"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(8, 10)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "Flavor 1"
        '
        'lbFlav1Grams
        '
        Me.lbFlav1Grams.AutoSize = True
        Me.lbFlav1Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav1Grams.Name = "lbFlav1Grams"
        Me.lbFlav1Grams.Text = "0"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(620, 50)
        Me.Label33.Name = "Label33"
        Me.Label33.Text = "drops"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.lbFlavor3_per)
        Me.GroupBox9.Controls.Add(Me.lbFlavor3_drops)
        Me.GroupBox9.Controls.Add(Me.lbFlavor3_ml)
        Me.GroupBox9.Controls.Add(Me.Label37)
        Me.GroupBox9.Controls.Add(Me.lbFlav3Grams)
        Me.GroupBox9.Location = New System.Drawing.Point(460, 220)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor3_per
        '
        Me.lbFlavor3_per.AutoSize = True
        Me.lbFlavor3_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor3_per.Name = "lbFlavor3_per"
        Me.lbFlavor3_per.Text = "0"
        '
        'lbFlavor3_drops
        '
        Me.lbFlavor3_drops.AutoSize = True
        Me.lbFlavor3_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor3_drops.Name = "lbFlavor3_drops"
        Me.lbFlavor3_drops.Text = "0"
        '
        'lbFlavor3_ml
        '
        Me.lbFlavor3_ml.AutoSize = True
        Me.lbFlavor3_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor3_ml.Name = "lbFlavor3_ml"
        Me.lbFlavor3_ml.Text = "0"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(8, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Text = "Flavor 3"
        '
        'lbFlav3Grams
        '
        Me.lbFlav3Grams.AutoSize = True
        Me.lbFlav3Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav3Grams.Name = "lbFlav3Grams"
        Me.lbFlav3Grams.Text = "0"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.lbFlavor4_per)
        Me.GroupBox10.Controls.Add(Me.lbFlavor4_drops)
        Me.GroupBox10.Controls.Add(Me.lbFlavor4_ml)
        Me.GroupBox10.Controls.Add(Me.Label38)
        Me.GroupBox10.Controls.Add(Me.lbFlav4Grams)
        Me.GroupBox10.Location = New System.Drawing.Point(460, 246)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor4_per
        '
        Me.lbFlavor4_per.AutoSize = True
        Me.lbFlavor4_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor4_per.Name = "lbFlavor4_per"
        Me.lbFlavor4_per.Text = "0"
        '
        'lbFlavor4_drops
        '
        Me.lbFlavor4_drops.AutoSize = True
        Me.lbFlavor4_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor4_drops.Name = "lbFlavor4_drops"
        Me.lbFlavor4_drops.Text = "0"
        '
        'lbFlavor4_ml
        '
        Me.lbFlavor4_ml.AutoSize = True
        Me.lbFlavor4_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor4_ml.Name = "lbFlavor4_ml"
        Me.lbFlavor4_ml.Text = "0"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(8, 10)
        Me.Label38.Name = "Label38"
        Me.Label38.Text = "Flavor 4"
        '
        'lbFlav4Grams
        '
        Me.lbFlav4Grams.AutoSize = True
        Me.lbFlav4Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav4Grams.Name = "lbFlav4Grams"
        Me.lbFlav4Grams.Text = "0"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.lbFlavor5_per)
        Me.GroupBox11.Controls.Add(Me.lbFlavor5_drops)
        Me.GroupBox11.Controls.Add(Me.lbFlavor5_ml)
        Me.GroupBox11.Controls.Add(Me.Label39)
        Me.GroupBox11.Controls.Add(Me.lbFlav5Grams)
        Me.GroupBox11.Location = New System.Drawing.Point(460, 272)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor5_per
        '
        Me.lbFlavor5_per.AutoSize = True
        Me.lbFlavor5_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor5_per.Name = "lbFlavor5_per"
        Me.lbFlavor5_per.Text = "0"
        '
        'lbFlavor5_drops
        '
        Me.lbFlavor5_drops.AutoSize = True
        Me.lbFlavor5_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor5_drops.Name = "lbFlavor5_drops"
        Me.lbFlavor5_drops.Text = "0"
        '
        'lbFlavor5_ml
        '
        Me.lbFlavor5_ml.AutoSize = True
        Me.lbFlavor5_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor5_ml.Name = "lbFlavor5_ml"
        Me.lbFlavor5_ml.Text = "0"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(8, 10)
        Me.Label39.Name = "Label39"
        Me.Label39.Text = "Flavor 5"
        '
        'lbFlav5Grams
        '
        Me.lbFlav5Grams.AutoSize = True
        Me.lbFlav5Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav5Grams.Name = "lbFlav5Grams"
        Me.lbFlav5Grams.Text = "0"
        '
        'lbFileName
        '
        Me.lbFileName.AutoSize = True
        Me.lbFileName.Location = New System.Drawing.Point(540, 33)
        Me.lbFileName.Name = "lbFileName"
        Me.lbFileName.Text = "Default.dft"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(754, 462)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 28)
        Me.Button4.TabIndex = 68
        Me.Button4.Text = "Notes"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Location = New System.Drawing.Point(460, 496)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(90, 28)
        Me.btnPrint.TabIndex = 69
        Me.btnPrint.Text = "Print Card"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnPrintForm
        '
        Me.btnPrintForm.Location = New System.Drawing.Point(558, 496)
        Me.btnPrintForm.Name = "btnPrintForm"
        Me.btnPrintForm.Size = New System.Drawing.Size(90, 28)
        Me.btnPrintForm.TabIndex = 70
        Me.btnPrintForm.Text = "Print Form"
        Me.btnPrintForm.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(558, 462)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(90, 28)
        Me.Button5.TabIndex = 66
        Me.Button5.Text = "Load Default"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lbVG_per)
        Me.GroupBox3.Controls.Add(Me.lbVG_drops)
        Me.GroupBox3.Controls.Add(Me.lbVG_ml)
        Me.GroupBox3.Controls.Add(Me.Label36)
        Me.GroupBox3.Controls.Add(Me.lbVgGrams)
        Me.GroupBox3.Location = New System.Drawing.Point(460, 116)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(390, 27)
        '
        'lbVG_per
        '
        Me.lbVG_per.AutoSize = True
        Me.lbVG_per.Location = New System.Drawing.Point(220, 9)
        Me.lbVG_per.Name = "lbVG_per"
        Me.lbVG_per.Text = "0"
        '
        'lbVG_drops
        '
        Me.lbVG_drops.AutoSize = True
        Me.lbVG_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbVG_drops.Name = "lbVG_drops"
        Me.lbVG_drops.Text = "0"
        '
        'lbVG_ml
        '
        Me.lbVG_ml.AutoSize = True
        Me.lbVG_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbVG_ml.Name = "lbVG_ml"
        Me.lbVG_ml.Text = "0"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(8, 10)
        Me.Label36.Name = "Label36"
        Me.Label36.Text = "VG"
        '
        'lbVgGrams
        '
        Me.lbVgGrams.AutoSize = True
        Me.lbVgGrams.Location = New System.Drawing.Point(280, 9)
        Me.lbVgGrams.Name = "lbVgGrams"
        Me.lbVgGrams.Text = "0"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(750, 530)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(805, 530)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(45, 45)
        Me.PictureBox2.TabStop = False
        '
        'CommentBox
        '
        Me.CommentBox.Location = New System.Drawing.Point(10, 515)
        Me.CommentBox.Name = "CommentBox"
        Me.CommentBox.Multiline = True
        Me.CommentBox.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.CommentBox.Size = New System.Drawing.Size(440, 75)
        Me.CommentBox.TabIndex = 64
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(740, 50)
        Me.Label99.Name = "Label99"
        Me.Label99.Text = "grams"
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Location = New System.Drawing.Point(468, 436)
        Me.Label100.Name = "Label100"
        Me.Label100.Text = "Flavor total"
        '
        'lbFlavTot_ml
        '
        Me.lbFlavTot_ml.AutoSize = True
        Me.lbFlavTot_ml.Location = New System.Drawing.Point(560, 436)
        Me.lbFlavTot_ml.Name = "lbFlavTot_ml"
        Me.lbFlavTot_ml.Text = "0"
        '
        'lbFlavTot_drops
        '
        Me.lbFlavTot_drops.AutoSize = True
        Me.lbFlavTot_drops.Location = New System.Drawing.Point(620, 436)
        Me.lbFlavTot_drops.Name = "lbFlavTot_drops"
        Me.lbFlavTot_drops.Text = "0"
        '
        'lbFlavTot_per
        '
        Me.lbFlavTot_per.AutoSize = True
        Me.lbFlavTot_per.Location = New System.Drawing.Point(680, 436)
        Me.lbFlavTot_per.Name = "lbFlavTot_per"
        Me.lbFlavTot_per.Text = "0"
        '
        'lbFlavTot_grams
        '
        Me.lbFlavTot_grams.AutoSize = True
        Me.lbFlavTot_grams.Location = New System.Drawing.Point(740, 436)
        Me.lbFlavTot_grams.Name = "lbFlavTot_grams"
        Me.lbFlavTot_grams.Text = "0"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtDrops)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label24)
        Me.GroupBox1.Controls.Add(Me.txtPG_Ratio)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.txtVG_Ratio)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.txtVG_Ratio_Base)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.txtPG_Ratio_Base)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Controls.Add(Me.ckPG1)
        Me.GroupBox1.Controls.Add(Me.ckVG1)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.txtTargetNic)
        Me.GroupBox1.Controls.Add(Me.txtNicBase)
        Me.GroupBox1.Controls.Add(Me.txtWater)
        Me.GroupBox1.Controls.Add(Me.txtAmount)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(10, 28)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(440, 180)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.Text = "Mix"
        '
        'txtDrops
        '
        Me.txtDrops.Location = New System.Drawing.Point(110, 148)
        Me.txtDrops.Name = "txtDrops"
        Me.txtDrops.Size = New System.Drawing.Size(50, 20)
        Me.txtDrops.TabIndex = 12
        Me.txtDrops.Text = "20"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(10, 151)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "Drops per ml"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(275, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Text = "%"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(355, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Text = "%"
        '
        'txtPG_Ratio
        '
        Me.txtPG_Ratio.Location = New System.Drawing.Point(238, 72)
        Me.txtPG_Ratio.Name = "txtPG_Ratio"
        Me.txtPG_Ratio.Size = New System.Drawing.Size(35, 20)
        Me.txtPG_Ratio.TabIndex = 7
        Me.txtPG_Ratio.Text = "50"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(215, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "PG"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(295, 75)
        Me.Label34.Name = "Label34"
        Me.Label34.Text = "VG"
        '
        'txtVG_Ratio
        '
        Me.txtVG_Ratio.Location = New System.Drawing.Point(318, 72)
        Me.txtVG_Ratio.Name = "txtVG_Ratio"
        Me.txtVG_Ratio.Size = New System.Drawing.Size(35, 20)
        Me.txtVG_Ratio.TabIndex = 8
        Me.txtVG_Ratio.Text = "50"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(355, 23)
        Me.Label41.Name = "Label41"
        Me.Label41.Text = "%"
        '
        'txtVG_Ratio_Base
        '
        Me.txtVG_Ratio_Base.Location = New System.Drawing.Point(318, 20)
        Me.txtVG_Ratio_Base.Name = "txtVG_Ratio_Base"
        Me.txtVG_Ratio_Base.Size = New System.Drawing.Size(35, 20)
        Me.txtVG_Ratio_Base.TabIndex = 4
        Me.txtVG_Ratio_Base.Text = "50"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(295, 23)
        Me.Label42.Name = "Label42"
        Me.Label42.Text = "VG"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(275, 23)
        Me.Label35.Name = "Label35"
        Me.Label35.Text = "%"
        '
        'txtPG_Ratio_Base
        '
        Me.txtPG_Ratio_Base.Location = New System.Drawing.Point(238, 20)
        Me.txtPG_Ratio_Base.Name = "txtPG_Ratio_Base"
        Me.txtPG_Ratio_Base.Size = New System.Drawing.Size(35, 20)
        Me.txtPG_Ratio_Base.TabIndex = 3
        Me.txtPG_Ratio_Base.Text = "50"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(215, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Text = "PG"
        '
        'ckPG1
        '
        Me.ckPG1.AutoSize = True
        Me.ckPG1.Location = New System.Drawing.Point(238, 98)
        Me.ckPG1.Name = "ckPG1"
        Me.ckPG1.TabIndex = 10
        Me.ckPG1.Text = "Max PG"
        '
        'ckVG1
        '
        Me.ckVG1.AutoSize = True
        Me.ckVG1.Location = New System.Drawing.Point(318, 98)
        Me.ckVG1.Name = "ckVG1"
        Me.ckVG1.TabIndex = 11
        Me.ckVG1.Text = "Max VG"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 75)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Amount"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Target nicotine"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Nicotine base"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(162, 101)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "%"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 101)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Water"
        '
        'txtTargetNic
        '
        Me.txtTargetNic.Location = New System.Drawing.Point(110, 46)
        Me.txtTargetNic.Name = "txtTargetNic"
        Me.txtTargetNic.Size = New System.Drawing.Size(50, 20)
        Me.txtTargetNic.TabIndex = 5
        Me.txtTargetNic.Text = "12"
        '
        'txtNicBase
        '
        Me.txtNicBase.Location = New System.Drawing.Point(110, 20)
        Me.txtNicBase.Name = "txtNicBase"
        Me.txtNicBase.Size = New System.Drawing.Size(50, 20)
        Me.txtNicBase.TabIndex = 2
        Me.txtNicBase.Text = "100"
        '
        'txtWater
        '
        Me.txtWater.Location = New System.Drawing.Point(110, 98)
        Me.txtWater.Name = "txtWater"
        Me.txtWater.Size = New System.Drawing.Size(50, 20)
        Me.txtWater.TabIndex = 9
        Me.txtWater.Text = "0"
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(110, 72)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New System.Drawing.Size(50, 20)
        Me.txtAmount.TabIndex = 6
        Me.txtAmount.Text = "10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(162, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "mg/ml"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(215, 50)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "Target PG/VG of the mix:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(162, 75)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "ml"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(162, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "mg/ml"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label16)
        Me.GroupBox2.Controls.Add(Me.txtFlav1Label)
        Me.GroupBox2.Controls.Add(Me.txtFlav2Label)
        Me.GroupBox2.Controls.Add(Me.txtFlav3Label)
        Me.GroupBox2.Controls.Add(Me.txtFlav4Label)
        Me.GroupBox2.Controls.Add(Me.txtFlav5Label)
        Me.GroupBox2.Controls.Add(Me.txtFlavor3)
        Me.GroupBox2.Controls.Add(Me.txtFlavor4)
        Me.GroupBox2.Controls.Add(Me.txtFlavor5)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Label28)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Label59)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav5)
        Me.GroupBox2.Controls.Add(Me.Label60)
        Me.GroupBox2.Controls.Add(Me.Label61)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav5)
        Me.GroupBox2.Controls.Add(Me.Label62)
        Me.GroupBox2.Controls.Add(Me.Label55)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav4)
        Me.GroupBox2.Controls.Add(Me.Label56)
        Me.GroupBox2.Controls.Add(Me.Label57)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav4)
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label51)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav3)
        Me.GroupBox2.Controls.Add(Me.Label52)
        Me.GroupBox2.Controls.Add(Me.Label53)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav3)
        Me.GroupBox2.Controls.Add(Me.Label54)
        Me.GroupBox2.Controls.Add(Me.Label47)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav2)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label49)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav2)
        Me.GroupBox2.Controls.Add(Me.Label50)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav1)
        Me.GroupBox2.Controls.Add(Me.Label46)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav1)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_1)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_5)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_4)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_3)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_2)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_7)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_6)
        Me.GroupBox2.Controls.Add(Me.Label63)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav7)
        Me.GroupBox2.Controls.Add(Me.Label64)
        Me.GroupBox2.Controls.Add(Me.Label65)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav7)
        Me.GroupBox2.Controls.Add(Me.Label66)
        Me.GroupBox2.Controls.Add(Me.Label67)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav6)
        Me.GroupBox2.Controls.Add(Me.Label68)
        Me.GroupBox2.Controls.Add(Me.Label69)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav6)
        Me.GroupBox2.Controls.Add(Me.Label70)
        Me.GroupBox2.Controls.Add(Me.txtFlav7Label)
        Me.GroupBox2.Controls.Add(Me.Label71)
        Me.GroupBox2.Controls.Add(Me.txtFlavor7)
        Me.GroupBox2.Controls.Add(Me.Label72)
        Me.GroupBox2.Controls.Add(Me.txtFlav6Label)
        Me.GroupBox2.Controls.Add(Me.Label73)
        Me.GroupBox2.Controls.Add(Me.txtFlavor6)
        Me.GroupBox2.Controls.Add(Me.Label74)
        Me.GroupBox2.Controls.Add(Me.Label76)
        Me.GroupBox2.Controls.Add(Me.Label75)
        Me.GroupBox2.Controls.Add(Me.Label77)
        Me.GroupBox2.Controls.Add(Me.Label79)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_10)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_9)
        Me.GroupBox2.Controls.Add(Me.Label80)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav10)
        Me.GroupBox2.Controls.Add(Me.Label81)
        Me.GroupBox2.Controls.Add(Me.Label83)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav10)
        Me.GroupBox2.Controls.Add(Me.Label84)
        Me.GroupBox2.Controls.Add(Me.Label85)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav9)
        Me.GroupBox2.Controls.Add(Me.Label86)
        Me.GroupBox2.Controls.Add(Me.Label87)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav9)
        Me.GroupBox2.Controls.Add(Me.Label88)
        Me.GroupBox2.Controls.Add(Me.txtFlav10Label)
        Me.GroupBox2.Controls.Add(Me.Label89)
        Me.GroupBox2.Controls.Add(Me.txtFlavor10)
        Me.GroupBox2.Controls.Add(Me.Label90)
        Me.GroupBox2.Controls.Add(Me.txtFlav9Label)
        Me.GroupBox2.Controls.Add(Me.Label91)
        Me.GroupBox2.Controls.Add(Me.txtFlavor9)
        Me.GroupBox2.Controls.Add(Me.Label92)
        Me.GroupBox2.Controls.Add(Me.ckbx_0_8)
        Me.GroupBox2.Controls.Add(Me.Label93)
        Me.GroupBox2.Controls.Add(Me.txtVG_Flav8)
        Me.GroupBox2.Controls.Add(Me.Label94)
        Me.GroupBox2.Controls.Add(Me.Label95)
        Me.GroupBox2.Controls.Add(Me.txtPG_Flav8)
        Me.GroupBox2.Controls.Add(Me.Label96)
        Me.GroupBox2.Controls.Add(Me.txtFlav8Label)
        Me.GroupBox2.Controls.Add(Me.Label97)
        Me.GroupBox2.Controls.Add(Me.txtFlavor8)
        Me.GroupBox2.Controls.Add(Me.Label98)
        Me.GroupBox2.Controls.Add(Me.txtFlavor1)
        Me.GroupBox2.Controls.Add(Me.txtFlavor2)
        Me.GroupBox2.Location = New System.Drawing.Point(10, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(440, 300)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.Text = "Flavors"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(213, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "%"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(213, 141)
        Me.Label22.Name = "Label22"
        Me.Label22.Text = "%"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(213, 115)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "%"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(213, 89)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "%"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(213, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "%"
        '
        'txtFlav1Label
        '
        Me.txtFlav1Label.Location = New System.Drawing.Point(62, 34)
        Me.txtFlav1Label.Name = "txtFlav1Label"
        Me.txtFlav1Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav1Label.TabIndex = 14
        '
        'txtFlav2Label
        '
        Me.txtFlav2Label.Location = New System.Drawing.Point(62, 60)
        Me.txtFlav2Label.Name = "txtFlav2Label"
        Me.txtFlav2Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav2Label.TabIndex = 19
        '
        'txtFlav3Label
        '
        Me.txtFlav3Label.Location = New System.Drawing.Point(62, 86)
        Me.txtFlav3Label.Name = "txtFlav3Label"
        Me.txtFlav3Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav3Label.TabIndex = 24
        '
        'txtFlav4Label
        '
        Me.txtFlav4Label.Location = New System.Drawing.Point(62, 112)
        Me.txtFlav4Label.Name = "txtFlav4Label"
        Me.txtFlav4Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav4Label.TabIndex = 29
        '
        'txtFlav5Label
        '
        Me.txtFlav5Label.Location = New System.Drawing.Point(62, 138)
        Me.txtFlav5Label.Name = "txtFlav5Label"
        Me.txtFlav5Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav5Label.TabIndex = 34
        '
        'txtFlavor3
        '
        Me.txtFlavor3.Location = New System.Drawing.Point(176, 86)
        Me.txtFlavor3.Name = "txtFlavor3"
        Me.txtFlavor3.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor3.TabIndex = 25
        Me.txtFlavor3.Text = "0"
        '
        'txtFlavor4
        '
        Me.txtFlavor4.Location = New System.Drawing.Point(176, 112)
        Me.txtFlavor4.Name = "txtFlavor4"
        Me.txtFlavor4.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor4.TabIndex = 30
        Me.txtFlavor4.Text = "0"
        '
        'txtFlavor5
        '
        Me.txtFlavor5.Location = New System.Drawing.Point(176, 138)
        Me.txtFlavor5.Name = "txtFlavor5"
        Me.txtFlavor5.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor5.TabIndex = 35
        Me.txtFlavor5.Text = "0"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 37)
        Me.Label27.Name = "Label27"
        Me.Label27.Text = "Flavor 1"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(8, 63)
        Me.Label28.Name = "Label28"
        Me.Label28.Text = "Flavor 2"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(8, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Text = "Flavor 3"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(8, 115)
        Me.Label31.Name = "Label31"
        Me.Label31.Text = "Flavor 4"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(8, 141)
        Me.Label32.Name = "Label32"
        Me.Label32.Text = "Flavor 5"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(359, 141)
        Me.Label59.Name = "Label59"
        Me.Label59.Text = "%"
        '
        'txtVG_Flav5
        '
        Me.txtVG_Flav5.Location = New System.Drawing.Point(325, 138)
        Me.txtVG_Flav5.Name = "txtVG_Flav5"
        Me.txtVG_Flav5.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav5.TabIndex = 37
        Me.txtVG_Flav5.Text = "0"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(303, 141)
        Me.Label60.Name = "Label60"
        Me.Label60.Text = "VG"
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(286, 141)
        Me.Label61.Name = "Label61"
        Me.Label61.Text = "%"
        '
        'txtPG_Flav5
        '
        Me.txtPG_Flav5.Location = New System.Drawing.Point(252, 138)
        Me.txtPG_Flav5.Name = "txtPG_Flav5"
        Me.txtPG_Flav5.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav5.TabIndex = 36
        Me.txtPG_Flav5.Text = "100"
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(230, 141)
        Me.Label62.Name = "Label62"
        Me.Label62.Text = "PG"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(359, 115)
        Me.Label55.Name = "Label55"
        Me.Label55.Text = "%"
        '
        'txtVG_Flav4
        '
        Me.txtVG_Flav4.Location = New System.Drawing.Point(325, 112)
        Me.txtVG_Flav4.Name = "txtVG_Flav4"
        Me.txtVG_Flav4.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav4.TabIndex = 32
        Me.txtVG_Flav4.Text = "0"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(303, 115)
        Me.Label56.Name = "Label56"
        Me.Label56.Text = "VG"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(286, 115)
        Me.Label57.Name = "Label57"
        Me.Label57.Text = "%"
        '
        'txtPG_Flav4
        '
        Me.txtPG_Flav4.Location = New System.Drawing.Point(252, 112)
        Me.txtPG_Flav4.Name = "txtPG_Flav4"
        Me.txtPG_Flav4.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav4.TabIndex = 31
        Me.txtPG_Flav4.Text = "100"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(230, 115)
        Me.Label58.Name = "Label58"
        Me.Label58.Text = "PG"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(359, 89)
        Me.Label51.Name = "Label51"
        Me.Label51.Text = "%"
        '
        'txtVG_Flav3
        '
        Me.txtVG_Flav3.Location = New System.Drawing.Point(325, 86)
        Me.txtVG_Flav3.Name = "txtVG_Flav3"
        Me.txtVG_Flav3.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav3.TabIndex = 27
        Me.txtVG_Flav3.Text = "0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(303, 89)
        Me.Label52.Name = "Label52"
        Me.Label52.Text = "VG"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(286, 89)
        Me.Label53.Name = "Label53"
        Me.Label53.Text = "%"
        '
        'txtPG_Flav3
        '
        Me.txtPG_Flav3.Location = New System.Drawing.Point(252, 86)
        Me.txtPG_Flav3.Name = "txtPG_Flav3"
        Me.txtPG_Flav3.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav3.TabIndex = 26
        Me.txtPG_Flav3.Text = "100"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(230, 89)
        Me.Label54.Name = "Label54"
        Me.Label54.Text = "PG"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(359, 63)
        Me.Label47.Name = "Label47"
        Me.Label47.Text = "%"
        '
        'txtVG_Flav2
        '
        Me.txtVG_Flav2.Location = New System.Drawing.Point(325, 60)
        Me.txtVG_Flav2.Name = "txtVG_Flav2"
        Me.txtVG_Flav2.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav2.TabIndex = 22
        Me.txtVG_Flav2.Text = "0"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(303, 63)
        Me.Label48.Name = "Label48"
        Me.Label48.Text = "VG"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(286, 63)
        Me.Label49.Name = "Label49"
        Me.Label49.Text = "%"
        '
        'txtPG_Flav2
        '
        Me.txtPG_Flav2.Location = New System.Drawing.Point(252, 60)
        Me.txtPG_Flav2.Name = "txtPG_Flav2"
        Me.txtPG_Flav2.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav2.TabIndex = 21
        Me.txtPG_Flav2.Text = "100"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(230, 63)
        Me.Label50.Name = "Label50"
        Me.Label50.Text = "PG"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(359, 37)
        Me.Label45.Name = "Label45"
        Me.Label45.Text = "%"
        '
        'txtVG_Flav1
        '
        Me.txtVG_Flav1.Location = New System.Drawing.Point(325, 34)
        Me.txtVG_Flav1.Name = "txtVG_Flav1"
        Me.txtVG_Flav1.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav1.TabIndex = 17
        Me.txtVG_Flav1.Text = "0"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(303, 37)
        Me.Label46.Name = "Label46"
        Me.Label46.Text = "VG"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(286, 37)
        Me.Label43.Name = "Label43"
        Me.Label43.Text = "%"
        '
        'txtPG_Flav1
        '
        Me.txtPG_Flav1.Location = New System.Drawing.Point(252, 34)
        Me.txtPG_Flav1.Name = "txtPG_Flav1"
        Me.txtPG_Flav1.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav1.TabIndex = 16
        Me.txtPG_Flav1.Text = "100"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(230, 37)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "PG"
        '
        'ckbx_0_1
        '
        Me.ckbx_0_1.AutoSize = True
        Me.ckbx_0_1.Location = New System.Drawing.Point(378, 35)
        Me.ckbx_0_1.Name = "ckbx_0_1"
        Me.ckbx_0_1.TabIndex = 18
        Me.ckbx_0_1.Text = "0/0"
        '
        'ckbx_0_5
        '
        Me.ckbx_0_5.AutoSize = True
        Me.ckbx_0_5.Location = New System.Drawing.Point(378, 139)
        Me.ckbx_0_5.Name = "ckbx_0_5"
        Me.ckbx_0_5.TabIndex = 38
        Me.ckbx_0_5.Text = "0/0"
        '
        'ckbx_0_4
        '
        Me.ckbx_0_4.AutoSize = True
        Me.ckbx_0_4.Location = New System.Drawing.Point(378, 113)
        Me.ckbx_0_4.Name = "ckbx_0_4"
        Me.ckbx_0_4.TabIndex = 33
        Me.ckbx_0_4.Text = "0/0"
        '
        'ckbx_0_3
        '
        Me.ckbx_0_3.AutoSize = True
        Me.ckbx_0_3.Location = New System.Drawing.Point(378, 87)
        Me.ckbx_0_3.Name = "ckbx_0_3"
        Me.ckbx_0_3.TabIndex = 28
        Me.ckbx_0_3.Text = "0/0"
        '
        'ckbx_0_2
        '
        Me.ckbx_0_2.AutoSize = True
        Me.ckbx_0_2.Location = New System.Drawing.Point(378, 61)
        Me.ckbx_0_2.Name = "ckbx_0_2"
        Me.ckbx_0_2.TabIndex = 23
        Me.ckbx_0_2.Text = "0/0"
        '
        'ckbx_0_7
        '
        Me.ckbx_0_7.AutoSize = True
        Me.ckbx_0_7.Location = New System.Drawing.Point(378, 191)
        Me.ckbx_0_7.Name = "ckbx_0_7"
        Me.ckbx_0_7.TabIndex = 48
        Me.ckbx_0_7.Text = "0/0"
        '
        'ckbx_0_6
        '
        Me.ckbx_0_6.AutoSize = True
        Me.ckbx_0_6.Location = New System.Drawing.Point(378, 165)
        Me.ckbx_0_6.Name = "ckbx_0_6"
        Me.ckbx_0_6.TabIndex = 43
        Me.ckbx_0_6.Text = "0/0"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(359, 193)
        Me.Label63.Name = "Label63"
        Me.Label63.Text = "%"
        '
        'txtVG_Flav7
        '
        Me.txtVG_Flav7.Location = New System.Drawing.Point(325, 190)
        Me.txtVG_Flav7.Name = "txtVG_Flav7"
        Me.txtVG_Flav7.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav7.TabIndex = 47
        Me.txtVG_Flav7.Text = "0"
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(303, 193)
        Me.Label64.Name = "Label64"
        Me.Label64.Text = "VG"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(286, 193)
        Me.Label65.Name = "Label65"
        Me.Label65.Text = "%"
        '
        'txtPG_Flav7
        '
        Me.txtPG_Flav7.Location = New System.Drawing.Point(252, 190)
        Me.txtPG_Flav7.Name = "txtPG_Flav7"
        Me.txtPG_Flav7.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav7.TabIndex = 46
        Me.txtPG_Flav7.Text = "100"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(230, 193)
        Me.Label66.Name = "Label66"
        Me.Label66.Text = "PG"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(359, 167)
        Me.Label67.Name = "Label67"
        Me.Label67.Text = "%"
        '
        'txtVG_Flav6
        '
        Me.txtVG_Flav6.Location = New System.Drawing.Point(325, 164)
        Me.txtVG_Flav6.Name = "txtVG_Flav6"
        Me.txtVG_Flav6.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav6.TabIndex = 42
        Me.txtVG_Flav6.Text = "0"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(303, 167)
        Me.Label68.Name = "Label68"
        Me.Label68.Text = "VG"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(286, 167)
        Me.Label69.Name = "Label69"
        Me.Label69.Text = "%"
        '
        'txtPG_Flav6
        '
        Me.txtPG_Flav6.Location = New System.Drawing.Point(252, 164)
        Me.txtPG_Flav6.Name = "txtPG_Flav6"
        Me.txtPG_Flav6.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav6.TabIndex = 41
        Me.txtPG_Flav6.Text = "100"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(230, 167)
        Me.Label70.Name = "Label70"
        Me.Label70.Text = "PG"
        '
        'txtFlav7Label
        '
        Me.txtFlav7Label.Location = New System.Drawing.Point(62, 190)
        Me.txtFlav7Label.Name = "txtFlav7Label"
        Me.txtFlav7Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav7Label.TabIndex = 44
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Location = New System.Drawing.Point(8, 193)
        Me.Label71.Name = "Label71"
        Me.Label71.Text = "Flavor 7"
        '
        'txtFlavor7
        '
        Me.txtFlavor7.Location = New System.Drawing.Point(176, 190)
        Me.txtFlavor7.Name = "txtFlavor7"
        Me.txtFlavor7.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor7.TabIndex = 45
        Me.txtFlavor7.Text = "0"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(213, 193)
        Me.Label72.Name = "Label72"
        Me.Label72.Text = "%"
        '
        'txtFlav6Label
        '
        Me.txtFlav6Label.Location = New System.Drawing.Point(62, 164)
        Me.txtFlav6Label.Name = "txtFlav6Label"
        Me.txtFlav6Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav6Label.TabIndex = 39
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(8, 167)
        Me.Label73.Name = "Label73"
        Me.Label73.Text = "Flavor 6"
        '
        'txtFlavor6
        '
        Me.txtFlavor6.Location = New System.Drawing.Point(176, 164)
        Me.txtFlavor6.Name = "txtFlavor6"
        Me.txtFlavor6.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor6.TabIndex = 40
        Me.txtFlavor6.Text = "0"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(213, 167)
        Me.Label74.Name = "Label74"
        Me.Label74.Text = "%"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(176, 16)
        Me.Label76.Name = "Label76"
        Me.Label76.Text = "%"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(62, 16)
        Me.Label75.Name = "Label75"
        Me.Label75.Text = "Flavor name"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(230, 16)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "PG / VG of the flavor"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(372, 16)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "No PG/VG"
        '
        'ckbx_0_10
        '
        Me.ckbx_0_10.AutoSize = True
        Me.ckbx_0_10.Location = New System.Drawing.Point(378, 269)
        Me.ckbx_0_10.Name = "ckbx_0_10"
        Me.ckbx_0_10.TabIndex = 63
        Me.ckbx_0_10.Text = "0/0"
        '
        'ckbx_0_9
        '
        Me.ckbx_0_9.AutoSize = True
        Me.ckbx_0_9.Location = New System.Drawing.Point(378, 243)
        Me.ckbx_0_9.Name = "ckbx_0_9"
        Me.ckbx_0_9.TabIndex = 58
        Me.ckbx_0_9.Text = "0/0"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(359, 271)
        Me.Label80.Name = "Label80"
        Me.Label80.Text = "%"
        '
        'txtVG_Flav10
        '
        Me.txtVG_Flav10.Location = New System.Drawing.Point(325, 268)
        Me.txtVG_Flav10.Name = "txtVG_Flav10"
        Me.txtVG_Flav10.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav10.TabIndex = 62
        Me.txtVG_Flav10.Text = "0"
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(303, 271)
        Me.Label81.Name = "Label81"
        Me.Label81.Text = "VG"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(286, 271)
        Me.Label83.Name = "Label83"
        Me.Label83.Text = "%"
        '
        'txtPG_Flav10
        '
        Me.txtPG_Flav10.Location = New System.Drawing.Point(252, 268)
        Me.txtPG_Flav10.Name = "txtPG_Flav10"
        Me.txtPG_Flav10.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav10.TabIndex = 61
        Me.txtPG_Flav10.Text = "100"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(230, 271)
        Me.Label84.Name = "Label84"
        Me.Label84.Text = "PG"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(359, 245)
        Me.Label85.Name = "Label85"
        Me.Label85.Text = "%"
        '
        'txtVG_Flav9
        '
        Me.txtVG_Flav9.Location = New System.Drawing.Point(325, 242)
        Me.txtVG_Flav9.Name = "txtVG_Flav9"
        Me.txtVG_Flav9.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav9.TabIndex = 57
        Me.txtVG_Flav9.Text = "0"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(303, 245)
        Me.Label86.Name = "Label86"
        Me.Label86.Text = "VG"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(286, 245)
        Me.Label87.Name = "Label87"
        Me.Label87.Text = "%"
        '
        'txtPG_Flav9
        '
        Me.txtPG_Flav9.Location = New System.Drawing.Point(252, 242)
        Me.txtPG_Flav9.Name = "txtPG_Flav9"
        Me.txtPG_Flav9.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav9.TabIndex = 56
        Me.txtPG_Flav9.Text = "100"
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(230, 245)
        Me.Label88.Name = "Label88"
        Me.Label88.Text = "PG"
        '
        'txtFlav10Label
        '
        Me.txtFlav10Label.Location = New System.Drawing.Point(62, 268)
        Me.txtFlav10Label.Name = "txtFlav10Label"
        Me.txtFlav10Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav10Label.TabIndex = 59
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(8, 271)
        Me.Label89.Name = "Label89"
        Me.Label89.Text = "Flavor 10"
        '
        'txtFlavor10
        '
        Me.txtFlavor10.Location = New System.Drawing.Point(176, 268)
        Me.txtFlavor10.Name = "txtFlavor10"
        Me.txtFlavor10.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor10.TabIndex = 60
        Me.txtFlavor10.Text = "0"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(213, 271)
        Me.Label90.Name = "Label90"
        Me.Label90.Text = "%"
        '
        'txtFlav9Label
        '
        Me.txtFlav9Label.Location = New System.Drawing.Point(62, 242)
        Me.txtFlav9Label.Name = "txtFlav9Label"
        Me.txtFlav9Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav9Label.TabIndex = 54
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(8, 245)
        Me.Label91.Name = "Label91"
        Me.Label91.Text = "Flavor 9"
        '
        'txtFlavor9
        '
        Me.txtFlavor9.Location = New System.Drawing.Point(176, 242)
        Me.txtFlavor9.Name = "txtFlavor9"
        Me.txtFlavor9.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor9.TabIndex = 55
        Me.txtFlavor9.Text = "0"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(213, 245)
        Me.Label92.Name = "Label92"
        Me.Label92.Text = "%"
        '
        'ckbx_0_8
        '
        Me.ckbx_0_8.AutoSize = True
        Me.ckbx_0_8.Location = New System.Drawing.Point(378, 217)
        Me.ckbx_0_8.Name = "ckbx_0_8"
        Me.ckbx_0_8.TabIndex = 53
        Me.ckbx_0_8.Text = "0/0"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(359, 219)
        Me.Label93.Name = "Label93"
        Me.Label93.Text = "%"
        '
        'txtVG_Flav8
        '
        Me.txtVG_Flav8.Location = New System.Drawing.Point(325, 216)
        Me.txtVG_Flav8.Name = "txtVG_Flav8"
        Me.txtVG_Flav8.Size = New System.Drawing.Size(32, 20)
        Me.txtVG_Flav8.TabIndex = 52
        Me.txtVG_Flav8.Text = "0"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(303, 219)
        Me.Label94.Name = "Label94"
        Me.Label94.Text = "VG"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(286, 219)
        Me.Label95.Name = "Label95"
        Me.Label95.Text = "%"
        '
        'txtPG_Flav8
        '
        Me.txtPG_Flav8.Location = New System.Drawing.Point(252, 216)
        Me.txtPG_Flav8.Name = "txtPG_Flav8"
        Me.txtPG_Flav8.Size = New System.Drawing.Size(32, 20)
        Me.txtPG_Flav8.TabIndex = 51
        Me.txtPG_Flav8.Text = "100"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(230, 219)
        Me.Label96.Name = "Label96"
        Me.Label96.Text = "PG"
        '
        'txtFlav8Label
        '
        Me.txtFlav8Label.Location = New System.Drawing.Point(62, 216)
        Me.txtFlav8Label.Name = "txtFlav8Label"
        Me.txtFlav8Label.Size = New System.Drawing.Size(110, 20)
        Me.txtFlav8Label.TabIndex = 49
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(8, 219)
        Me.Label97.Name = "Label97"
        Me.Label97.Text = "Flavor 8"
        '
        'txtFlavor8
        '
        Me.txtFlavor8.Location = New System.Drawing.Point(176, 216)
        Me.txtFlavor8.Name = "txtFlavor8"
        Me.txtFlavor8.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor8.TabIndex = 50
        Me.txtFlavor8.Text = "0"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(213, 219)
        Me.Label98.Name = "Label98"
        Me.Label98.Text = "%"
        '
        'txtFlavor1
        '
        Me.txtFlavor1.Location = New System.Drawing.Point(176, 34)
        Me.txtFlavor1.Name = "txtFlavor1"
        Me.txtFlavor1.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor1.TabIndex = 15
        Me.txtFlavor1.Text = "0"
        '
        'txtFlavor2
        '
        Me.txtFlavor2.Location = New System.Drawing.Point(176, 60)
        Me.txtFlavor2.Name = "txtFlavor2"
        Me.txtFlavor2.Size = New System.Drawing.Size(36, 20)
        Me.txtFlavor2.TabIndex = 20
        Me.txtFlavor2.Text = "0"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(680, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "%"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(460, 30)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Results"
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.lbFlavor10_per)
        Me.GroupBox14.Controls.Add(Me.lbFlavor10_drops)
        Me.GroupBox14.Controls.Add(Me.lbFlavor10_ml)
        Me.GroupBox14.Controls.Add(Me.Label102)
        Me.GroupBox14.Controls.Add(Me.lbFlav10Grams)
        Me.GroupBox14.Location = New System.Drawing.Point(460, 402)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(390, 27)
        '
        'lbFlavor10_per
        '
        Me.lbFlavor10_per.AutoSize = True
        Me.lbFlavor10_per.Location = New System.Drawing.Point(220, 9)
        Me.lbFlavor10_per.Name = "lbFlavor10_per"
        Me.lbFlavor10_per.Text = "0"
        '
        'lbFlavor10_drops
        '
        Me.lbFlavor10_drops.AutoSize = True
        Me.lbFlavor10_drops.Location = New System.Drawing.Point(160, 9)
        Me.lbFlavor10_drops.Name = "lbFlavor10_drops"
        Me.lbFlavor10_drops.Text = "0"
        '
        'lbFlavor10_ml
        '
        Me.lbFlavor10_ml.AutoSize = True
        Me.lbFlavor10_ml.Location = New System.Drawing.Point(100, 9)
        Me.lbFlavor10_ml.Name = "lbFlavor10_ml"
        Me.lbFlavor10_ml.Text = "0"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(8, 10)
        Me.Label102.Name = "Label102"
        Me.Label102.Text = "Flavor 10"
        '
        'lbFlav10Grams
        '
        Me.lbFlav10Grams.AutoSize = True
        Me.lbFlav10Grams.Location = New System.Drawing.Point(280, 9)
        Me.lbFlav10Grams.Name = "lbFlav10Grams"
        Me.lbFlav10Grams.Text = "0"
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintForm1
        '
        Me.PrintForm1.Form = Me
        '
        'Form1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(860, 600)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.lbFlavTot_grams)
        Me.Controls.Add(Me.lbFlavTot_per)
        Me.Controls.Add(Me.lbFlavTot_drops)
        Me.Controls.Add(Me.lbFlavTot_ml)
        Me.Controls.Add(Me.Label100)
        Me.Controls.Add(Me.Label99)
        Me.Controls.Add(Me.CommentBox)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.btnPrintForm)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.lbFileName)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.MenuStrip1)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "eJuice Me Up"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CommentBox As System.Windows.Forms.TextBox
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

    End Sub
    Friend WithEvents ckbx_0_10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckbx_0_9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav10 As System.Windows.Forms.TextBox
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav10 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav9 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav9 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents txtFlav10Label As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor10 As System.Windows.Forms.TextBox
    Friend WithEvents Label90 As System.Windows.Forms.Label
    Friend WithEvents txtFlav9Label As System.Windows.Forms.TextBox
    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor9 As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents ckbx_0_8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents txtVG_Flav8 As System.Windows.Forms.TextBox
    Friend WithEvents Label94 As System.Windows.Forms.Label
    Friend WithEvents Label95 As System.Windows.Forms.Label
    Friend WithEvents txtPG_Flav8 As System.Windows.Forms.TextBox
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents txtFlav8Label As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents txtFlavor8 As System.Windows.Forms.TextBox
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Private Sub txtFlavor5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles txtFlavor5.MouseDown

    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Friend WithEvents GramsSetToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private Sub GramsSetToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GramsSetToolStripMenuItem.Click
        Grams.Show()
    End Sub

    Private Sub Form1_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub


    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents lbNicGrams As System.Windows.Forms.Label
    Friend WithEvents lbFlav1Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav7Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav6Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav5Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav4Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav3Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav2Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav10Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav9Grams As System.Windows.Forms.Label
    Friend WithEvents lbFlav8Grams As System.Windows.Forms.Label
    Friend WithEvents lbVgGrams As System.Windows.Forms.Label
    Friend WithEvents lbWaterGrams As System.Windows.Forms.Label
    Friend WithEvents lbPgGrams As System.Windows.Forms.Label
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_ml As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_drops As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_per As System.Windows.Forms.Label
    Friend WithEvents lbFlavTot_grams As System.Windows.Forms.Label
End Class
