Partial Class MAB_Main_Form
    Inherits System.Windows.Forms.Form

    Friend WithEvents TC_Main As TabControl
    Friend WithEvents TP_CellDesign As TabPage
    Friend WithEvents GB_Results As GroupBox
    Friend WithEvents BtnCalculate As Button
    Friend WithEvents TP_TargetSpec As TabPage
    Friend WithEvents NumUD_Energy As NumericUpDown
    Friend WithEvents NumUD_Power As NumericUpDown
    Friend WithEvents Label2 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents NumUD_CellPotential As NumericUpDown
    Friend WithEvents NumUD_CurrentDensity As NumericUpDown
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label9 As Label
    Friend WithEvents NumUD_Membrane_Thickness As NumericUpDown
    Friend WithEvents NumUD_Cathode_Thickness As NumericUpDown
    Friend WithEvents NumUD_Anode_Thickness As NumericUpDown
    Friend WithEvents Panel1 As Panel
    Friend WithEvents NumUD_Width As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents NumUD_Height As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents TP_Frame As TabPage
    Friend WithEvents Label13 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents CB_Anode_Material As ComboBox
    Friend WithEvents Label12 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents RB_PackEnergy As RadioButton
    Friend WithEvents RB_PackPower As RadioButton
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents NumUD_Anode_SelfCorrosionLoss As NumericUpDown
    Friend WithEvents NumUD_Anode_Utilization_Efficiency As NumericUpDown
    Friend WithEvents Label18 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents NumUD_EndPlateThickness As NumericUpDown
    Friend WithEvents NumUD_SideFrameExtensionHeight As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents NumUD_SideFrameExtensionWidth As NumericUpDown
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents NumUD_AirGap As NumericUpDown
    Friend WithEvents Label24 As Label
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label23 As Label
    Friend WithEvents Label22 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents CB_Vehicle As ComboBox
    Friend WithEvents Label28 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents Label31 As Label
    Friend WithEvents Panel6 As Panel
    Friend WithEvents Panel7 As Panel
    Friend WithEvents NumUD_AdditionalVolume As NumericUpDown
    Friend WithEvents Label30 As Label
    Friend WithEvents NumUD_AdditionalMass As NumericUpDown
    Friend WithEvents Label29 As Label
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label33 As Label
    Friend WithEvents NumUD_ElectrolyteThickness As NumericUpDown
    Friend WithEvents GroupBox6 As GroupBox
    Friend WithEvents NumUD_FrameDensity As NumericUpDown

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        TC_Main = New TabControl()
        TP_TargetSpec = New TabPage()
        PictureBox1 = New PictureBox()
        CB_Vehicle = New ComboBox()
        GroupBox1 = New GroupBox()
        RB_PackEnergy = New RadioButton()
        RB_PackPower = New RadioButton()
        Label15 = New Label()
        Label28 = New Label()
        Label14 = New Label()
        NumUD_Energy = New NumericUpDown()
        NumUD_Power = New NumericUpDown()
        Label2 = New Label()
        Label1 = New Label()
        TP_CellDesign = New TabPage()
        Label13 = New Label()
        Panel3 = New Panel()
        NumUD_CurrentDensity = New NumericUpDown()
        NumUD_Anode_SelfCorrosionLoss = New NumericUpDown()
        NumUD_Anode_Utilization_Efficiency = New NumericUpDown()
        Label18 = New Label()
        NumUD_CellPotential = New NumericUpDown()
        Label17 = New Label()
        Label7 = New Label()
        Label8 = New Label()
        CB_Anode_Material = New ComboBox()
        Label4 = New Label()
        Label12 = New Label()
        Label3 = New Label()
        Panel2 = New Panel()
        Label33 = New Label()
        Label11 = New Label()
        Label10 = New Label()
        Label9 = New Label()
        NumUD_ElectrolyteThickness = New NumericUpDown()
        NumUD_Membrane_Thickness = New NumericUpDown()
        NumUD_Cathode_Thickness = New NumericUpDown()
        NumUD_Anode_Thickness = New NumericUpDown()
        Label72 = New Label()
        NumUD_CurrentCollectorThickness = New NumericUpDown()
        Panel1 = New Panel()
        NumUD_Width = New NumericUpDown()
        Label6 = New Label()
        NumUD_Height = New NumericUpDown()
        Label5 = New Label()
        TP_Frame = New TabPage()
        Label32 = New Label()
        Label31 = New Label()
        Panel6 = New Panel()
        NumUD_AirGap = New NumericUpDown()
        Label24 = New Label()
        Panel7 = New Panel()
        NumUD_AdditionalVolume = New NumericUpDown()
        Label30 = New Label()
        NumUD_AdditionalMass = New NumericUpDown()
        Label29 = New Label()
        Panel5 = New Panel()
        NumUD_EndPlateThickness = New NumericUpDown()
        Label27 = New Label()
        Panel4 = New Panel()
        Label25 = New Label()
        Label26 = New Label()
        NumUD_SideFrameExtensionWidth = New NumericUpDown()
        NumUD_SideFrameExtensionHeight = New NumericUpDown()
        TabPage1 = New TabPage()
        Panel8 = New Panel()
        Label57 = New Label()
        Label56 = New Label()
        Label55 = New Label()
        Label50 = New Label()
        NumUD_FabricationCost = New NumericUpDown()
        NumUD_AdditionalComponentCost = New NumericUpDown()
        GroupBox3 = New GroupBox()
        NumUD_FrameCostperkg = New NumericUpDown()
        NumUD_MembraneCostpercm2 = New NumericUpDown()
        NumUD_ElectrolyteCostperkg = New NumericUpDown()
        NumUD_CathodeCostpercm2 = New NumericUpDown()
        NumUD_CurrentCollectorCostperkg = New NumericUpDown()
        Label73 = New Label()
        NumUD_AnodeCostperkg = New NumericUpDown()
        Label36 = New Label()
        Label37 = New Label()
        Label42 = New Label()
        Label43 = New Label()
        Label44 = New Label()
        GroupBox6 = New GroupBox()
        NumUD_FrameDensity = New NumericUpDown()
        NumUD_MembraneDensity = New NumericUpDown()
        NumUD_ElectrolyteDensity = New NumericUpDown()
        NumUD_CathodeDensity = New NumericUpDown()
        NumUD_AnodeDensity = New NumericUpDown()
        NumUD_CurrentCollectorDensity = New NumericUpDown()
        Label74 = New Label()
        Label41 = New Label()
        Label35 = New Label()
        Label40 = New Label()
        Label38 = New Label()
        Label39 = New Label()
        GroupBox2 = New GroupBox()
        NumUD_NumElectrons = New NumericUpDown()
        NumUD_AnodeAtomicWt = New NumericUpDown()
        Label62 = New Label()
        Label34 = New Label()
        NumUD_SaturationLimit = New NumericUpDown()
        Label70 = New Label()
        GB_Results = New GroupBox()
        TabControl1 = New TabControl()
        TabPage2 = New TabPage()
        tb_packcost = New TextBox()
        tb_packenergy = New TextBox()
        tb_packpower = New TextBox()
        tb_packvol = New TextBox()
        tb_packmass = New TextBox()
        Label23 = New Label()
        Label19 = New Label()
        Label20 = New Label()
        Label22 = New Label()
        Label21 = New Label()
        TabPage3 = New TabPage()
        tb_packtotalmass = New TextBox()
        tb_packadditionalmass = New TextBox()
        tb_packframemass = New TextBox()
        tb_packmembranemass = New TextBox()
        tb_packelectrolytemass = New TextBox()
        tb_packcathodemass = New TextBox()
        tb_packtotalcost = New TextBox()
        tb_packfabricationcost = New TextBox()
        tb_packadditionalcost = New TextBox()
        tb_packframecost = New TextBox()
        tb_packmembranecost = New TextBox()
        tb_packelectrolytecost = New TextBox()
        tb_packcathodecost = New TextBox()
        tb_numcellsinpack = New TextBox()
        tb_packanodecost = New TextBox()
        tb_packanodemass = New TextBox()
        tb_packcurrentcollectormass = New TextBox()
        tb_packcurrentcollectorcost = New TextBox()
        Label75 = New Label()
        Label58 = New Label()
        Label52 = New Label()
        Label51 = New Label()
        Label49 = New Label()
        Label48 = New Label()
        Label47 = New Label()
        Label46 = New Label()
        Label45 = New Label()
        Label54 = New Label()
        Label53 = New Label()
        Label16 = New Label()
        TabPage4 = New TabPage()
        tb_celltotalmass = New TextBox()
        tb_celladditionalmass = New TextBox()
        tb_cellframemass = New TextBox()
        tb_cellmembranemass = New TextBox()
        tb_cellelectrolytemass = New TextBox()
        tb_cellcathodemass = New TextBox()
        tb_celltotalcost = New TextBox()
        tb_cellfabricationcost = New TextBox()
        tb_celladditionalcost = New TextBox()
        tb_cellframecost = New TextBox()
        tb_cellmembranecost = New TextBox()
        tb_cellelectrolytecost = New TextBox()
        tb_cellcathodecost = New TextBox()
        tb_cellanodecost = New TextBox()
        tb_cellanodemass = New TextBox()
        tb_CellcurrentCollectorMass = New TextBox()
        tb_cellcurrentcollectorcost = New TextBox()
        Label76 = New Label()
        tb_cellVolume = New TextBox()
        Label71 = New Label()
        Label59 = New Label()
        Label60 = New Label()
        Label61 = New Label()
        Label63 = New Label()
        Label64 = New Label()
        Label65 = New Label()
        Label66 = New Label()
        Label67 = New Label()
        Label68 = New Label()
        Label69 = New Label()
        BtnCalculate = New Button()
        MenuStrip1 = New MenuStrip()
        FileToolStripMenuItem = New ToolStripMenuItem()
        LoadToolStripMenuItem = New ToolStripMenuItem()
        SaveToolStripMenuItem = New ToolStripMenuItem()
        ToolStripSeparator1 = New ToolStripSeparator()
        ExitToolStripMenuItem = New ToolStripMenuItem()
        HelpToolStripMenuItem = New ToolStripMenuItem()
        HelpToolStripMenuItem1 = New ToolStripMenuItem()
        AboutMABCAPEToolStripMenuItem = New ToolStripMenuItem()
        OFD_1 = New OpenFileDialog()
        SFD_1 = New SaveFileDialog()
        TC_Main.SuspendLayout()
        TP_TargetSpec.SuspendLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox1.SuspendLayout()
        CType(NumUD_Energy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Power, System.ComponentModel.ISupportInitialize).BeginInit()
        TP_CellDesign.SuspendLayout()
        Panel3.SuspendLayout()
        CType(NumUD_CurrentDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Anode_SelfCorrosionLoss, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Anode_Utilization_Efficiency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CellPotential, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel2.SuspendLayout()
        CType(NumUD_ElectrolyteThickness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Membrane_Thickness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Cathode_Thickness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Anode_Thickness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CurrentCollectorThickness, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel1.SuspendLayout()
        CType(NumUD_Width, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_Height, System.ComponentModel.ISupportInitialize).BeginInit()
        TP_Frame.SuspendLayout()
        Panel6.SuspendLayout()
        CType(NumUD_AirGap, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel7.SuspendLayout()
        CType(NumUD_AdditionalVolume, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_AdditionalMass, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel5.SuspendLayout()
        CType(NumUD_EndPlateThickness, System.ComponentModel.ISupportInitialize).BeginInit()
        Panel4.SuspendLayout()
        CType(NumUD_SideFrameExtensionWidth, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_SideFrameExtensionHeight, System.ComponentModel.ISupportInitialize).BeginInit()
        TabPage1.SuspendLayout()
        Panel8.SuspendLayout()
        CType(NumUD_FabricationCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_AdditionalComponentCost, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox3.SuspendLayout()
        CType(NumUD_FrameCostperkg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_MembraneCostpercm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_ElectrolyteCostperkg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CathodeCostpercm2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_AnodeCostperkg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CurrentCollectorCostperkg, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox6.SuspendLayout()
        CType(NumUD_FrameDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_MembraneDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_ElectrolyteDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CathodeDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_AnodeDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_CurrentCollectorDensity, System.ComponentModel.ISupportInitialize).BeginInit()
        GroupBox2.SuspendLayout()
        CType(NumUD_NumElectrons, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_AnodeAtomicWt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(NumUD_SaturationLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        GB_Results.SuspendLayout()
        TabControl1.SuspendLayout()
        TabPage2.SuspendLayout()
        TabPage3.SuspendLayout()
        TabPage4.SuspendLayout()
        MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        ' TC_Main
        '
        TC_Main.Controls.Add(TP_TargetSpec)
        TC_Main.Controls.Add(TP_CellDesign)
        TC_Main.Controls.Add(TP_Frame)
        TC_Main.Controls.Add(TabPage1)
        TC_Main.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        TC_Main.Location = New Point(86, 89)
        TC_Main.Name = "TC_Main"
        TC_Main.SelectedIndex = 0
        TC_Main.Size = New Size(1026, 715)
        TC_Main.TabIndex = 0
        '
        ' TP_TargetSpec
        '
        TP_TargetSpec.Controls.Add(PictureBox1)
        TP_TargetSpec.Controls.Add(CB_Vehicle)
        TP_TargetSpec.Controls.Add(GroupBox1)
        TP_TargetSpec.Controls.Add(Label15)
        TP_TargetSpec.Controls.Add(Label28)
        TP_TargetSpec.Controls.Add(Label14)
        TP_TargetSpec.Controls.Add(NumUD_Energy)
        TP_TargetSpec.Controls.Add(NumUD_Power)
        TP_TargetSpec.Controls.Add(Label2)
        TP_TargetSpec.Controls.Add(Label1)
        TP_TargetSpec.Location = New Point(4, 38)
        TP_TargetSpec.Name = "TP_TargetSpec"
        TP_TargetSpec.Padding = New Padding(3)
        TP_TargetSpec.Size = New Size(1018, 673)
        TP_TargetSpec.TabIndex = 0
        TP_TargetSpec.Text = "Target Spec"
        TP_TargetSpec.UseVisualStyleBackColor = True
        '
        ' PictureBox1
        '
        PictureBox1.Location = New Point(618, 40)
        PictureBox1.Name = "PictureBox1"
        PictureBox1.Size = New Size(362, 297)
        PictureBox1.TabIndex = 6
        PictureBox1.TabStop = False
        '
        ' CB_Vehicle
        '
        CB_Vehicle.BackColor = SystemColors.HighlightText
        CB_Vehicle.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Vehicle.FormattingEnabled = True
        CB_Vehicle.Items.AddRange(New Object() {"Sedan", "Mini Truck", "Other"})
        CB_Vehicle.Location = New Point(286, 54)
        CB_Vehicle.Name = "CB_Vehicle"
        CB_Vehicle.Size = New Size(216, 37)
        CB_Vehicle.TabIndex = 5
        '
        ' GroupBox1
        '
        GroupBox1.BackColor = Color.MistyRose
        GroupBox1.Controls.Add(RB_PackEnergy)
        GroupBox1.Controls.Add(RB_PackPower)
        GroupBox1.Location = New Point(56, 308)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(484, 140)
        GroupBox1.TabIndex = 4
        GroupBox1.TabStop = False
        GroupBox1.Text = "Match"
        '
        ' RB_PackEnergy
        '
        RB_PackEnergy.AutoSize = True
        RB_PackEnergy.Location = New Point(68, 86)
        RB_PackEnergy.Name = "RB_PackEnergy"
        RB_PackEnergy.Size = New Size(173, 33)
        RB_PackEnergy.TabIndex = 1
        RB_PackEnergy.TabStop = True
        RB_PackEnergy.Text = "Pack Energy"
        RB_PackEnergy.UseVisualStyleBackColor = True
        '
        ' RB_PackPower
        '
        RB_PackPower.AutoSize = True
        RB_PackPower.Location = New Point(68, 46)
        RB_PackPower.Name = "RB_PackPower"
        RB_PackPower.Size = New Size(167, 33)
        RB_PackPower.TabIndex = 0
        RB_PackPower.TabStop = True
        RB_PackPower.Text = "Pack Power"
        RB_PackPower.UseVisualStyleBackColor = True
        '
        ' Label15
        '
        Label15.AutoSize = True
        Label15.Location = New Point(52, 180)
        Label15.Name = "Label15"
        Label15.Size = New Size(217, 29)
        Label15.TabIndex = 3
        Label15.Text = "Pack Energy (kWh)"
        Label15.TextAlign = ContentAlignment.TopCenter
        '
        ' Label28
        '
        Label28.AutoSize = True
        Label28.Location = New Point(176, 54)
        Label28.Name = "Label28"
        Label28.Size = New Size(93, 29)
        Label28.TabIndex = 3
        Label28.Text = "Vehicle"
        Label28.TextAlign = ContentAlignment.TopCenter
        '
        ' Label14
        '
        Label14.AutoSize = True
        Label14.Location = New Point(70, 128)
        Label14.Name = "Label14"
        Label14.Size = New Size(198, 29)
        Label14.TabIndex = 3
        Label14.Text = "Pack Power (kW)"
        Label14.TextAlign = ContentAlignment.TopCenter
        '
        ' NumUD_Energy
        '
        NumUD_Energy.DecimalPlaces = 1
        NumUD_Energy.Location = New Point(286, 178)
        NumUD_Energy.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumUD_Energy.Name = "NumUD_Energy"
        NumUD_Energy.Size = New Size(120, 35)
        NumUD_Energy.TabIndex = 2
        NumUD_Energy.TextAlign = HorizontalAlignment.Right
        NumUD_Energy.Value = New Decimal(New Integer() {95, 0, 0, 0})
        '
        ' NumUD_Power
        '
        NumUD_Power.DecimalPlaces = 1
        NumUD_Power.Location = New Point(286, 128)
        NumUD_Power.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        NumUD_Power.Name = "NumUD_Power"
        NumUD_Power.Size = New Size(120, 35)
        NumUD_Power.TabIndex = 1
        NumUD_Power.TextAlign = HorizontalAlignment.Right
        NumUD_Power.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        ' Label2
        '
        Label2.AutoSize = True
        Label2.Location = New Point(50, 265)
        Label2.Name = "Label2"
        Label2.Size = New Size(0, 29)
        Label2.TabIndex = 0
        '
        ' Label1
        '
        Label1.AutoSize = True
        Label1.Location = New Point(50, 192)
        Label1.Name = "Label1"
        Label1.Size = New Size(0, 29)
        Label1.TabIndex = 0
        '
        ' TP_CellDesign
        '
        TP_CellDesign.Controls.Add(Label13)
        TP_CellDesign.Controls.Add(Panel3)
        TP_CellDesign.Controls.Add(CB_Anode_Material)
        TP_CellDesign.Controls.Add(Label4)
        TP_CellDesign.Controls.Add(Label12)
        TP_CellDesign.Controls.Add(Label3)
        TP_CellDesign.Controls.Add(Panel2)
        TP_CellDesign.Controls.Add(Panel1)
        TP_CellDesign.Location = New Point(4, 38)
        TP_CellDesign.Name = "TP_CellDesign"
        TP_CellDesign.Padding = New Padding(3)
        TP_CellDesign.Size = New Size(1018, 673)
        TP_CellDesign.TabIndex = 1
        TP_CellDesign.Text = "Electrode Dimensions"
        TP_CellDesign.UseVisualStyleBackColor = True
        '
        ' Label13
        '
        Label13.AutoSize = True
        Label13.ForeColor = Color.Green
        Label13.Location = New Point(15, 62)
        Label13.Name = "Label13"
        Label13.Size = New Size(175, 29)
        Label13.TabIndex = 7
        Label13.Text = "Anode Material"
        '
        ' Panel3
        '
        Panel3.BackColor = Color.PaleTurquoise
        Panel3.BorderStyle = BorderStyle.FixedSingle
        Panel3.Controls.Add(NumUD_CurrentDensity)
        Panel3.Controls.Add(NumUD_Anode_SelfCorrosionLoss)
        Panel3.Controls.Add(NumUD_Anode_Utilization_Efficiency)
        Panel3.Controls.Add(Label18)
        Panel3.Controls.Add(NumUD_CellPotential)
        Panel3.Controls.Add(Label17)
        Panel3.Controls.Add(Label7)
        Panel3.Controls.Add(Label8)
        Panel3.Location = New Point(14, 435)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(676, 204)
        Panel3.TabIndex = 5
        '
        ' NumUD_CurrentDensity
        '
        NumUD_CurrentDensity.Location = New Point(471, 6)
        NumUD_CurrentDensity.Maximum = New Decimal(New Integer() {3000, 0, 0, 0})
        NumUD_CurrentDensity.Name = "NumUD_CurrentDensity"
        NumUD_CurrentDensity.Size = New Size(164, 35)
        NumUD_CurrentDensity.TabIndex = 3
        NumUD_CurrentDensity.TextAlign = HorizontalAlignment.Right
        NumUD_CurrentDensity.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        ' NumUD_Anode_SelfCorrosionLoss
        '
        NumUD_Anode_SelfCorrosionLoss.Location = New Point(471, 155)
        NumUD_Anode_SelfCorrosionLoss.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        NumUD_Anode_SelfCorrosionLoss.Name = "NumUD_Anode_SelfCorrosionLoss"
        NumUD_Anode_SelfCorrosionLoss.Size = New Size(164, 35)
        NumUD_Anode_SelfCorrosionLoss.TabIndex = 4
        NumUD_Anode_SelfCorrosionLoss.TextAlign = HorizontalAlignment.Right
        NumUD_Anode_SelfCorrosionLoss.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        ' NumUD_Anode_Utilization_Efficiency
        '
        NumUD_Anode_Utilization_Efficiency.Location = New Point(471, 105)
        NumUD_Anode_Utilization_Efficiency.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_Anode_Utilization_Efficiency.Name = "NumUD_Anode_Utilization_Efficiency"
        NumUD_Anode_Utilization_Efficiency.Size = New Size(164, 35)
        NumUD_Anode_Utilization_Efficiency.TabIndex = 4
        NumUD_Anode_Utilization_Efficiency.TextAlign = HorizontalAlignment.Right
        NumUD_Anode_Utilization_Efficiency.Value = New Decimal(New Integer() {70, 0, 0, 0})
        '
        ' Label18
        '
        Label18.AutoSize = True
        Label18.Location = New Point(110, 157)
        Label18.Name = "Label18"
        Label18.Size = New Size(344, 29)
        Label18.TabIndex = 2
        Label18.Text = "Anode Self Corrosion Loss (%)"
        '
        ' NumUD_CellPotential
        '
        NumUD_CellPotential.DecimalPlaces = 3
        NumUD_CellPotential.Location = New Point(471, 58)
        NumUD_CellPotential.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        NumUD_CellPotential.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_CellPotential.Name = "NumUD_CellPotential"
        NumUD_CellPotential.Size = New Size(164, 35)
        NumUD_CellPotential.TabIndex = 4
        NumUD_CellPotential.TextAlign = HorizontalAlignment.Right
        NumUD_CellPotential.Value = New Decimal(New Integer() {668, 0, 0, 196608})
        '
        ' Label17
        '
        Label17.AutoSize = True
        Label17.Location = New Point(110, 105)
        Label17.Name = "Label17"
        Label17.Size = New Size(345, 29)
        Label17.TabIndex = 2
        Label17.Text = "Anode Utilization Efficiency (%)"
        '
        ' Label7
        '
        Label7.AutoSize = True
        Label7.Location = New Point(6, 9)
        Label7.Name = "Label7"
        Label7.Size = New Size(448, 29)
        Label7.TabIndex = 2
        Label7.Text = "Cell Operating Current Density (mA/cm2)"
        '
        ' Label8
        '
        Label8.AutoSize = True
        Label8.Location = New Point(148, 58)
        Label8.Name = "Label8"
        Label8.Size = New Size(306, 29)
        Label8.TabIndex = 2
        Label8.Text = "Cell Operating Potential (V)"
        '
        ' CB_Anode_Material
        '
        CB_Anode_Material.DropDownStyle = ComboBoxStyle.DropDownList
        CB_Anode_Material.ForeColor = Color.Green
        CB_Anode_Material.FormattingEnabled = True
        CB_Anode_Material.Items.AddRange(New Object() {"Al", "Fe", "Li", "Mg", "Na", "Zn"})
        CB_Anode_Material.Location = New Point(198, 62)
        CB_Anode_Material.Name = "CB_Anode_Material"
        CB_Anode_Material.Size = New Size(121, 37)
        CB_Anode_Material.TabIndex = 6
        '
        ' Label4
        '
        Label4.AutoSize = True
        Label4.ForeColor = Color.Black
        Label4.Location = New Point(368, 62)
        Label4.Name = "Label4"
        Label4.Size = New Size(208, 29)
        Label4.TabIndex = 1
        Label4.Text = "Thickness Values "
        '
        ' Label12
        '
        Label12.AutoSize = True
        Label12.ForeColor = Color.Blue
        Label12.Location = New Point(15, 403)
        Label12.Name = "Label12"
        Label12.Size = New Size(265, 29)
        Label12.TabIndex = 1
        Label12.Text = "Electrochemical Details"
        '
        ' Label3
        '
        Label3.AutoSize = True
        Label3.Location = New Point(15, 134)
        Label3.Name = "Label3"
        Label3.Size = New Size(254, 29)
        Label3.TabIndex = 1
        Label3.Text = "Active Area Dimension"
        '
        ' Panel2
        '
        Panel2.BackColor = Color.Honeydew
        Panel2.BorderStyle = BorderStyle.FixedSingle
        Panel2.Controls.Add(Label33)
        Panel2.Controls.Add(Label72)
        Panel2.Controls.Add(Label11)
        Panel2.Controls.Add(Label10)
        Panel2.Controls.Add(Label9)
        Panel2.Controls.Add(NumUD_ElectrolyteThickness)
        Panel2.Controls.Add(NumUD_Membrane_Thickness)
        Panel2.Controls.Add(NumUD_Cathode_Thickness)
        Panel2.Controls.Add(NumUD_Anode_Thickness)
        Panel2.Controls.Add(NumUD_CurrentCollectorThickness)
        Panel2.Location = New Point(372, 105)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(342, 327)
        Panel2.TabIndex = 0
        '
        ' Label33
        '
        Label33.AutoSize = True
        Label33.Location = New Point(0, 209)
        Label33.Name = "Label33"
        Label33.Size = New Size(188, 29)
        Label33.TabIndex = 2
        Label33.Text = "Electrolyte (mm)"
        '
        ' Label72
        '
        Label72.AutoSize = True
        Label72.Location = New Point(4, 269)
        Label72.Name = "Label72"
        Label72.Size = New Size(184, 29)
        Label72.TabIndex = 2
        Label72.Text = "Collector (mm)"
        '
        ' Label11
        '
        Label11.AutoSize = True
        Label11.Location = New Point(-3, 149)
        Label11.Name = "Label11"
        Label11.Size = New Size(191, 29)
        Label11.TabIndex = 2
        Label11.Text = "Membrane (mm)"
        '
        ' Label10
        '
        Label10.AutoSize = True
        Label10.Location = New Point(22, 89)
        Label10.Name = "Label10"
        Label10.Size = New Size(166, 29)
        Label10.TabIndex = 2
        Label10.Text = "Cathode (mm)"
        '
        ' Label9
        '
        Label9.AutoSize = True
        Label9.ForeColor = Color.Black
        Label9.Location = New Point(44, 29)
        Label9.Name = "Label9"
        Label9.Size = New Size(145, 29)
        Label9.TabIndex = 1
        Label9.Text = "Anode (mm)"
        '
        ' NumUD_ElectrolyteThickness
        '
        NumUD_ElectrolyteThickness.DecimalPlaces = 2
        NumUD_ElectrolyteThickness.Location = New Point(196, 206)
        NumUD_ElectrolyteThickness.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_ElectrolyteThickness.Name = "NumUD_ElectrolyteThickness"
        NumUD_ElectrolyteThickness.Size = New Size(120, 35)
        NumUD_ElectrolyteThickness.TabIndex = 0
        NumUD_ElectrolyteThickness.TextAlign = HorizontalAlignment.Right
        NumUD_ElectrolyteThickness.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        ' NumUD_Membrane_Thickness
        '
        NumUD_Membrane_Thickness.DecimalPlaces = 2
        NumUD_Membrane_Thickness.Location = New Point(196, 146)
        NumUD_Membrane_Thickness.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_Membrane_Thickness.Name = "NumUD_Membrane_Thickness"
        NumUD_Membrane_Thickness.Size = New Size(120, 35)
        NumUD_Membrane_Thickness.TabIndex = 0
        NumUD_Membrane_Thickness.TextAlign = HorizontalAlignment.Right
        NumUD_Membrane_Thickness.Value = New Decimal(New Integer() {1, 0, 0, 65536})
        '
        ' NumUD_Cathode_Thickness
        '
        NumUD_Cathode_Thickness.DecimalPlaces = 2
        NumUD_Cathode_Thickness.Location = New Point(196, 86)
        NumUD_Cathode_Thickness.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_Cathode_Thickness.Name = "NumUD_Cathode_Thickness"
        NumUD_Cathode_Thickness.Size = New Size(120, 35)
        NumUD_Cathode_Thickness.TabIndex = 0
        NumUD_Cathode_Thickness.TextAlign = HorizontalAlignment.Right
        NumUD_Cathode_Thickness.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        ' NumUD_Anode_Thickness
        '
        NumUD_Anode_Thickness.DecimalPlaces = 2
        NumUD_Anode_Thickness.Location = New Point(196, 26)
        NumUD_Anode_Thickness.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_Anode_Thickness.Name = "NumUD_Anode_Thickness"
        NumUD_Anode_Thickness.Size = New Size(120, 35)
        NumUD_Anode_Thickness.TabIndex = 0
        NumUD_Anode_Thickness.TextAlign = HorizontalAlignment.Right
        NumUD_Anode_Thickness.Value = New Decimal(New Integer() {4, 0, 0, 65536})
        '
        ' NumUD_CurrentCollectorThickness
        '
        NumUD_CurrentCollectorThickness.DecimalPlaces = 2
        NumUD_CurrentCollectorThickness.Location = New Point(196, 266)
        NumUD_CurrentCollectorThickness.Name = "NumUD_CurrentCollectorThickness"
        NumUD_CurrentCollectorThickness.Size = New Size(120, 35)
        NumUD_CurrentCollectorThickness.TabIndex = 0
        NumUD_CurrentCollectorThickness.TextAlign = HorizontalAlignment.Right
        '
        ' Panel1
        '
        Panel1.BackColor = Color.PeachPuff
        Panel1.BorderStyle = BorderStyle.FixedSingle
        Panel1.Controls.Add(NumUD_Width)
        Panel1.Controls.Add(Label6)
        Panel1.Controls.Add(NumUD_Height)
        Panel1.Controls.Add(Label5)
        Panel1.Location = New Point(14, 174)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(304, 197)
        Panel1.TabIndex = 0
        '
        ' NumUD_Width
        '
        NumUD_Width.DecimalPlaces = 1
        NumUD_Width.Location = New Point(164, 22)
        NumUD_Width.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumUD_Width.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_Width.Name = "NumUD_Width"
        NumUD_Width.Size = New Size(120, 35)
        NumUD_Width.TabIndex = 0
        NumUD_Width.TextAlign = HorizontalAlignment.Right
        NumUD_Width.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        ' Label6
        '
        Label6.AutoSize = True
        Label6.Location = New Point(6, 105)
        Label6.Name = "Label6"
        Label6.Size = New Size(145, 29)
        Label6.TabIndex = 1
        Label6.Text = "Height (mm)"
        '
        ' NumUD_Height
        '
        NumUD_Height.DecimalPlaces = 1
        NumUD_Height.Location = New Point(164, 102)
        NumUD_Height.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        NumUD_Height.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_Height.Name = "NumUD_Height"
        NumUD_Height.Size = New Size(120, 35)
        NumUD_Height.TabIndex = 0
        NumUD_Height.TextAlign = HorizontalAlignment.Right
        NumUD_Height.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        ' Label5
        '
        Label5.AutoSize = True
        Label5.Location = New Point(15, 25)
        Label5.Name = "Label5"
        Label5.Size = New Size(136, 29)
        Label5.TabIndex = 1
        Label5.Text = "Width (mm)"
        '
        ' TP_Frame
        '
        TP_Frame.Controls.Add(Label32)
        TP_Frame.Controls.Add(Label31)
        TP_Frame.Controls.Add(Panel6)
        TP_Frame.Controls.Add(Panel7)
        TP_Frame.Controls.Add(Panel5)
        TP_Frame.Controls.Add(Panel4)
        TP_Frame.Location = New Point(4, 38)
        TP_Frame.Name = "TP_Frame"
        TP_Frame.Padding = New Padding(3)
        TP_Frame.Size = New Size(1018, 673)
        TP_Frame.TabIndex = 2
        TP_Frame.Text = "Cell Frame Dimensions"
        TP_Frame.UseVisualStyleBackColor = True
        '
        ' Label32
        '
        Label32.AutoSize = True
        Label32.ForeColor = Color.FromArgb(192, 0, 0)
        Label32.Location = New Point(98, 494)
        Label32.Name = "Label32"
        Label32.Size = New Size(66, 29)
        Label32.TabIndex = 4
        Label32.Text = "Pack"
        '
        ' Label31
        '
        Label31.AutoSize = True
        Label31.ForeColor = Color.Blue
        Label31.Location = New Point(98, 308)
        Label31.Name = "Label31"
        Label31.Size = New Size(409, 29)
        Label31.TabIndex = 4
        Label31.Text = "Additional Components (fastener etc)"
        '
        ' Panel6
        '
        Panel6.BackColor = Color.PeachPuff
        Panel6.Controls.Add(NumUD_AirGap)
        Panel6.Controls.Add(Label24)
        Panel6.Location = New Point(88, 526)
        Panel6.Name = "Panel6"
        Panel6.Size = New Size(560, 100)
        Panel6.TabIndex = 3
        '
        ' NumUD_AirGap
        '
        NumUD_AirGap.DecimalPlaces = 1
        NumUD_AirGap.Location = New Point(404, 37)
        NumUD_AirGap.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_AirGap.Name = "NumUD_AirGap"
        NumUD_AirGap.Size = New Size(120, 35)
        NumUD_AirGap.TabIndex = 1
        NumUD_AirGap.TextAlign = HorizontalAlignment.Right
        NumUD_AirGap.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        ' Label24
        '
        Label24.AutoSize = True
        Label24.Location = New Point(4, 37)
        Label24.Name = "Label24"
        Label24.Size = New Size(394, 29)
        Label24.TabIndex = 0
        Label24.Text = "Air gap between cells  in pack (mm)"
        '
        ' Panel7
        '
        Panel7.BackColor = Color.Honeydew
        Panel7.Controls.Add(NumUD_AdditionalVolume)
        Panel7.Controls.Add(Label30)
        Panel7.Controls.Add(NumUD_AdditionalMass)
        Panel7.Controls.Add(Label29)
        Panel7.Location = New Point(88, 340)
        Panel7.Name = "Panel7"
        Panel7.Size = New Size(560, 128)
        Panel7.TabIndex = 2
        '
        ' NumUD_AdditionalVolume
        '
        NumUD_AdditionalVolume.DecimalPlaces = 1
        NumUD_AdditionalVolume.Location = New Point(404, 82)
        NumUD_AdditionalVolume.Name = "NumUD_AdditionalVolume"
        NumUD_AdditionalVolume.Size = New Size(120, 35)
        NumUD_AdditionalVolume.TabIndex = 1
        NumUD_AdditionalVolume.TextAlign = HorizontalAlignment.Right
        '
        ' Label30
        '
        Label30.AutoSize = True
        Label30.Location = New Point(27, 83)
        Label30.Name = "Label30"
        Label30.Size = New Size(371, 29)
        Label30.TabIndex = 0
        Label30.Text = "Additional Components Vol (cm3)"
        '
        ' NumUD_AdditionalMass
        '
        NumUD_AdditionalMass.DecimalPlaces = 1
        NumUD_AdditionalMass.Location = New Point(404, 25)
        NumUD_AdditionalMass.Name = "NumUD_AdditionalMass"
        NumUD_AdditionalMass.Size = New Size(120, 35)
        NumUD_AdditionalMass.TabIndex = 1
        NumUD_AdditionalMass.TextAlign = HorizontalAlignment.Right
        '
        ' Label29
        '
        Label29.AutoSize = True
        Label29.Location = New Point(36, 26)
        Label29.Name = "Label29"
        Label29.Size = New Size(362, 29)
        Label29.TabIndex = 0
        Label29.Text = "Additional Components Mass (g)"
        '
        ' Panel5
        '
        Panel5.BackColor = Color.PaleTurquoise
        Panel5.Controls.Add(NumUD_EndPlateThickness)
        Panel5.Controls.Add(Label27)
        Panel5.Location = New Point(88, 188)
        Panel5.Name = "Panel5"
        Panel5.Size = New Size(560, 68)
        Panel5.TabIndex = 2
        '
        ' NumUD_EndPlateThickness
        '
        NumUD_EndPlateThickness.DecimalPlaces = 1
        NumUD_EndPlateThickness.Location = New Point(404, 25)
        NumUD_EndPlateThickness.Name = "NumUD_EndPlateThickness"
        NumUD_EndPlateThickness.Size = New Size(120, 35)
        NumUD_EndPlateThickness.TabIndex = 1
        NumUD_EndPlateThickness.TextAlign = HorizontalAlignment.Right
        NumUD_EndPlateThickness.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        ' Label27
        '
        Label27.AutoSize = True
        Label27.ForeColor = Color.Blue
        Label27.Location = New Point(104, 25)
        Label27.Name = "Label27"
        Label27.Size = New Size(295, 29)
        Label27.TabIndex = 0
        Label27.Text = "End Plate Thickness (mm)"
        '
        ' Panel4
        '
        Panel4.BackColor = Color.Gainsboro
        Panel4.Controls.Add(Label25)
        Panel4.Controls.Add(Label26)
        Panel4.Controls.Add(NumUD_SideFrameExtensionWidth)
        Panel4.Controls.Add(NumUD_SideFrameExtensionHeight)
        Panel4.Location = New Point(88, 35)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(560, 123)
        Panel4.TabIndex = 2
        '
        ' Label25
        '
        Label25.AutoSize = True
        Label25.Location = New Point(20, 22)
        Label25.Name = "Label25"
        Label25.Size = New Size(379, 29)
        Label25.TabIndex = 0
        Label25.Text = "Side Frame Extension Width (mm)"
        '
        ' Label26
        '
        Label26.AutoSize = True
        Label26.Location = New Point(10, 75)
        Label26.Name = "Label26"
        Label26.Size = New Size(388, 29)
        Label26.TabIndex = 0
        Label26.Text = "Side Frame Extension Height (mm)"
        '
        ' NumUD_SideFrameExtensionWidth
        '
        NumUD_SideFrameExtensionWidth.DecimalPlaces = 1
        NumUD_SideFrameExtensionWidth.Location = New Point(404, 18)
        NumUD_SideFrameExtensionWidth.Name = "NumUD_SideFrameExtensionWidth"
        NumUD_SideFrameExtensionWidth.Size = New Size(120, 35)
        NumUD_SideFrameExtensionWidth.TabIndex = 1
        NumUD_SideFrameExtensionWidth.TextAlign = HorizontalAlignment.Right
        NumUD_SideFrameExtensionWidth.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        ' NumUD_SideFrameExtensionHeight
        '
        NumUD_SideFrameExtensionHeight.DecimalPlaces = 1
        NumUD_SideFrameExtensionHeight.Location = New Point(404, 72)
        NumUD_SideFrameExtensionHeight.Name = "NumUD_SideFrameExtensionHeight"
        NumUD_SideFrameExtensionHeight.Size = New Size(120, 35)
        NumUD_SideFrameExtensionHeight.TabIndex = 1
        NumUD_SideFrameExtensionHeight.TextAlign = HorizontalAlignment.Right
        NumUD_SideFrameExtensionHeight.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        ' TabPage1
        '
        TabPage1.Controls.Add(Panel8)
        TabPage1.Controls.Add(GroupBox3)
        TabPage1.Controls.Add(GroupBox6)
        TabPage1.Controls.Add(GroupBox2)
        TabPage1.Location = New Point(4, 38)
        TabPage1.Name = "TabPage1"
        TabPage1.Padding = New Padding(3)
        TabPage1.Size = New Size(1018, 673)
        TabPage1.TabIndex = 3
        TabPage1.Text = "Material Inputs"
        TabPage1.UseVisualStyleBackColor = True
        '
        ' Panel8
        '
        Panel8.Controls.Add(Label57)
        Panel8.Controls.Add(Label56)
        Panel8.Controls.Add(Label55)
        Panel8.Controls.Add(Label50)
        Panel8.Controls.Add(NumUD_FabricationCost)
        Panel8.Controls.Add(NumUD_AdditionalComponentCost)
        Panel8.Location = New Point(470, 395)
        Panel8.Name = "Panel8"
        Panel8.Size = New Size(488, 186)
        Panel8.TabIndex = 3
        '
        ' Label57
        '
        Label57.AutoSize = True
        Label57.Location = New Point(178, 135)
        Label57.Name = "Label57"
        Label57.Size = New Size(149, 29)
        Label57.TabIndex = 2
        Label57.Text = "(Rs per Cell)"
        '
        ' Label56
        '
        Label56.AutoSize = True
        Label56.Location = New Point(178, 52)
        Label56.Name = "Label56"
        Label56.Size = New Size(149, 29)
        Label56.TabIndex = 2
        Label56.Text = "(Rs per Cell)"
        '
        ' Label55
        '
        Label55.AutoSize = True
        Label55.Location = New Point(3, 23)
        Label55.Name = "Label55"
        Label55.Size = New Size(324, 29)
        Label55.TabIndex = 2
        Label55.Text = "Additional Components Cost "
        '
        ' Label50
        '
        Label50.AutoSize = True
        Label50.Location = New Point(134, 106)
        Label50.Name = "Label50"
        Label50.Size = New Size(194, 29)
        Label50.TabIndex = 2
        Label50.Text = "Fabrication Cost "
        '
        ' NumUD_FabricationCost
        '
        NumUD_FabricationCost.DecimalPlaces = 2
        NumUD_FabricationCost.Location = New Point(333, 103)
        NumUD_FabricationCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_FabricationCost.Name = "NumUD_FabricationCost"
        NumUD_FabricationCost.Size = New Size(120, 35)
        NumUD_FabricationCost.TabIndex = 1
        NumUD_FabricationCost.TextAlign = HorizontalAlignment.Right
        NumUD_FabricationCost.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        ' NumUD_AdditionalComponentCost
        '
        NumUD_AdditionalComponentCost.DecimalPlaces = 2
        NumUD_AdditionalComponentCost.Location = New Point(333, 20)
        NumUD_AdditionalComponentCost.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_AdditionalComponentCost.Name = "NumUD_AdditionalComponentCost"
        NumUD_AdditionalComponentCost.Size = New Size(120, 35)
        NumUD_AdditionalComponentCost.TabIndex = 1
        NumUD_AdditionalComponentCost.TextAlign = HorizontalAlignment.Right
        '
        ' GroupBox3
        '
        GroupBox3.BackColor = Color.Transparent
        GroupBox3.Controls.Add(NumUD_FrameCostperkg)
        GroupBox3.Controls.Add(NumUD_CurrentCollectorCostperkg)
        GroupBox3.Controls.Add(NumUD_MembraneCostpercm2)
        GroupBox3.Controls.Add(NumUD_ElectrolyteCostperkg)
        GroupBox3.Controls.Add(NumUD_CathodeCostpercm2)
        GroupBox3.Controls.Add(NumUD_AnodeCostperkg)
        GroupBox3.Controls.Add(Label36)
        GroupBox3.Controls.Add(Label73)
        GroupBox3.Controls.Add(Label37)
        GroupBox3.Controls.Add(Label42)
        GroupBox3.Controls.Add(Label43)
        GroupBox3.Controls.Add(Label44)
        GroupBox3.Location = New Point(538, 35)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(420, 347)
        GroupBox3.TabIndex = 0
        GroupBox3.TabStop = False
        GroupBox3.Text = "Cost Per Unit Measure"
        '
        ' NumUD_FrameCostperkg
        '
        NumUD_FrameCostperkg.DecimalPlaces = 2
        NumUD_FrameCostperkg.Location = New Point(242, 243)
        NumUD_FrameCostperkg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_FrameCostperkg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_FrameCostperkg.Name = "NumUD_FrameCostperkg"
        NumUD_FrameCostperkg.Size = New Size(120, 35)
        NumUD_FrameCostperkg.TabIndex = 1
        NumUD_FrameCostperkg.TextAlign = HorizontalAlignment.Right
        NumUD_FrameCostperkg.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        ' NumUD_CurrentCollectorCostperkg
        '
        NumUD_CurrentCollectorCostperkg.DecimalPlaces = 2
        NumUD_CurrentCollectorCostperkg.Location = New Point(242, 292)
        NumUD_CurrentCollectorCostperkg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_CurrentCollectorCostperkg.Name = "NumUD_CurrentCollectorCostperkg"
        NumUD_CurrentCollectorCostperkg.Size = New Size(120, 35)
        NumUD_CurrentCollectorCostperkg.TabIndex = 1
        NumUD_CurrentCollectorCostperkg.TextAlign = HorizontalAlignment.Right
        '
        ' NumUD_MembraneCostpercm2
        '
        NumUD_MembraneCostpercm2.DecimalPlaces = 2
        NumUD_MembraneCostpercm2.Location = New Point(242, 194)
        NumUD_MembraneCostpercm2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_MembraneCostpercm2.Minimum = New Decimal(New Integer() {1, 0, 0, 65536})
        NumUD_MembraneCostpercm2.Name = "NumUD_MembraneCostpercm2"
        NumUD_MembraneCostpercm2.Size = New Size(120, 35)
        NumUD_MembraneCostpercm2.TabIndex = 1
        NumUD_MembraneCostpercm2.TextAlign = HorizontalAlignment.Right
        NumUD_MembraneCostpercm2.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        ' NumUD_ElectrolyteCostperkg
        '
        NumUD_ElectrolyteCostperkg.DecimalPlaces = 2
        NumUD_ElectrolyteCostperkg.Location = New Point(242, 143)
        NumUD_ElectrolyteCostperkg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_ElectrolyteCostperkg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_ElectrolyteCostperkg.Name = "NumUD_ElectrolyteCostperkg"
        NumUD_ElectrolyteCostperkg.Size = New Size(120, 35)
        NumUD_ElectrolyteCostperkg.TabIndex = 1
        NumUD_ElectrolyteCostperkg.TextAlign = HorizontalAlignment.Right
        NumUD_ElectrolyteCostperkg.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        ' NumUD_CathodeCostpercm2
        '
        NumUD_CathodeCostpercm2.DecimalPlaces = 2
        NumUD_CathodeCostpercm2.Location = New Point(242, 94)
        NumUD_CathodeCostpercm2.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_CathodeCostpercm2.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_CathodeCostpercm2.Name = "NumUD_CathodeCostpercm2"
        NumUD_CathodeCostpercm2.Size = New Size(120, 35)
        NumUD_CathodeCostpercm2.TabIndex = 1
        NumUD_CathodeCostpercm2.TextAlign = HorizontalAlignment.Right
        NumUD_CathodeCostpercm2.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        ' NumUD_AnodeCostperkg
        '
        NumUD_AnodeCostperkg.DecimalPlaces = 2
        NumUD_AnodeCostperkg.Location = New Point(242, 45)
        NumUD_AnodeCostperkg.Maximum = New Decimal(New Integer() {100000, 0, 0, 0})
        NumUD_AnodeCostperkg.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_AnodeCostperkg.Name = "NumUD_AnodeCostperkg"
        NumUD_AnodeCostperkg.Size = New Size(120, 35)
        NumUD_AnodeCostperkg.TabIndex = 1
        NumUD_AnodeCostperkg.TextAlign = HorizontalAlignment.Right
        NumUD_AnodeCostperkg.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        ' Label36
        '
        Label36.AutoSize = True
        Label36.ForeColor = Color.Blue
        Label36.Location = New Point(56, 243)
        Label36.Name = "Label36"
        Label36.Size = New Size(167, 29)
        Label36.TabIndex = 0
        Label36.Text = "Frame (Rs/kg)"
        Label36.TextAlign = ContentAlignment.TopCenter
        '
        ' Label73
        '
        Label73.AutoSize = True
        Label73.ForeColor = Color.Blue
        Label73.Location = New Point(23, 292)
        Label73.Name = "Label73"
        Label73.Size = New Size(200, 29)
        Label73.TabIndex = 2
        Label73.Text = "Collector (Rs/kg)"
        '
        ' Label37
        '
        Label37.AutoSize = True
        Label37.ForeColor = Color.Blue
        Label37.Location = New Point(16, 149)
        Label37.Name = "Label37"
        Label37.Size = New Size(210, 29)
        Label37.TabIndex = 0
        Label37.Text = "Electrolyte (Rs/kg)"
        '
        ' Label42
        '
        Label42.AutoSize = True
        Label42.ForeColor = Color.Red
        Label42.Location = New Point(3, 195)
        Label42.Name = "Label42"
        Label42.Size = New Size(232, 29)
        Label42.TabIndex = 0
        Label42.Text = "Membrane (Rs/cm2)"
        Label42.TextAlign = ContentAlignment.TopCenter
        '
        ' Label43
        '
        Label43.AutoSize = True
        Label43.ForeColor = Color.Red
        Label43.Location = New Point(16, 100)
        Label43.Name = "Label43"
        Label43.Size = New Size(207, 29)
        Label43.TabIndex = 0
        Label43.Text = "Cathode (Rs/cm2)"
        '
        ' Label44
        '
        Label44.AutoSize = True
        Label44.ForeColor = Color.Blue
        Label44.Location = New Point(68, 48)
        Label44.Name = "Label44"
        Label44.Size = New Size(167, 29)
        Label44.TabIndex = 0
        Label44.Text = "Anode (Rs/kg)"
        '
        ' GroupBox6
        '
        GroupBox6.BackColor = Color.PaleTurquoise
        GroupBox6.Controls.Add(NumUD_FrameDensity)
        GroupBox6.Controls.Add(NumUD_CurrentCollectorDensity)
        GroupBox6.Controls.Add(NumUD_MembraneDensity)
        GroupBox6.Controls.Add(NumUD_ElectrolyteDensity)
        GroupBox6.Controls.Add(NumUD_CathodeDensity)
        GroupBox6.Controls.Add(NumUD_AnodeDensity)
        GroupBox6.Controls.Add(Label41)
        GroupBox6.Controls.Add(Label74)
        GroupBox6.Controls.Add(Label35)
        GroupBox6.Controls.Add(Label40)
        GroupBox6.Controls.Add(Label38)
        GroupBox6.Controls.Add(Label39)
        GroupBox6.Location = New Point(28, 35)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New Size(420, 347)
        GroupBox6.TabIndex = 0
        GroupBox6.TabStop = False
        GroupBox6.Text = "Density (g/cm3)"
        '
        ' NumUD_FrameDensity
        '
        NumUD_FrameDensity.DecimalPlaces = 2
        NumUD_FrameDensity.Location = New Point(242, 243)
        NumUD_FrameDensity.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_FrameDensity.Name = "NumUD_FrameDensity"
        NumUD_FrameDensity.Size = New Size(120, 35)
        NumUD_FrameDensity.TabIndex = 1
        NumUD_FrameDensity.TextAlign = HorizontalAlignment.Right
        NumUD_FrameDensity.Value = New Decimal(New Integer() {92, 0, 0, 131072})
        '
        ' NumUD_CurrentCollectorDensity
        '
        NumUD_CurrentCollectorDensity.DecimalPlaces = 2
        NumUD_CurrentCollectorDensity.Location = New Point(242, 292)
        NumUD_CurrentCollectorDensity.Name = "NumUD_CurrentCollectorDensity"
        NumUD_CurrentCollectorDensity.Size = New Size(120, 35)
        NumUD_CurrentCollectorDensity.TabIndex = 1
        NumUD_CurrentCollectorDensity.TextAlign = HorizontalAlignment.Right
        '
        ' NumUD_MembraneDensity
        '
        NumUD_MembraneDensity.DecimalPlaces = 2
        NumUD_MembraneDensity.Location = New Point(242, 194)
        NumUD_MembraneDensity.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        NumUD_MembraneDensity.Name = "NumUD_MembraneDensity"
        NumUD_MembraneDensity.Size = New Size(120, 35)
        NumUD_MembraneDensity.TabIndex = 1
        NumUD_MembraneDensity.TextAlign = HorizontalAlignment.Right
        NumUD_MembraneDensity.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        ' NumUD_ElectrolyteDensity
        '
        NumUD_ElectrolyteDensity.DecimalPlaces = 2
        NumUD_ElectrolyteDensity.Location = New Point(242, 143)
        NumUD_ElectrolyteDensity.Name = "NumUD_ElectrolyteDensity"
        NumUD_ElectrolyteDensity.Size = New Size(120, 35)
        NumUD_ElectrolyteDensity.TabIndex = 1
        NumUD_ElectrolyteDensity.TextAlign = HorizontalAlignment.Right
        NumUD_ElectrolyteDensity.Value = New Decimal(New Integer() {126, 0, 0, 131072})
        '
        ' NumUD_CathodeDensity
        '
        NumUD_CathodeDensity.DecimalPlaces = 2
        NumUD_CathodeDensity.Location = New Point(242, 94)
        NumUD_CathodeDensity.Name = "NumUD_CathodeDensity"
        NumUD_CathodeDensity.Size = New Size(120, 35)
        NumUD_CathodeDensity.TabIndex = 1
        NumUD_CathodeDensity.TextAlign = HorizontalAlignment.Right
        NumUD_CathodeDensity.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        '
        ' NumUD_AnodeDensity
        '
        NumUD_AnodeDensity.DecimalPlaces = 2
        NumUD_AnodeDensity.Location = New Point(242, 45)
        NumUD_AnodeDensity.Name = "NumUD_AnodeDensity"
        NumUD_AnodeDensity.Size = New Size(120, 35)
        NumUD_AnodeDensity.TabIndex = 1
        NumUD_AnodeDensity.TextAlign = HorizontalAlignment.Right
        NumUD_AnodeDensity.Value = New Decimal(New Integer() {713, 0, 0, 131072})
        '
        ' Label41
        '
        Label41.AutoSize = True
        Label41.Location = New Point(152, 243)
        Label41.Name = "Label41"
        Label41.Size = New Size(83, 29)
        Label41.TabIndex = 0
        Label41.Text = "Frame"
        Label41.TextAlign = ContentAlignment.TopCenter
        '
        ' Label74
        '
        Label74.AutoSize = True
        Label74.Location = New Point(124, 292)
        Label74.Name = "Label74"
        Label74.Size = New Size(111, 29)
        Label74.TabIndex = 2
        Label74.Text = "Collector"
        '
        ' Label35
        '
        Label35.AutoSize = True
        Label35.Location = New Point(110, 143)
        Label35.Name = "Label35"
        Label35.Size = New Size(126, 29)
        Label35.TabIndex = 0
        Label35.Text = "Electrolyte"
        '
        ' Label40
        '
        Label40.AutoSize = True
        Label40.Location = New Point(106, 194)
        Label40.Name = "Label40"
        Label40.Size = New Size(129, 29)
        Label40.TabIndex = 0
        Label40.Text = "Membrane"
        Label40.TextAlign = ContentAlignment.TopCenter
        '
        ' Label38
        '
        Label38.AutoSize = True
        Label38.Location = New Point(130, 94)
        Label38.Name = "Label38"
        Label38.Size = New Size(104, 29)
        Label38.TabIndex = 0
        Label38.Text = "Cathode"
        '
        ' Label39
        '
        Label39.AutoSize = True
        Label39.Location = New Point(152, 45)
        Label39.Name = "Label39"
        Label39.Size = New Size(83, 29)
        Label39.TabIndex = 0
        Label39.Text = "Anode"
        '
        ' GroupBox2
        '
        GroupBox2.BackColor = Color.Honeydew
        GroupBox2.Controls.Add(NumUD_NumElectrons)
        GroupBox2.Controls.Add(NumUD_SaturationLimit)
        GroupBox2.Controls.Add(NumUD_AnodeAtomicWt)
        GroupBox2.Controls.Add(Label62)
        GroupBox2.Controls.Add(Label34)
        GroupBox2.Controls.Add(Label70)
        GroupBox2.Location = New Point(32, 395)
        GroupBox2.Name = "GroupBox2"
        GroupBox2.Size = New Size(418, 260)
        GroupBox2.TabIndex = 0
        GroupBox2.TabStop = False
        GroupBox2.Text = "Anode"
        '
        ' NumUD_NumElectrons
        '
        NumUD_NumElectrons.Location = New Point(238, 129)
        NumUD_NumElectrons.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        NumUD_NumElectrons.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        NumUD_NumElectrons.Name = "NumUD_NumElectrons"
        NumUD_NumElectrons.Size = New Size(120, 35)
        NumUD_NumElectrons.TabIndex = 1
        NumUD_NumElectrons.TextAlign = HorizontalAlignment.Right
        NumUD_NumElectrons.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        ' NumUD_AnodeAtomicWt
        '
        NumUD_AnodeAtomicWt.DecimalPlaces = 2
        NumUD_AnodeAtomicWt.Location = New Point(238, 55)
        NumUD_AnodeAtomicWt.Name = "NumUD_AnodeAtomicWt"
        NumUD_AnodeAtomicWt.Size = New Size(120, 35)
        NumUD_AnodeAtomicWt.TabIndex = 1
        NumUD_AnodeAtomicWt.TextAlign = HorizontalAlignment.Right
        NumUD_AnodeAtomicWt.Value = New Decimal(New Integer() {6538, 0, 0, 131072})
        '
        ' Label62
        '
        Label62.AutoSize = True
        Label62.Location = New Point(100, 135)
        Label62.Name = "Label62"
        Label62.Size = New Size(133, 29)
        Label62.TabIndex = 0
        Label62.Text = "# Electrons"
        '
        ' Label34
        '
        Label34.AutoSize = True
        Label34.Location = New Point(16, 55)
        Label34.Name = "Label34"
        Label34.Size = New Size(217, 29)
        Label34.TabIndex = 0
        Label34.Text = "Atomic Wt (g/gmol)"
        '
        ' Label70
        '
        Label70.AutoSize = True
        Label70.Location = New Point(3, 206)
        Label70.Name = "Label70"
        Label70.Size = New Size(230, 29)
        Label70.TabIndex = 2
        Label70.Text = "Saturation Limit (M)"
        '
        ' NumUD_SaturationLimit
        '
        NumUD_SaturationLimit.DecimalPlaces = 2
        NumUD_SaturationLimit.Location = New Point(238, 203)
        NumUD_SaturationLimit.Value = New Decimal(New Integer() {5, 0, 0, 65536})
        NumUD_SaturationLimit.Name = "NumUD_SaturationLimit"
        NumUD_SaturationLimit.Size = New Size(120, 35)
        NumUD_SaturationLimit.TabIndex = 1
        NumUD_SaturationLimit.TextAlign = HorizontalAlignment.Right
        '
        ' GB_Results
        '
        GB_Results.Controls.Add(TabControl1)
        GB_Results.Font = New Font("Microsoft Sans Serif", 12.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        GB_Results.Location = New Point(1142, 118)
        GB_Results.Name = "GB_Results"
        GB_Results.Size = New Size(516, 771)
        GB_Results.TabIndex = 1
        GB_Results.TabStop = False
        GB_Results.Text = "Results"
        '
        ' TabControl1
        '
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage3)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Location = New Point(16, 71)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(494, 677)
        TabControl1.TabIndex = 0
        '
        ' TabPage2
        '
        TabPage2.Controls.Add(tb_packcost)
        TabPage2.Controls.Add(tb_packenergy)
        TabPage2.Controls.Add(tb_packpower)
        TabPage2.Controls.Add(tb_packvol)
        TabPage2.Controls.Add(tb_packmass)
        TabPage2.Controls.Add(Label23)
        TabPage2.Controls.Add(Label19)
        TabPage2.Controls.Add(Label20)
        TabPage2.Controls.Add(Label22)
        TabPage2.Controls.Add(Label21)
        TabPage2.Location = New Point(4, 38)
        TabPage2.Name = "TabPage2"
        TabPage2.Padding = New Padding(3)
        TabPage2.Size = New Size(486, 635)
        TabPage2.TabIndex = 0
        TabPage2.Text = "Summary"
        TabPage2.UseVisualStyleBackColor = True
        '
        ' tb_packcost
        '
        tb_packcost.Location = New Point(286, 374)
        tb_packcost.Name = "tb_packcost"
        tb_packcost.Size = New Size(100, 35)
        tb_packcost.TabIndex = 1
        '
        ' tb_packenergy
        '
        tb_packenergy.Location = New Point(286, 272)
        tb_packenergy.Name = "tb_packenergy"
        tb_packenergy.Size = New Size(100, 35)
        tb_packenergy.TabIndex = 1
        '
        ' tb_packpower
        '
        tb_packpower.Location = New Point(286, 228)
        tb_packpower.Name = "tb_packpower"
        tb_packpower.Size = New Size(100, 35)
        tb_packpower.TabIndex = 1
        '
        ' tb_packvol
        '
        tb_packvol.Location = New Point(286, 137)
        tb_packvol.Name = "tb_packvol"
        tb_packvol.Size = New Size(100, 35)
        tb_packvol.TabIndex = 1
        '
        ' tb_packmass
        '
        tb_packmass.Location = New Point(286, 78)
        tb_packmass.Name = "tb_packmass"
        tb_packmass.Size = New Size(100, 35)
        tb_packmass.TabIndex = 1
        '
        ' Label23
        '
        Label23.AutoSize = True
        Label23.Location = New Point(80, 377)
        Label23.Name = "Label23"
        Label23.Size = New Size(188, 29)
        Label23.TabIndex = 0
        Label23.Text = "Cost (Rs. Lakhs)"
        '
        ' Label19
        '
        Label19.AutoSize = True
        Label19.Location = New Point(22, 82)
        Label19.Name = "Label19"
        Label19.Size = New Size(238, 29)
        Label19.TabIndex = 0
        Label19.Text = "Total Pack Mass (kg)"
        '
        ' Label20
        '
        Label20.AutoSize = True
        Label20.Location = New Point(6, 140)
        Label20.Name = "Label20"
        Label20.Size = New Size(255, 29)
        Label20.TabIndex = 0
        Label20.Text = "Total Pack Volume (lit)"
        '
        ' Label22
        '
        Label22.AutoSize = True
        Label22.Location = New Point(45, 275)
        Label22.Name = "Label22"
        Label22.Size = New Size(217, 29)
        Label22.TabIndex = 0
        Label22.Text = "Pack Energy (kWh)"
        '
        ' Label21
        '
        Label21.AutoSize = True
        Label21.Location = New Point(64, 231)
        Label21.Name = "Label21"
        Label21.Size = New Size(198, 29)
        Label21.TabIndex = 0
        Label21.Text = "Pack Power (kW)"
        '
        ' TabPage3
        '
        TabPage3.Controls.Add(tb_packtotalmass)
        TabPage3.Controls.Add(tb_packadditionalmass)
        TabPage3.Controls.Add(tb_packframemass)
        TabPage3.Controls.Add(tb_packmembranemass)
        TabPage3.Controls.Add(tb_packelectrolytemass)
        TabPage3.Controls.Add(tb_packcathodemass)
        TabPage3.Controls.Add(tb_packtotalcost)
        TabPage3.Controls.Add(tb_packfabricationcost)
        TabPage3.Controls.Add(tb_packadditionalcost)
        TabPage3.Controls.Add(tb_packframecost)
        TabPage3.Controls.Add(tb_packmembranecost)
        TabPage3.Controls.Add(tb_packelectrolytecost)
        TabPage3.Controls.Add(tb_packcathodecost)
        TabPage3.Controls.Add(tb_numcellsinpack)
        TabPage3.Controls.Add(tb_packanodecost)
        TabPage3.Controls.Add(tb_packanodemass)
        TabPage3.Controls.Add(tb_packcurrentcollectormass)
        TabPage3.Controls.Add(tb_packcurrentcollectorcost)
        TabPage3.Controls.Add(Label58)
        TabPage3.Controls.Add(Label52)
        TabPage3.Controls.Add(Label51)
        TabPage3.Controls.Add(Label49)
        TabPage3.Controls.Add(Label48)
        TabPage3.Controls.Add(Label47)
        TabPage3.Controls.Add(Label46)
        TabPage3.Controls.Add(Label45)
        TabPage3.Controls.Add(Label54)
        TabPage3.Controls.Add(Label53)
        TabPage3.Controls.Add(Label16)
        TabPage3.Controls.Add(Label75)
        TabPage3.Location = New Point(4, 38)
        TabPage3.Name = "TabPage3"
        TabPage3.Padding = New Padding(3)
        TabPage3.Size = New Size(486, 635)
        TabPage3.TabIndex = 1
        TabPage3.Text = "Pack Details"
        TabPage3.UseVisualStyleBackColor = True
        '
        ' tb_packtotalmass
        '
        tb_packtotalmass.Location = New Point(146, 583)
        tb_packtotalmass.Name = "tb_packtotalmass"
        tb_packtotalmass.Size = New Size(100, 35)
        tb_packtotalmass.TabIndex = 2
        '
        ' tb_packadditionalmass
        '
        tb_packadditionalmass.Location = New Point(146, 409)
        tb_packadditionalmass.Name = "tb_packadditionalmass"
        tb_packadditionalmass.Size = New Size(100, 35)
        tb_packadditionalmass.TabIndex = 2
        '
        ' tb_packframemass
        '
        tb_packframemass.Location = New Point(146, 349)
        tb_packframemass.Name = "tb_packframemass"
        tb_packframemass.Size = New Size(100, 35)
        tb_packframemass.TabIndex = 2
        '
        ' tb_packmembranemass
        '
        tb_packmembranemass.Location = New Point(146, 291)
        tb_packmembranemass.Name = "tb_packmembranemass"
        tb_packmembranemass.Size = New Size(100, 35)
        tb_packmembranemass.TabIndex = 2
        '
        ' tb_packelectrolytemass
        '
        tb_packelectrolytemass.Location = New Point(146, 232)
        tb_packelectrolytemass.Name = "tb_packelectrolytemass"
        tb_packelectrolytemass.Size = New Size(100, 35)
        tb_packelectrolytemass.TabIndex = 2
        '
        ' tb_packcathodemass
        '
        tb_packcathodemass.Location = New Point(146, 172)
        tb_packcathodemass.Name = "tb_packcathodemass"
        tb_packcathodemass.Size = New Size(100, 35)
        tb_packcathodemass.TabIndex = 2
        '
        ' tb_packtotalcost
        '
        tb_packtotalcost.Location = New Point(290, 583)
        tb_packtotalcost.Name = "tb_packtotalcost"
        tb_packtotalcost.Size = New Size(100, 35)
        tb_packtotalcost.TabIndex = 2
        '
        ' tb_packfabricationcost
        '
        tb_packfabricationcost.Location = New Point(290, 468)
        tb_packfabricationcost.Name = "tb_packfabricationcost"
        tb_packfabricationcost.Size = New Size(100, 35)
        tb_packfabricationcost.TabIndex = 2
        '
        ' tb_packadditionalcost
        '
        tb_packadditionalcost.Location = New Point(290, 409)
        tb_packadditionalcost.Name = "tb_packadditionalcost"
        tb_packadditionalcost.Size = New Size(100, 35)
        tb_packadditionalcost.TabIndex = 2
        '
        ' tb_packframecost
        '
        tb_packframecost.Location = New Point(290, 349)
        tb_packframecost.Name = "tb_packframecost"
        tb_packframecost.Size = New Size(100, 35)
        tb_packframecost.TabIndex = 2
        '
        ' tb_packmembranecost
        '
        tb_packmembranecost.Location = New Point(290, 291)
        tb_packmembranecost.Name = "tb_packmembranecost"
        tb_packmembranecost.Size = New Size(100, 35)
        tb_packmembranecost.TabIndex = 2
        '
        ' tb_packelectrolytecost
        '
        tb_packelectrolytecost.Location = New Point(290, 232)
        tb_packelectrolytecost.Name = "tb_packelectrolytecost"
        tb_packelectrolytecost.Size = New Size(100, 35)
        tb_packelectrolytecost.TabIndex = 2
        '
        ' tb_packcathodecost
        '
        tb_packcathodecost.Location = New Point(290, 172)
        tb_packcathodecost.Name = "tb_packcathodecost"
        tb_packcathodecost.Size = New Size(100, 35)
        tb_packcathodecost.TabIndex = 2
        '
        ' tb_numcellsinpack
        '
        tb_numcellsinpack.Location = New Point(290, 15)
        tb_numcellsinpack.Name = "tb_numcellsinpack"
        tb_numcellsinpack.Size = New Size(100, 35)
        tb_numcellsinpack.TabIndex = 2
        '
        ' tb_packanodecost
        '
        tb_packanodecost.Location = New Point(290, 114)
        tb_packanodecost.Name = "tb_packanodecost"
        tb_packanodecost.Size = New Size(100, 35)
        tb_packanodecost.TabIndex = 2
        '
        ' tb_packanodemass
        '
        tb_packanodemass.Location = New Point(146, 114)
        tb_packanodemass.Name = "tb_packanodemass"
        tb_packanodemass.Size = New Size(100, 35)
        tb_packanodemass.TabIndex = 2
        '
        ' tb_packcurrentcollectormass
        '
        tb_packcurrentcollectormass.Location = New Point(146, 525)
        tb_packcurrentcollectormass.Name = "tb_packcurrentcollectormass"
        tb_packcurrentcollectormass.Size = New Size(100, 35)
        tb_packcurrentcollectormass.TabIndex = 2
        '
        ' tb_packcurrentcollectorcost
        '
        tb_packcurrentcollectorcost.Location = New Point(290, 525)
        tb_packcurrentcollectorcost.Name = "tb_packcurrentcollectorcost"
        tb_packcurrentcollectorcost.Size = New Size(100, 35)
        tb_packcurrentcollectorcost.TabIndex = 2
        '
        ' Label58
        '
        Label58.AutoSize = True
        Label58.Location = New Point(72, 592)
        Label58.Name = "Label58"
        Label58.Size = New Size(68, 29)
        Label58.TabIndex = 1
        Label58.Text = "Total"
        '
        ' Label52
        '
        Label52.AutoSize = True
        Label52.Location = New Point(8, 471)
        Label52.Name = "Label52"
        Label52.Size = New Size(133, 29)
        Label52.TabIndex = 1
        Label52.Text = "Fabrication"
        '
        ' Label51
        '
        Label51.AutoSize = True
        Label51.Location = New Point(20, 412)
        Label51.Name = "Label51"
        Label51.Size = New Size(120, 29)
        Label51.TabIndex = 1
        Label51.Text = "Additional"
        '
        ' Label49
        '
        Label49.AutoSize = True
        Label49.Location = New Point(57, 352)
        Label49.Name = "Label49"
        Label49.Size = New Size(83, 29)
        Label49.TabIndex = 1
        Label49.Text = "Frame"
        '
        ' Label48
        '
        Label48.AutoSize = True
        Label48.Location = New Point(10, 294)
        Label48.Name = "Label48"
        Label48.Size = New Size(129, 29)
        Label48.TabIndex = 1
        Label48.Text = "Membrane"
        '
        ' Label47
        '
        Label47.AutoSize = True
        Label47.Location = New Point(14, 235)
        Label47.Name = "Label47"
        Label47.Size = New Size(126, 29)
        Label47.TabIndex = 1
        Label47.Text = "Electrolyte"
        '
        ' Label46
        '
        Label46.AutoSize = True
        Label46.Location = New Point(36, 175)
        Label46.Name = "Label46"
        Label46.Size = New Size(104, 29)
        Label46.TabIndex = 1
        Label46.Text = "Cathode"
        '
        ' Label45
        '
        Label45.AutoSize = True
        Label45.Location = New Point(57, 117)
        Label45.Name = "Label45"
        Label45.Size = New Size(83, 29)
        Label45.TabIndex = 1
        Label45.Text = "Anode"
        '
        ' Label54
        '
        Label54.AutoSize = True
        Label54.Location = New Point(290, 69)
        Label54.Name = "Label54"
        Label54.Size = New Size(188, 29)
        Label54.TabIndex = 1
        Label54.Text = "Cost (Rs. Lakhs)"
        '
        ' Label53
        '
        Label53.AutoSize = True
        Label53.Location = New Point(146, 69)
        Label53.Name = "Label53"
        Label53.Size = New Size(112, 29)
        Label53.TabIndex = 1
        Label53.Text = "Mass(kg)"
        '
        ' Label16
        '
        Label16.AutoSize = True
        Label16.Location = New Point(57, 15)
        Label16.Name = "Label16"
        Label16.Size = New Size(209, 29)
        Label16.TabIndex = 1
        Label16.Text = "# of cells in a pack"
        '
        ' Label75
        '
        Label75.AutoSize = True
        Label75.Location = New Point(30, 528)
        Label75.Name = "Label75"
        Label75.Size = New Size(110, 29)
        Label75.TabIndex = 2
        Label75.Text = "Collector"
        '
        ' TabPage4
        '
        TabPage4.Controls.Add(tb_celltotalmass)
        TabPage4.Controls.Add(tb_celladditionalmass)
        TabPage4.Controls.Add(tb_cellframemass)
        TabPage4.Controls.Add(tb_cellmembranemass)
        TabPage4.Controls.Add(tb_cellelectrolytemass)
        TabPage4.Controls.Add(tb_cellcathodemass)
        TabPage4.Controls.Add(tb_celltotalcost)
        TabPage4.Controls.Add(tb_cellfabricationcost)
        TabPage4.Controls.Add(tb_celladditionalcost)
        TabPage4.Controls.Add(tb_cellframecost)
        TabPage4.Controls.Add(tb_cellmembranecost)
        TabPage4.Controls.Add(tb_cellelectrolytecost)
        TabPage4.Controls.Add(tb_cellcathodecost)
        TabPage4.Controls.Add(tb_cellanodecost)
        TabPage4.Controls.Add(tb_cellanodemass)
        TabPage4.Controls.Add(tb_CellcurrentCollectorMass)
        TabPage4.Controls.Add(tb_cellcurrentcollectorcost)
        TabPage4.Controls.Add(tb_cellVolume)
        TabPage4.Controls.Add(Label59)
        TabPage4.Controls.Add(Label60)
        TabPage4.Controls.Add(Label61)
        TabPage4.Controls.Add(Label63)
        TabPage4.Controls.Add(Label64)
        TabPage4.Controls.Add(Label65)
        TabPage4.Controls.Add(Label66)
        TabPage4.Controls.Add(Label67)
        TabPage4.Controls.Add(Label68)
        TabPage4.Controls.Add(Label69)
        TabPage4.Controls.Add(Label76)
        TabPage4.Controls.Add(Label71)
        TabPage4.Location = New Point(4, 38)
        TabPage4.Name = "TabPage4"
        TabPage4.Padding = New Padding(3)
        TabPage4.Size = New Size(486, 635)
        TabPage4.TabIndex = 2
        TabPage4.Text = "Cell Details"
        TabPage4.UseVisualStyleBackColor = True
        '
        ' tb_celltotalmass
        '
        tb_celltotalmass.Location = New Point(166, 553)
        tb_celltotalmass.Name = "tb_celltotalmass"
        tb_celltotalmass.Size = New Size(100, 35)
        tb_celltotalmass.TabIndex = 27
        '
        ' tb_celladditionalmass
        '
        tb_celladditionalmass.Location = New Point(166, 380)
        tb_celladditionalmass.Name = "tb_celladditionalmass"
        tb_celladditionalmass.Size = New Size(100, 35)
        tb_celladditionalmass.TabIndex = 25
        '
        ' tb_cellframemass
        '
        tb_cellframemass.Location = New Point(166, 322)
        tb_cellframemass.Name = "tb_cellframemass"
        tb_cellframemass.Size = New Size(100, 35)
        tb_cellframemass.TabIndex = 24
        '
        ' tb_cellmembranemass
        '
        tb_cellmembranemass.Location = New Point(166, 262)
        tb_cellmembranemass.Name = "tb_cellmembranemass"
        tb_cellmembranemass.Size = New Size(100, 35)
        tb_cellmembranemass.TabIndex = 23
        '
        ' tb_cellelectrolytemass
        '
        tb_cellelectrolytemass.Location = New Point(166, 203)
        tb_cellelectrolytemass.Name = "tb_cellelectrolytemass"
        tb_cellelectrolytemass.Size = New Size(100, 35)
        tb_cellelectrolytemass.TabIndex = 22
        '
        ' tb_cellcathodemass
        '
        tb_cellcathodemass.Location = New Point(166, 145)
        tb_cellcathodemass.Name = "tb_cellcathodemass"
        tb_cellcathodemass.Size = New Size(100, 35)
        tb_cellcathodemass.TabIndex = 21
        '
        ' tb_celltotalcost
        '
        tb_celltotalcost.Location = New Point(310, 553)
        tb_celltotalcost.Name = "tb_celltotalcost"
        tb_celltotalcost.Size = New Size(100, 35)
        tb_celltotalcost.TabIndex = 20
        '
        ' tb_cellfabricationcost
        '
        tb_cellfabricationcost.Location = New Point(310, 438)
        tb_cellfabricationcost.Name = "tb_cellfabricationcost"
        tb_cellfabricationcost.Size = New Size(100, 35)
        tb_cellfabricationcost.TabIndex = 19
        '
        ' tb_celladditionalcost
        '
        tb_celladditionalcost.Location = New Point(310, 380)
        tb_celladditionalcost.Name = "tb_celladditionalcost"
        tb_celladditionalcost.Size = New Size(100, 35)
        tb_celladditionalcost.TabIndex = 18
        '
        ' tb_cellframecost
        '
        tb_cellframecost.Location = New Point(310, 322)
        tb_cellframecost.Name = "tb_cellframecost"
        tb_cellframecost.Size = New Size(100, 35)
        tb_cellframecost.TabIndex = 17
        '
        ' tb_cellmembranecost
        '
        tb_cellmembranecost.Location = New Point(310, 262)
        tb_cellmembranecost.Name = "tb_cellmembranecost"
        tb_cellmembranecost.Size = New Size(100, 35)
        tb_cellmembranecost.TabIndex = 16
        '
        ' tb_cellelectrolytecost
        '
        tb_cellelectrolytecost.Location = New Point(310, 203)
        tb_cellelectrolytecost.Name = "tb_cellelectrolytecost"
        tb_cellelectrolytecost.Size = New Size(100, 35)
        tb_cellelectrolytecost.TabIndex = 26
        '
        ' tb_cellcathodecost
        '
        tb_cellcathodecost.Location = New Point(310, 145)
        tb_cellcathodecost.Name = "tb_cellcathodecost"
        tb_cellcathodecost.Size = New Size(100, 35)
        tb_cellcathodecost.TabIndex = 15
        '
        ' tb_cellanodecost
        '
        tb_cellanodecost.Location = New Point(310, 85)
        tb_cellanodecost.Name = "tb_cellanodecost"
        tb_cellanodecost.Size = New Size(100, 35)
        tb_cellanodecost.TabIndex = 14
        '
        ' tb_cellanodemass
        '
        tb_cellanodemass.Location = New Point(166, 85)
        tb_cellanodemass.Name = "tb_cellanodemass"
        tb_cellanodemass.Size = New Size(100, 35)
        tb_cellanodemass.TabIndex = 13
        '
        ' tb_CellcurrentCollectorMass
        '
        tb_CellcurrentCollectorMass.Location = New Point(166, 495)
        tb_CellcurrentCollectorMass.Name = "tb_CellcurrentCollectorMass"
        tb_CellcurrentCollectorMass.Size = New Size(100, 35)
        tb_CellcurrentCollectorMass.TabIndex = 28
        '
        ' tb_cellcurrentcollectorcost
        '
        tb_cellcurrentcollectorcost.Location = New Point(310, 495)
        tb_cellcurrentcollectorcost.Name = "tb_cellcurrentcollectorcost"
        tb_cellcurrentcollectorcost.Size = New Size(100, 35)
        tb_cellcurrentcollectorcost.TabIndex = 29
        '
        ' tb_cellVolume
        '
        tb_cellVolume.Location = New Point(310, 2)
        tb_cellVolume.Name = "tb_cellVolume"
        tb_cellVolume.Size = New Size(100, 35)
        tb_cellVolume.TabIndex = 30
        '
        ' Label59
        '
        Label59.AutoSize = True
        Label59.Location = New Point(93, 563)
        Label59.Name = "Label59"
        Label59.Size = New Size(68, 29)
        Label59.TabIndex = 11
        Label59.Text = "Total"
        '
        ' Label60
        '
        Label60.AutoSize = True
        Label60.Location = New Point(28, 442)
        Label60.Name = "Label60"
        Label60.Size = New Size(133, 29)
        Label60.TabIndex = 10
        Label60.Text = "Fabrication"
        '
        ' Label61
        '
        Label61.AutoSize = True
        Label61.Location = New Point(40, 383)
        Label61.Name = "Label61"
        Label61.Size = New Size(120, 29)
        Label61.TabIndex = 9
        Label61.Text = "Additional"
        '
        ' Label63
        '
        Label63.AutoSize = True
        Label63.Location = New Point(78, 325)
        Label63.Name = "Label63"
        Label63.Size = New Size(83, 29)
        Label63.TabIndex = 8
        Label63.Text = "Frame"
        '
        ' Label64
        '
        Label64.AutoSize = True
        Label64.Location = New Point(32, 265)
        Label64.Name = "Label64"
        Label64.Size = New Size(129, 29)
        Label64.TabIndex = 7
        Label64.Text = "Membrane"
        '
        ' Label65
        '
        Label65.AutoSize = True
        Label65.Location = New Point(34, 206)
        Label65.Name = "Label65"
        Label65.Size = New Size(126, 29)
        Label65.TabIndex = 6
        Label65.Text = "Electrolyte"
        '
        ' Label66
        '
        Label66.AutoSize = True
        Label66.Location = New Point(57, 148)
        Label66.Name = "Label66"
        Label66.Size = New Size(104, 29)
        Label66.TabIndex = 5
        Label66.Text = "Cathode"
        '
        ' Label67
        '
        Label67.AutoSize = True
        Label67.Location = New Point(78, 88)
        Label67.Name = "Label67"
        Label67.Size = New Size(83, 29)
        Label67.TabIndex = 4
        Label67.Text = "Anode"
        '
        ' Label76
        '
        Label76.AutoSize = True
        Label76.Location = New Point(51, 498)
        Label76.Name = "Label76"
        Label76.Size = New Size(110, 29)
        Label76.TabIndex = 2
        Label76.Text = "Collector"
        '
        ' Label71
        '
        Label71.AutoSize = True
        Label71.Location = New Point(90, 5)
        Label71.Name = "Label71"
        Label71.Size = New Size(205, 29)
        Label71.TabIndex = 2
        Label71.Text = "Cell Volume (cm3)"
        '
        ' Label68
        '
        Label68.AutoSize = True
        Label68.ForeColor = Color.Blue
        Label68.Location = New Point(310, 40)
        Label68.Name = "Label68"
        Label68.Size = New Size(113, 29)
        Label68.TabIndex = 12
        Label68.Text = "Cost (Rs)"
        '
        ' Label69
        '
        Label69.AutoSize = True
        Label69.ForeColor = Color.Blue
        Label69.Location = New Point(166, 40)
        Label69.Name = "Label69"
        Label69.Size = New Size(100, 29)
        Label69.TabIndex = 3
        Label69.Text = "Mass(g)"
        '
        ' BtnCalculate
        '
        BtnCalculate.Font = New Font("Microsoft Sans Serif", 10.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        BtnCalculate.Location = New Point(939, 811)
        BtnCalculate.Name = "BtnCalculate"
        BtnCalculate.Size = New Size(146, 66)
        BtnCalculate.TabIndex = 2
        BtnCalculate.Text = "Calculate"
        BtnCalculate.UseVisualStyleBackColor = True
        '
        ' MenuStrip1
        '
        MenuStrip1.GripMargin = New Padding(2, 2, 0, 2)
        MenuStrip1.ImageScalingSize = New Size(24, 24)
        MenuStrip1.Items.AddRange(New ToolStripItem() {FileToolStripMenuItem, HelpToolStripMenuItem})
        MenuStrip1.Location = New Point(0, 0)
        MenuStrip1.Name = "MenuStrip1"
        MenuStrip1.Size = New Size(1670, 33)
        MenuStrip1.TabIndex = 3
        MenuStrip1.Text = "MenuStrip1"
        '
        ' FileToolStripMenuItem
        '
        FileToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {LoadToolStripMenuItem, SaveToolStripMenuItem, ToolStripSeparator1, ExitToolStripMenuItem})
        FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        FileToolStripMenuItem.Size = New Size(54, 29)
        FileToolStripMenuItem.Text = "&File"
        '
        ' LoadToolStripMenuItem
        '
        LoadToolStripMenuItem.Name = "LoadToolStripMenuItem"
        LoadToolStripMenuItem.Size = New Size(158, 34)
        LoadToolStripMenuItem.Text = "&Open"
        '
        ' SaveToolStripMenuItem
        '
        SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        SaveToolStripMenuItem.Size = New Size(158, 34)
        SaveToolStripMenuItem.Text = "&Save"
        '
        ' ToolStripSeparator1
        '
        ToolStripSeparator1.Name = "ToolStripSeparator1"
        ToolStripSeparator1.Size = New Size(155, 6)
        '
        ' ExitToolStripMenuItem
        '
        ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        ExitToolStripMenuItem.Size = New Size(158, 34)
        ExitToolStripMenuItem.Text = "E&xit"
        '
        ' HelpToolStripMenuItem
        '
        HelpToolStripMenuItem.DropDownItems.AddRange(New ToolStripItem() {HelpToolStripMenuItem1, AboutMABCAPEToolStripMenuItem})
        HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        HelpToolStripMenuItem.Size = New Size(65, 29)
        HelpToolStripMenuItem.Text = "&Help"
        '
        ' HelpToolStripMenuItem1
        '
        HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        HelpToolStripMenuItem1.Size = New Size(253, 34)
        HelpToolStripMenuItem1.Text = "&Help"
        '
        ' AboutMABCAPEToolStripMenuItem
        '
        AboutMABCAPEToolStripMenuItem.Name = "AboutMABCAPEToolStripMenuItem"
        AboutMABCAPEToolStripMenuItem.Size = New Size(253, 34)
        AboutMABCAPEToolStripMenuItem.Text = "&About MAB PACE"
        '
        ' MAB_Main_Form
        '
        AutoScaleDimensions = New SizeF(9.0!, 20.0!)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.ButtonHighlight
        ClientSize = New Size(1670, 895)
        Controls.Add(BtnCalculate)
        Controls.Add(GB_Results)
        Controls.Add(TC_Main)
        Controls.Add(MenuStrip1)
        MainMenuStrip = MenuStrip1
        MaximumSize = New Size(3200, 1950)
        MinimumSize = New Size(1692, 951)
        Name = "MAB_Main_Form"
        Text = "MAB - Performance and Cost Estimation"
        TC_Main.ResumeLayout(False)
        TP_TargetSpec.ResumeLayout(False)
        TP_TargetSpec.PerformLayout()
        CType(PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        CType(NumUD_Energy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Power, System.ComponentModel.ISupportInitialize).EndInit()
        TP_CellDesign.ResumeLayout(False)
        TP_CellDesign.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        CType(NumUD_CurrentDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Anode_SelfCorrosionLoss, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Anode_Utilization_Efficiency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CellPotential, System.ComponentModel.ISupportInitialize).EndInit()
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        CType(NumUD_ElectrolyteThickness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Membrane_Thickness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Cathode_Thickness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Anode_Thickness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CurrentCollectorThickness, System.ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        CType(NumUD_Width, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_Height, System.ComponentModel.ISupportInitialize).EndInit()
        TP_Frame.ResumeLayout(False)
        TP_Frame.PerformLayout()
        Panel6.ResumeLayout(False)
        Panel6.PerformLayout()
        CType(NumUD_AirGap, System.ComponentModel.ISupportInitialize).EndInit()
        Panel7.ResumeLayout(False)
        Panel7.PerformLayout()
        CType(NumUD_AdditionalVolume, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_AdditionalMass, System.ComponentModel.ISupportInitialize).EndInit()
        Panel5.ResumeLayout(False)
        Panel5.PerformLayout()
        CType(NumUD_EndPlateThickness, System.ComponentModel.ISupportInitialize).EndInit()
        Panel4.ResumeLayout(False)
        Panel4.PerformLayout()
        CType(NumUD_SideFrameExtensionWidth, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_SideFrameExtensionHeight, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage1.ResumeLayout(False)
        Panel8.ResumeLayout(False)
        Panel8.PerformLayout()
        CType(NumUD_FabricationCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_AdditionalComponentCost, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(NumUD_FrameCostperkg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_MembraneCostpercm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_ElectrolyteCostperkg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CathodeCostpercm2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_AnodeCostperkg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CurrentCollectorCostperkg, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        CType(NumUD_FrameDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_MembraneDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_ElectrolyteDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CathodeDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_AnodeDensity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_CurrentCollectorDensity, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(NumUD_NumElectrons, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_AnodeAtomicWt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(NumUD_SaturationLimit, System.ComponentModel.ISupportInitialize).EndInit()
        GB_Results.ResumeLayout(False)
        TabControl1.ResumeLayout(False)
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        MenuStrip1.ResumeLayout(False)
        MenuStrip1.PerformLayout()
        ResumeLayout(False)
        PerformLayout()
    End Sub
End Class
