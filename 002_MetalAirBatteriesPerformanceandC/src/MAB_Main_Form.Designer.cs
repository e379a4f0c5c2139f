using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;

namespace Metal_Air_Batteries___Performance_and_Cost_Estimation
{
    [Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class MAB_Main_Form : Form
    {
        [System.Diagnostics.DebuggerStepThrough()]
        private void InitializeComponent()
        {
            TC_Main = new TabControl();
            TP_TargetSpec = new TabPage();
            PictureBox1 = new PictureBox();
            CB_Vehicle = new ComboBox();
            GroupBox1 = new GroupBox();
            RB_PackEnergy = new RadioButton();
            RB_PackPower = new RadioButton();
            Label15 = new Label();
            Label28 = new Label();
            Label14 = new Label();
            NumUD_Capacity = new NumericUpDown();
            NumUD_Power = new NumericUpDown();
            Label2 = new Label();
            Label1 = new Label();
            TP_CellDesign = new TabPage();
            Label13 = new Label();
            Panel3 = new Panel();
            NumUD_CurrentDensity = new NumericUpDown();
            NumUD_Anode_SelfCorrosionLoss = new NumericUpDown();
            NumUD_Anode_Utilization_Efficiency = new NumericUpDown();
            Label18 = new Label();
            NumUD_CellPotential = new NumericUpDown();
            Label17 = new Label();
            Label7 = new Label();
            Label8 = new Label();
            CB_Anode_Material = new ComboBox();
            Label4 = new Label();
            Label12 = new Label();
            Label3 = new Label();
            Panel2 = new Panel();
            Label33 = new Label();
            Label11 = new Label();
            Label10 = new Label();
            Label9 = new Label();
            NumUD_ElectrolyteThickness = new NumericUpDown();
            NumUD_Membrane_Thickness = new NumericUpDown();
            NumUD_Cathode_Thickness = new NumericUpDown();
            NumUD_Anode_Thickness = new NumericUpDown();
            Panel1 = new Panel();
            NumUD_Width = new NumericUpDown();
            Label6 = new Label();
            NumUD_Height = new NumericUpDown();
            Label5 = new Label();
            TP_Frame = new TabPage();
            Label32 = new Label();
            Label31 = new Label();
            Panel6 = new Panel();
            NumUD_AirGap = new NumericUpDown();
            Label24 = new Label();
            Panel7 = new Panel();
            NumUD_AdditionalVolume = new NumericUpDown();
            Label30 = new Label();
            NumUD_AdditionalMass = new NumericUpDown();
            Label29 = new Label();
            Panel5 = new Panel();
            NumUD_EndPlateThickness = new NumericUpDown();
            Label27 = new Label();
            Panel4 = new Panel();
            Label25 = new Label();
            Label26 = new Label();
            NumUD_SideFrameExtensionWidth = new NumericUpDown();
            NumUD_SideFrameExtensionHeight = new NumericUpDown();
            TabPage1 = new TabPage();
            Panel8 = new Panel();
            Label57 = new Label();
            Label56 = new Label();
            Label55 = new Label();
            Label50 = new Label();
            NumUD_FabricationCost = new NumericUpDown();
            NumUD_AdditionalComponentCost = new NumericUpDown();
            GroupBox3 = new GroupBox();
            NumUD_FrameCostperkg = new NumericUpDown();
            NumUD_MembraneCostpercm2 = new NumericUpDown();
            NumUD_ElectrolyteCostperkg = new NumericUpDown();
            NumUD_CathodeCostpercm2 = new NumericUpDown();
            NumUD_AnodeCostperkg = new NumericUpDown();
            Label36 = new Label();
            Label37 = new Label();
            Label42 = new Label();
            Label43 = new Label();
            Label44 = new Label();
            GroupBox6 = new GroupBox();
            NumUD_FrameDensity = new NumericUpDown();
            NumUD_MembraneDensity = new NumericUpDown();
            NumUD_ElectrolyteDensity = new NumericUpDown();
            NumUD_CathodeDensity = new NumericUpDown();
            NumUD_AnodeDensity = new NumericUpDown();
            Label41 = new Label();
            Label35 = new Label();
            Label40 = new Label();
            Label38 = new Label();
            Label39 = new Label();
            GroupBox2 = new GroupBox();
            NumUD_NumElectrons = new NumericUpDown();
            NumUD_AnodeAtomicWt = new NumericUpDown();
            Label62 = new Label();
            Label34 = new Label();
            GB_Results = new GroupBox();
            TabControl1 = new TabControl();
            TabPage2 = new TabPage();
            tb_packcost = new TextBox();
            tb_packenergy = new TextBox();
            tb_packpower = new TextBox();
            tb_packvol = new TextBox();
            tb_packmass = new TextBox();
            Label23 = new Label();
            Label19 = new Label();
            Label20 = new Label();
            Label22 = new Label();
            Label21 = new Label();
            TabPage3 = new TabPage();
            tb_packtotalmass = new TextBox();
            tb_packadditionalmass = new TextBox();
            tb_packframemass = new TextBox();
            tb_packmembranemass = new TextBox();
            tb_packelectrolytemass = new TextBox();
            tb_packcathodemass = new TextBox();
            tb_packtotalcost = new TextBox();
            tb_packfabricationcost = new TextBox();
            tb_packadditionalcost = new TextBox();
            tb_packframecost = new TextBox();
            tb_packmembranecost = new TextBox();
            tb_packelectrolytecost = new TextBox();
            tb_packcathodecost = new TextBox();
            tb_numcellsinpack = new TextBox();
            tb_packanodecost = new TextBox();
            tb_packanodemass = new TextBox();
            Label58 = new Label();
            Label52 = new Label();
            Label51 = new Label();
            Label49 = new Label();
            Label48 = new Label();
            Label47 = new Label();
            Label46 = new Label();
            Label45 = new Label();
            Label54 = new Label();
            Label53 = new Label();
            Label16 = new Label();
            TabPage4 = new TabPage();
            tb_celltotalmass = new TextBox();
            tb_celladditionalmass = new TextBox();
            tb_cellframemass = new TextBox();
            tb_cellmembranemass = new TextBox();
            tb_cellelectrolytemass = new TextBox();
            tb_cellcathodemass = new TextBox();
            tb_celltotalcost = new TextBox();
            tb_cellfabricationcost = new TextBox();
            tb_celladditionalcost = new TextBox();
            tb_cellframecost = new TextBox();
            tb_cellmembranecost = new TextBox();
            tb_cellelectrolytecost = new TextBox();
            tb_cellcathodecost = new TextBox();
            tb_cellanodecost = new TextBox();
            tb_cellanodemass = new TextBox();
            Label59 = new Label();
            Label60 = new Label();
            Label61 = new Label();
            Label63 = new Label();
            Label64 = new Label();
            Label65 = new Label();
            Label66 = new Label();
            Label67 = new Label();
            Label68 = new Label();
            Label69 = new Label();
            BtnCalculate = new Button();
            MenuStrip1 = new MenuStrip();
            FileToolStripMenuItem = new ToolStripMenuItem();
            LoadToolStripMenuItem = new ToolStripMenuItem();
            SaveToolStripMenuItem = new ToolStripMenuItem();
            ToolStripSeparator1 = new ToolStripSeparator();
            ExitToolStripMenuItem = new ToolStripMenuItem();
            HelpToolStripMenuItem = new ToolStripMenuItem();
            HelpToolStripMenuItem1 = new ToolStripMenuItem();
            AboutMABCAPEToolStripMenuItem = new ToolStripMenuItem();
            TC_Main.SuspendLayout();
            TP_TargetSpec.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).BeginInit();
            GroupBox1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_Capacity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Power).BeginInit();
            TP_CellDesign.SuspendLayout();
            Panel3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_CurrentDensity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_SelfCorrosionLoss).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_Utilization_Efficiency).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CellPotential).BeginInit();
            Panel2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteThickness).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Membrane_Thickness).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Cathode_Thickness).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_Thickness).BeginInit();
            Panel1.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_Width).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Height).BeginInit();
            TP_Frame.SuspendLayout();
            Panel6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_AirGap).BeginInit();
            Panel7.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalVolume).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalMass).BeginInit();
            Panel5.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_EndPlateThickness).BeginInit();
            Panel4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_SideFrameExtensionWidth).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_SideFrameExtensionHeight).BeginInit();
            TabPage1.SuspendLayout();
            Panel8.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FabricationCost).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalComponentCost).BeginInit();
            GroupBox3.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FrameCostperkg).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_MembraneCostpercm2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteCostperkg).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CathodeCostpercm2).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeCostperkg).BeginInit();
            GroupBox6.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FrameDensity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_MembraneDensity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteDensity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CathodeDensity).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeDensity).BeginInit();
            GroupBox2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_NumElectrons).BeginInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeAtomicWt).BeginInit();
            GB_Results.SuspendLayout();
            TabControl1.SuspendLayout();
            TabPage2.SuspendLayout();
            TabPage3.SuspendLayout();
            TabPage4.SuspendLayout();
            MenuStrip1.SuspendLayout();
            this.SuspendLayout();
            // 
            // TC_Main
            // 
            TC_Main.Controls.Add(TP_TargetSpec);
            TC_Main.Controls.Add(TP_CellDesign);
            TC_Main.Controls.Add(TP_Frame);
            TC_Main.Controls.Add(TabPage1);
            TC_Main.Font = new Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            TC_Main.Location = new Point(86, 89);
            TC_Main.Name = "TC_Main";
            TC_Main.SelectedIndex = 0;
            TC_Main.Size = new Size(1026, 715);
            TC_Main.TabIndex = 0;
            // 
            // TP_TargetSpec
            // 
            TP_TargetSpec.Controls.Add(PictureBox1);
            TP_TargetSpec.Controls.Add(CB_Vehicle);
            TP_TargetSpec.Controls.Add(GroupBox1);
            TP_TargetSpec.Controls.Add(Label15);
            TP_TargetSpec.Controls.Add(Label28);
            TP_TargetSpec.Controls.Add(Label14);
            TP_TargetSpec.Controls.Add(NumUD_Capacity);
            TP_TargetSpec.Controls.Add(NumUD_Power);
            TP_TargetSpec.Controls.Add(Label2);
            TP_TargetSpec.Controls.Add(Label1);
            TP_TargetSpec.Location = new Point(4, 38);
            TP_TargetSpec.Name = "TP_TargetSpec";
            TP_TargetSpec.Padding = new Padding(3);
            TP_TargetSpec.Size = new Size(1018, 673);
            TP_TargetSpec.TabIndex = 0;
            TP_TargetSpec.Text = "Target Spec";
            TP_TargetSpec.UseVisualStyleBackColor = true;
            // 
            // PictureBox1
            // 
            PictureBox1.Location = new Point(618, 40);
            PictureBox1.Name = "PictureBox1";
            PictureBox1.Size = new Size(362, 297);
            PictureBox1.TabIndex = 6;
            PictureBox1.TabStop = false;
            // 
            // CB_Vehicle
            // 
            CB_Vehicle.BackColor = SystemColors.HighlightText;
            CB_Vehicle.DropDownStyle = ComboBoxStyle.DropDownList;
            CB_Vehicle.FormattingEnabled = true;
            CB_Vehicle.Items.AddRange(new object[] { "Tata Nexon EV", "Ather Scooter", "Custom" });
            CB_Vehicle.Location = new Point(286, 54);
            CB_Vehicle.Name = "CB_Vehicle";
            CB_Vehicle.Size = new Size(216, 37);
            CB_Vehicle.TabIndex = 5;
            CB_Vehicle.SelectedIndexChanged += CB_Vehicle_SelectedIndexChanged;
            // 
            // GroupBox1
            // 
            GroupBox1.BackColor = Color.MistyRose;
            GroupBox1.Controls.Add(RB_PackEnergy);
            GroupBox1.Controls.Add(RB_PackPower);
            GroupBox1.Location = new Point(56, 308);
            GroupBox1.Name = "GroupBox1";
            GroupBox1.Size = new Size(484, 140);
            GroupBox1.TabIndex = 4;
            GroupBox1.TabStop = false;
            GroupBox1.Text = "Match";
            // 
            // RB_PackEnergy
            // 
            RB_PackEnergy.AutoSize = true;
            RB_PackEnergy.Location = new Point(68, 86);
            RB_PackEnergy.Name = "RB_PackEnergy";
            RB_PackEnergy.Size = new Size(173, 33);
            RB_PackEnergy.TabIndex = 1;
            RB_PackEnergy.TabStop = true;
            RB_PackEnergy.Text = "Pack Energy";
            RB_PackEnergy.UseVisualStyleBackColor = true;
            // 
            // RB_PackPower
            // 
            RB_PackPower.AutoSize = true;
            RB_PackPower.Location = new Point(68, 46);
            RB_PackPower.Name = "RB_PackPower";
            RB_PackPower.Size = new Size(167, 33);
            RB_PackPower.TabIndex = 0;
            RB_PackPower.TabStop = true;
            RB_PackPower.Text = "Pack Power";
            RB_PackPower.UseVisualStyleBackColor = true;
            RB_PackPower.CheckedChanged += RB_PackPower_CheckedChanged;
            // 
            // Label15
            // 
            Label15.AutoSize = true;
            Label15.Location = new Point(52, 180);
            Label15.Name = "Label15";
            Label15.Size = new Size(217, 29);
            Label15.TabIndex = 3;
            Label15.Text = "Pack Energy (kWh)";
            Label15.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label28
            // 
            Label28.AutoSize = true;
            Label28.Location = new Point(176, 54);
            Label28.Name = "Label28";
            Label28.Size = new Size(93, 29);
            Label28.TabIndex = 3;
            Label28.Text = "Vehicle";
            Label28.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label14
            // 
            Label14.AutoSize = true;
            Label14.Location = new Point(70, 128);
            Label14.Name = "Label14";
            Label14.Size = new Size(198, 29);
            Label14.TabIndex = 3;
            Label14.Text = "Pack Power (kW)";
            Label14.TextAlign = ContentAlignment.TopCenter;
            // 
            // NumUD_Capacity
            // 
            NumUD_Capacity.DecimalPlaces = 1;
            NumUD_Capacity.Location = new Point(286, 178);
            NumUD_Capacity.Maximum = new decimal(new int[] { 1000, 0, 0, 0 });
            NumUD_Capacity.Name = "NumUD_Capacity";
            NumUD_Capacity.Size = new Size(120, 35);
            NumUD_Capacity.TabIndex = 2;
            NumUD_Capacity.TextAlign = HorizontalAlignment.Right;
            NumUD_Capacity.Value = new decimal(new int[] { 95, 0, 0, 0 });
            // 
            // NumUD_Power
            // 
            NumUD_Power.DecimalPlaces = 1;
            NumUD_Power.Location = new Point(286, 128);
            NumUD_Power.Maximum = new decimal(new int[] { 3000, 0, 0, 0 });
            NumUD_Power.Name = "NumUD_Power";
            NumUD_Power.Size = new Size(120, 35);
            NumUD_Power.TabIndex = 1;
            NumUD_Power.TextAlign = HorizontalAlignment.Right;
            NumUD_Power.Value = new decimal(new int[] { 70, 0, 0, 0 });
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Location = new Point(50, 265);
            Label2.Name = "Label2";
            Label2.Size = new Size(0, 29);
            Label2.TabIndex = 0;
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Location = new Point(50, 192);
            Label1.Name = "Label1";
            Label1.Size = new Size(0, 29);
            Label1.TabIndex = 0;
            // 
            // TP_CellDesign
            // 
            TP_CellDesign.Controls.Add(Label13);
            TP_CellDesign.Controls.Add(Panel3);
            TP_CellDesign.Controls.Add(CB_Anode_Material);
            TP_CellDesign.Controls.Add(Label4);
            TP_CellDesign.Controls.Add(Label12);
            TP_CellDesign.Controls.Add(Label3);
            TP_CellDesign.Controls.Add(Panel2);
            TP_CellDesign.Controls.Add(Panel1);
            TP_CellDesign.Location = new Point(4, 38);
            TP_CellDesign.Name = "TP_CellDesign";
            TP_CellDesign.Padding = new Padding(3);
            TP_CellDesign.Size = new Size(1018, 673);
            TP_CellDesign.TabIndex = 1;
            TP_CellDesign.Text = "Electrode Dimensions";
            TP_CellDesign.UseVisualStyleBackColor = true;
            // 
            // Label13
            // 
            Label13.AutoSize = true;
            Label13.ForeColor = Color.Green;
            Label13.Location = new Point(15, 62);
            Label13.Name = "Label13";
            Label13.Size = new Size(175, 29);
            Label13.TabIndex = 7;
            Label13.Text = "Anode Material";
            // 
            // Panel3
            // 
            Panel3.BackColor = Color.PaleTurquoise;
            Panel3.BorderStyle = BorderStyle.FixedSingle;
            Panel3.Controls.Add(NumUD_CurrentDensity);
            Panel3.Controls.Add(NumUD_Anode_SelfCorrosionLoss);
            Panel3.Controls.Add(NumUD_Anode_Utilization_Efficiency);
            Panel3.Controls.Add(Label18);
            Panel3.Controls.Add(NumUD_CellPotential);
            Panel3.Controls.Add(Label17);
            Panel3.Controls.Add(Label7);
            Panel3.Controls.Add(Label8);
            Panel3.Location = new Point(14, 435);
            Panel3.Name = "Panel3";
            Panel3.Size = new Size(676, 204);
            Panel3.TabIndex = 5;
            // 
            // NumUD_CurrentDensity
            // 
            NumUD_CurrentDensity.Location = new Point(471, 6);
            NumUD_CurrentDensity.Maximum = new decimal(new int[] { 3000, 0, 0, 0 });
            NumUD_CurrentDensity.Name = "NumUD_CurrentDensity";
            NumUD_CurrentDensity.Size = new Size(164, 35);
            NumUD_CurrentDensity.TabIndex = 3;
            NumUD_CurrentDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_CurrentDensity.Value = new decimal(new int[] { 240, 0, 0, 0 });
            // 
            // NumUD_Anode_SelfCorrosionLoss
            // 
            NumUD_Anode_SelfCorrosionLoss.Location = new Point(471, 155);
            NumUD_Anode_SelfCorrosionLoss.Maximum = new decimal(new int[] { 99, 0, 0, 0 });
            NumUD_Anode_SelfCorrosionLoss.Name = "NumUD_Anode_SelfCorrosionLoss";
            NumUD_Anode_SelfCorrosionLoss.Size = new Size(164, 35);
            NumUD_Anode_SelfCorrosionLoss.TabIndex = 4;
            NumUD_Anode_SelfCorrosionLoss.TextAlign = HorizontalAlignment.Right;
            NumUD_Anode_SelfCorrosionLoss.Value = new decimal(new int[] { 5, 0, 0, 0 });
            // 
            // NumUD_Anode_Utilization_Efficiency
            // 
            NumUD_Anode_Utilization_Efficiency.Location = new Point(471, 105);
            NumUD_Anode_Utilization_Efficiency.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_Anode_Utilization_Efficiency.Name = "NumUD_Anode_Utilization_Efficiency";
            NumUD_Anode_Utilization_Efficiency.Size = new Size(164, 35);
            NumUD_Anode_Utilization_Efficiency.TabIndex = 4;
            NumUD_Anode_Utilization_Efficiency.TextAlign = HorizontalAlignment.Right;
            NumUD_Anode_Utilization_Efficiency.Value = new decimal(new int[] { 70, 0, 0, 0 });
            // 
            // Label18
            // 
            Label18.AutoSize = true;
            Label18.Location = new Point(110, 157);
            Label18.Name = "Label18";
            Label18.Size = new Size(344, 29);
            Label18.TabIndex = 2;
            Label18.Text = "Anode Self Corrosion Loss (%)";
            // 
            // NumUD_CellPotential
            // 
            NumUD_CellPotential.DecimalPlaces = 3;
            NumUD_CellPotential.Location = new Point(471, 58);
            NumUD_CellPotential.Maximum = new decimal(new int[] { 5, 0, 0, 0 });
            NumUD_CellPotential.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_CellPotential.Name = "NumUD_CellPotential";
            NumUD_CellPotential.Size = new Size(164, 35);
            NumUD_CellPotential.TabIndex = 4;
            NumUD_CellPotential.TextAlign = HorizontalAlignment.Right;
            NumUD_CellPotential.Value = new decimal(new int[] { 668, 0, 0, 196608 });
            // 
            // Label17
            // 
            Label17.AutoSize = true;
            Label17.Location = new Point(110, 105);
            Label17.Name = "Label17";
            Label17.Size = new Size(345, 29);
            Label17.TabIndex = 2;
            Label17.Text = "Anode Utilization Efficiency (%)";
            // 
            // Label7
            // 
            Label7.AutoSize = true;
            Label7.Location = new Point(6, 9);
            Label7.Name = "Label7";
            Label7.Size = new Size(448, 29);
            Label7.TabIndex = 2;
            Label7.Text = "Cell Operating Current Density (mA/cm2)";
            // 
            // Label8
            // 
            Label8.AutoSize = true;
            Label8.Location = new Point(148, 58);
            Label8.Name = "Label8";
            Label8.Size = new Size(306, 29);
            Label8.TabIndex = 2;
            Label8.Text = "Cell Operating Potential (V)";
            // 
            // CB_Anode_Material
            // 
            CB_Anode_Material.DropDownStyle = ComboBoxStyle.DropDownList;
            CB_Anode_Material.ForeColor = Color.Green;
            CB_Anode_Material.FormattingEnabled = true;
            CB_Anode_Material.Items.AddRange(new object[] { "Zn", "Al", "Mg", "Custom" });
            CB_Anode_Material.Location = new Point(198, 62);
            CB_Anode_Material.Name = "CB_Anode_Material";
            CB_Anode_Material.Size = new Size(121, 37);
            CB_Anode_Material.TabIndex = 6;
            CB_Anode_Material.SelectedIndexChanged += CB_Anode_Material_SelectedIndexChanged;
            // 
            // Label4
            // 
            Label4.AutoSize = true;
            Label4.ForeColor = Color.Black;
            Label4.Location = new Point(368, 62);
            Label4.Name = "Label4";
            Label4.Size = new Size(208, 29);
            Label4.TabIndex = 1;
            Label4.Text = "Thickness Values ";
            // 
            // Label12
            // 
            Label12.AutoSize = true;
            Label12.ForeColor = Color.Blue;
            Label12.Location = new Point(15, 403);
            Label12.Name = "Label12";
            Label12.Size = new Size(265, 29);
            Label12.TabIndex = 1;
            Label12.Text = "Electrochemical Details";
            // 
            // Label3
            // 
            Label3.AutoSize = true;
            Label3.Location = new Point(15, 134);
            Label3.Name = "Label3";
            Label3.Size = new Size(254, 29);
            Label3.TabIndex = 1;
            Label3.Text = "Active Area Dimension";
            // 
            // Panel2
            // 
            Panel2.BackColor = Color.Honeydew;
            Panel2.BorderStyle = BorderStyle.FixedSingle;
            Panel2.Controls.Add(Label33);
            Panel2.Controls.Add(Label11);
            Panel2.Controls.Add(Label10);
            Panel2.Controls.Add(Label9);
            Panel2.Controls.Add(NumUD_ElectrolyteThickness);
            Panel2.Controls.Add(NumUD_Membrane_Thickness);
            Panel2.Controls.Add(NumUD_Cathode_Thickness);
            Panel2.Controls.Add(NumUD_Anode_Thickness);
            Panel2.Location = new Point(372, 105);
            Panel2.Name = "Panel2";
            Panel2.Size = new Size(342, 267);
            Panel2.TabIndex = 0;
            // 
            // Label33
            // 
            Label33.AutoSize = true;
            Label33.Location = new Point(0, 209);
            Label33.Name = "Label33";
            Label33.Size = new Size(188, 29);
            Label33.TabIndex = 2;
            Label33.Text = "Electrolyte (mm)";
            // 
            // Label11
            // 
            Label11.AutoSize = true;
            Label11.Location = new Point(-3, 149);
            Label11.Name = "Label11";
            Label11.Size = new Size(191, 29);
            Label11.TabIndex = 2;
            Label11.Text = "Membrane (mm)";
            // 
            // Label10
            // 
            Label10.AutoSize = true;
            Label10.Location = new Point(22, 89);
            Label10.Name = "Label10";
            Label10.Size = new Size(166, 29);
            Label10.TabIndex = 2;
            Label10.Text = "Cathode (mm)";
            // 
            // Label9
            // 
            Label9.AutoSize = true;
            Label9.ForeColor = Color.Black;
            Label9.Location = new Point(44, 29);
            Label9.Name = "Label9";
            Label9.Size = new Size(145, 29);
            Label9.TabIndex = 1;
            Label9.Text = "Anode (mm)";
            // 
            // NumUD_ElectrolyteThickness
            // 
            NumUD_ElectrolyteThickness.DecimalPlaces = 2;
            NumUD_ElectrolyteThickness.Location = new Point(196, 206);
            NumUD_ElectrolyteThickness.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_ElectrolyteThickness.Name = "NumUD_ElectrolyteThickness";
            NumUD_ElectrolyteThickness.Size = new Size(120, 35);
            NumUD_ElectrolyteThickness.TabIndex = 0;
            NumUD_ElectrolyteThickness.TextAlign = HorizontalAlignment.Right;
            NumUD_ElectrolyteThickness.Value = new decimal(new int[] { 2, 0, 0, 0 });
            // 
            // NumUD_Membrane_Thickness
            // 
            NumUD_Membrane_Thickness.DecimalPlaces = 2;
            NumUD_Membrane_Thickness.Location = new Point(196, 146);
            NumUD_Membrane_Thickness.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_Membrane_Thickness.Name = "NumUD_Membrane_Thickness";
            NumUD_Membrane_Thickness.Size = new Size(120, 35);
            NumUD_Membrane_Thickness.TabIndex = 0;
            NumUD_Membrane_Thickness.TextAlign = HorizontalAlignment.Right;
            NumUD_Membrane_Thickness.Value = new decimal(new int[] { 1, 0, 0, 65536 });
            // 
            // NumUD_Cathode_Thickness
            // 
            NumUD_Cathode_Thickness.DecimalPlaces = 2;
            NumUD_Cathode_Thickness.Location = new Point(196, 86);
            NumUD_Cathode_Thickness.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_Cathode_Thickness.Name = "NumUD_Cathode_Thickness";
            NumUD_Cathode_Thickness.Size = new Size(120, 35);
            NumUD_Cathode_Thickness.TabIndex = 0;
            NumUD_Cathode_Thickness.TextAlign = HorizontalAlignment.Right;
            NumUD_Cathode_Thickness.Value = new decimal(new int[] { 5, 0, 0, 65536 });
            // 
            // NumUD_Anode_Thickness
            // 
            NumUD_Anode_Thickness.DecimalPlaces = 2;
            NumUD_Anode_Thickness.Location = new Point(196, 26);
            NumUD_Anode_Thickness.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_Anode_Thickness.Name = "NumUD_Anode_Thickness";
            NumUD_Anode_Thickness.Size = new Size(120, 35);
            NumUD_Anode_Thickness.TabIndex = 0;
            NumUD_Anode_Thickness.TextAlign = HorizontalAlignment.Right;
            NumUD_Anode_Thickness.Value = new decimal(new int[] { 4, 0, 0, 65536 });
            // 
            // Panel1
            // 
            Panel1.BackColor = Color.PeachPuff;
            Panel1.BorderStyle = BorderStyle.FixedSingle;
            Panel1.Controls.Add(NumUD_Width);
            Panel1.Controls.Add(Label6);
            Panel1.Controls.Add(NumUD_Height);
            Panel1.Controls.Add(Label5);
            Panel1.Location = new Point(14, 174);
            Panel1.Name = "Panel1";
            Panel1.Size = new Size(304, 197);
            Panel1.TabIndex = 0;
            // 
            // NumUD_Width
            // 
            NumUD_Width.DecimalPlaces = 1;
            NumUD_Width.Location = new Point(164, 22);
            NumUD_Width.Maximum = new decimal(new int[] { 1000, 0, 0, 0 });
            NumUD_Width.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_Width.Name = "NumUD_Width";
            NumUD_Width.Size = new Size(120, 35);
            NumUD_Width.TabIndex = 0;
            NumUD_Width.TextAlign = HorizontalAlignment.Right;
            NumUD_Width.Value = new decimal(new int[] { 80, 0, 0, 0 });
            // 
            // Label6
            // 
            Label6.AutoSize = true;
            Label6.Location = new Point(6, 105);
            Label6.Name = "Label6";
            Label6.Size = new Size(145, 29);
            Label6.TabIndex = 1;
            Label6.Text = "Height (mm)";
            // 
            // NumUD_Height
            // 
            NumUD_Height.DecimalPlaces = 1;
            NumUD_Height.Location = new Point(164, 102);
            NumUD_Height.Maximum = new decimal(new int[] { 1000, 0, 0, 0 });
            NumUD_Height.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_Height.Name = "NumUD_Height";
            NumUD_Height.Size = new Size(120, 35);
            NumUD_Height.TabIndex = 0;
            NumUD_Height.TextAlign = HorizontalAlignment.Right;
            NumUD_Height.Value = new decimal(new int[] { 120, 0, 0, 0 });
            // 
            // Label5
            // 
            Label5.AutoSize = true;
            Label5.Location = new Point(15, 25);
            Label5.Name = "Label5";
            Label5.Size = new Size(136, 29);
            Label5.TabIndex = 1;
            Label5.Text = "Width (mm)";
            // 
            // TP_Frame
            // 
            TP_Frame.Controls.Add(Label32);
            TP_Frame.Controls.Add(Label31);
            TP_Frame.Controls.Add(Panel6);
            TP_Frame.Controls.Add(Panel7);
            TP_Frame.Controls.Add(Panel5);
            TP_Frame.Controls.Add(Panel4);
            TP_Frame.Location = new Point(4, 38);
            TP_Frame.Name = "TP_Frame";
            TP_Frame.Padding = new Padding(3);
            TP_Frame.Size = new Size(1018, 673);
            TP_Frame.TabIndex = 2;
            TP_Frame.Text = "Cell Frame Dimensions";
            TP_Frame.UseVisualStyleBackColor = true;
            // 
            // Label32
            // 
            Label32.AutoSize = true;
            Label32.ForeColor = Color.FromArgb(192, 0, 0);
            Label32.Location = new Point(98, 494);
            Label32.Name = "Label32";
            Label32.Size = new Size(66, 29);
            Label32.TabIndex = 4;
            Label32.Text = "Pack";
            // 
            // Label31
            // 
            Label31.AutoSize = true;
            Label31.ForeColor = Color.Blue;
            Label31.Location = new Point(98, 308);
            Label31.Name = "Label31";
            Label31.Size = new Size(409, 29);
            Label31.TabIndex = 4;
            Label31.Text = "Additional Components (fastener etc)";
            // 
            // Panel6
            // 
            Panel6.BackColor = Color.PeachPuff;
            Panel6.Controls.Add(NumUD_AirGap);
            Panel6.Controls.Add(Label24);
            Panel6.Location = new Point(88, 526);
            Panel6.Name = "Panel6";
            Panel6.Size = new Size(560, 100);
            Panel6.TabIndex = 3;
            // 
            // NumUD_AirGap
            // 
            NumUD_AirGap.DecimalPlaces = 1;
            NumUD_AirGap.Location = new Point(404, 37);
            NumUD_AirGap.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_AirGap.Name = "NumUD_AirGap";
            NumUD_AirGap.Size = new Size(120, 35);
            NumUD_AirGap.TabIndex = 1;
            NumUD_AirGap.TextAlign = HorizontalAlignment.Right;
            NumUD_AirGap.Value = new decimal(new int[] { 5, 0, 0, 0 });
            // 
            // Label24
            // 
            Label24.AutoSize = true;
            Label24.Location = new Point(4, 37);
            Label24.Name = "Label24";
            Label24.Size = new Size(394, 29);
            Label24.TabIndex = 0;
            Label24.Text = "Air gap between cells  in pack (mm)";
            // 
            // Panel7
            // 
            Panel7.BackColor = Color.Honeydew;
            Panel7.Controls.Add(NumUD_AdditionalVolume);
            Panel7.Controls.Add(Label30);
            Panel7.Controls.Add(NumUD_AdditionalMass);
            Panel7.Controls.Add(Label29);
            Panel7.Location = new Point(88, 340);
            Panel7.Name = "Panel7";
            Panel7.Size = new Size(560, 128);
            Panel7.TabIndex = 2;
            // 
            // NumUD_AdditionalVolume
            // 
            NumUD_AdditionalVolume.DecimalPlaces = 1;
            NumUD_AdditionalVolume.Location = new Point(404, 82);
            NumUD_AdditionalVolume.Name = "NumUD_AdditionalVolume";
            NumUD_AdditionalVolume.Size = new Size(120, 35);
            NumUD_AdditionalVolume.TabIndex = 1;
            NumUD_AdditionalVolume.TextAlign = HorizontalAlignment.Right;
            // 
            // Label30
            // 
            Label30.AutoSize = true;
            Label30.Location = new Point(27, 83);
            Label30.Name = "Label30";
            Label30.Size = new Size(371, 29);
            Label30.TabIndex = 0;
            Label30.Text = "Additional Components Vol (cm3)";
            // 
            // NumUD_AdditionalMass
            // 
            NumUD_AdditionalMass.DecimalPlaces = 1;
            NumUD_AdditionalMass.Location = new Point(404, 25);
            NumUD_AdditionalMass.Name = "NumUD_AdditionalMass";
            NumUD_AdditionalMass.Size = new Size(120, 35);
            NumUD_AdditionalMass.TabIndex = 1;
            NumUD_AdditionalMass.TextAlign = HorizontalAlignment.Right;
            // 
            // Label29
            // 
            Label29.AutoSize = true;
            Label29.Location = new Point(36, 26);
            Label29.Name = "Label29";
            Label29.Size = new Size(362, 29);
            Label29.TabIndex = 0;
            Label29.Text = "Additional Components Mass (g)";
            // 
            // Panel5
            // 
            Panel5.BackColor = Color.PaleTurquoise;
            Panel5.Controls.Add(NumUD_EndPlateThickness);
            Panel5.Controls.Add(Label27);
            Panel5.Location = new Point(88, 188);
            Panel5.Name = "Panel5";
            Panel5.Size = new Size(560, 68);
            Panel5.TabIndex = 2;
            // 
            // NumUD_EndPlateThickness
            // 
            NumUD_EndPlateThickness.DecimalPlaces = 1;
            NumUD_EndPlateThickness.Location = new Point(404, 25);
            NumUD_EndPlateThickness.Name = "NumUD_EndPlateThickness";
            NumUD_EndPlateThickness.Size = new Size(120, 35);
            NumUD_EndPlateThickness.TabIndex = 1;
            NumUD_EndPlateThickness.TextAlign = HorizontalAlignment.Right;
            NumUD_EndPlateThickness.Value = new decimal(new int[] { 2, 0, 0, 0 });
            // 
            // Label27
            // 
            Label27.AutoSize = true;
            Label27.ForeColor = Color.Blue;
            Label27.Location = new Point(104, 25);
            Label27.Name = "Label27";
            Label27.Size = new Size(295, 29);
            Label27.TabIndex = 0;
            Label27.Text = "End Plate Thickness (mm)";
            // 
            // Panel4
            // 
            Panel4.BackColor = Color.Gainsboro;
            Panel4.Controls.Add(Label25);
            Panel4.Controls.Add(Label26);
            Panel4.Controls.Add(NumUD_SideFrameExtensionWidth);
            Panel4.Controls.Add(NumUD_SideFrameExtensionHeight);
            Panel4.Location = new Point(88, 35);
            Panel4.Name = "Panel4";
            Panel4.Size = new Size(560, 123);
            Panel4.TabIndex = 2;
            // 
            // Label25
            // 
            Label25.AutoSize = true;
            Label25.Location = new Point(20, 22);
            Label25.Name = "Label25";
            Label25.Size = new Size(379, 29);
            Label25.TabIndex = 0;
            Label25.Text = "Side Frame Extension Width (mm)";
            // 
            // Label26
            // 
            Label26.AutoSize = true;
            Label26.Location = new Point(10, 75);
            Label26.Name = "Label26";
            Label26.Size = new Size(388, 29);
            Label26.TabIndex = 0;
            Label26.Text = "Side Frame Extension Height (mm)";
            // 
            // NumUD_SideFrameExtensionWidth
            // 
            NumUD_SideFrameExtensionWidth.DecimalPlaces = 1;
            NumUD_SideFrameExtensionWidth.Location = new Point(404, 18);
            NumUD_SideFrameExtensionWidth.Name = "NumUD_SideFrameExtensionWidth";
            NumUD_SideFrameExtensionWidth.Size = new Size(120, 35);
            NumUD_SideFrameExtensionWidth.TabIndex = 1;
            NumUD_SideFrameExtensionWidth.TextAlign = HorizontalAlignment.Right;
            NumUD_SideFrameExtensionWidth.Value = new decimal(new int[] { 4, 0, 0, 0 });
            // 
            // NumUD_SideFrameExtensionHeight
            // 
            NumUD_SideFrameExtensionHeight.DecimalPlaces = 1;
            NumUD_SideFrameExtensionHeight.Location = new Point(404, 72);
            NumUD_SideFrameExtensionHeight.Name = "NumUD_SideFrameExtensionHeight";
            NumUD_SideFrameExtensionHeight.Size = new Size(120, 35);
            NumUD_SideFrameExtensionHeight.TabIndex = 1;
            NumUD_SideFrameExtensionHeight.TextAlign = HorizontalAlignment.Right;
            NumUD_SideFrameExtensionHeight.Value = new decimal(new int[] { 4, 0, 0, 0 });
            // 
            // TabPage1
            // 
            TabPage1.Controls.Add(Panel8);
            TabPage1.Controls.Add(GroupBox3);
            TabPage1.Controls.Add(GroupBox6);
            TabPage1.Controls.Add(GroupBox2);
            TabPage1.Location = new Point(4, 38);
            TabPage1.Name = "TabPage1";
            TabPage1.Padding = new Padding(3);
            TabPage1.Size = new Size(1018, 673);
            TabPage1.TabIndex = 3;
            TabPage1.Text = "Material Inputs";
            TabPage1.UseVisualStyleBackColor = true;
            // 
            // Panel8
            // 
            Panel8.Controls.Add(Label57);
            Panel8.Controls.Add(Label56);
            Panel8.Controls.Add(Label55);
            Panel8.Controls.Add(Label50);
            Panel8.Controls.Add(NumUD_FabricationCost);
            Panel8.Controls.Add(NumUD_AdditionalComponentCost);
            Panel8.Location = new Point(470, 368);
            Panel8.Name = "Panel8";
            Panel8.Size = new Size(488, 186);
            Panel8.TabIndex = 3;
            // 
            // Label57
            // 
            Label57.AutoSize = true;
            Label57.Location = new Point(178, 135);
            Label57.Name = "Label57";
            Label57.Size = new Size(149, 29);
            Label57.TabIndex = 2;
            Label57.Text = "(Rs per Cell)";
            // 
            // Label56
            // 
            Label56.AutoSize = true;
            Label56.Location = new Point(178, 52);
            Label56.Name = "Label56";
            Label56.Size = new Size(149, 29);
            Label56.TabIndex = 2;
            Label56.Text = "(Rs per Cell)";
            // 
            // Label55
            // 
            Label55.AutoSize = true;
            Label55.Location = new Point(3, 23);
            Label55.Name = "Label55";
            Label55.Size = new Size(324, 29);
            Label55.TabIndex = 2;
            Label55.Text = "Additional Components Cost ";
            // 
            // Label50
            // 
            Label50.AutoSize = true;
            Label50.Location = new Point(134, 106);
            Label50.Name = "Label50";
            Label50.Size = new Size(194, 29);
            Label50.TabIndex = 2;
            Label50.Text = "Fabrication Cost ";
            // 
            // NumUD_FabricationCost
            // 
            NumUD_FabricationCost.DecimalPlaces = 2;
            NumUD_FabricationCost.Location = new Point(333, 103);
            NumUD_FabricationCost.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_FabricationCost.Name = "NumUD_FabricationCost";
            NumUD_FabricationCost.Size = new Size(120, 35);
            NumUD_FabricationCost.TabIndex = 1;
            NumUD_FabricationCost.TextAlign = HorizontalAlignment.Right;
            NumUD_FabricationCost.Value = new decimal(new int[] { 100, 0, 0, 0 });
            // 
            // NumUD_AdditionalComponentCost
            // 
            NumUD_AdditionalComponentCost.DecimalPlaces = 2;
            NumUD_AdditionalComponentCost.Location = new Point(333, 20);
            NumUD_AdditionalComponentCost.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_AdditionalComponentCost.Name = "NumUD_AdditionalComponentCost";
            NumUD_AdditionalComponentCost.Size = new Size(120, 35);
            NumUD_AdditionalComponentCost.TabIndex = 1;
            NumUD_AdditionalComponentCost.TextAlign = HorizontalAlignment.Right;
            // 
            // GroupBox3
            // 
            GroupBox3.BackColor = Color.Transparent;
            GroupBox3.Controls.Add(NumUD_FrameCostperkg);
            GroupBox3.Controls.Add(NumUD_MembraneCostpercm2);
            GroupBox3.Controls.Add(NumUD_ElectrolyteCostperkg);
            GroupBox3.Controls.Add(NumUD_CathodeCostpercm2);
            GroupBox3.Controls.Add(NumUD_AnodeCostperkg);
            GroupBox3.Controls.Add(Label36);
            GroupBox3.Controls.Add(Label37);
            GroupBox3.Controls.Add(Label42);
            GroupBox3.Controls.Add(Label43);
            GroupBox3.Controls.Add(Label44);
            GroupBox3.Location = new Point(538, 35);
            GroupBox3.Name = "GroupBox3";
            GroupBox3.Size = new Size(420, 298);
            GroupBox3.TabIndex = 0;
            GroupBox3.TabStop = false;
            GroupBox3.Text = "Cost Per Unit Measure";
            // 
            // NumUD_FrameCostperkg
            // 
            NumUD_FrameCostperkg.DecimalPlaces = 2;
            NumUD_FrameCostperkg.Location = new Point(242, 243);
            NumUD_FrameCostperkg.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_FrameCostperkg.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_FrameCostperkg.Name = "NumUD_FrameCostperkg";
            NumUD_FrameCostperkg.Size = new Size(120, 35);
            NumUD_FrameCostperkg.TabIndex = 1;
            NumUD_FrameCostperkg.TextAlign = HorizontalAlignment.Right;
            NumUD_FrameCostperkg.Value = new decimal(new int[] { 250, 0, 0, 0 });
            // 
            // NumUD_MembraneCostpercm2
            // 
            NumUD_MembraneCostpercm2.DecimalPlaces = 2;
            NumUD_MembraneCostpercm2.Location = new Point(242, 194);
            NumUD_MembraneCostpercm2.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_MembraneCostpercm2.Minimum = new decimal(new int[] { 1, 0, 0, 65536 });
            NumUD_MembraneCostpercm2.Name = "NumUD_MembraneCostpercm2";
            NumUD_MembraneCostpercm2.Size = new Size(120, 35);
            NumUD_MembraneCostpercm2.TabIndex = 1;
            NumUD_MembraneCostpercm2.TextAlign = HorizontalAlignment.Right;
            NumUD_MembraneCostpercm2.Value = new decimal(new int[] { 1, 0, 0, 0 });
            // 
            // NumUD_ElectrolyteCostperkg
            // 
            NumUD_ElectrolyteCostperkg.DecimalPlaces = 2;
            NumUD_ElectrolyteCostperkg.Location = new Point(242, 143);
            NumUD_ElectrolyteCostperkg.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_ElectrolyteCostperkg.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_ElectrolyteCostperkg.Name = "NumUD_ElectrolyteCostperkg";
            NumUD_ElectrolyteCostperkg.Size = new Size(120, 35);
            NumUD_ElectrolyteCostperkg.TabIndex = 1;
            NumUD_ElectrolyteCostperkg.TextAlign = HorizontalAlignment.Right;
            NumUD_ElectrolyteCostperkg.Value = new decimal(new int[] { 100, 0, 0, 0 });
            // 
            // NumUD_CathodeCostpercm2
            // 
            NumUD_CathodeCostpercm2.DecimalPlaces = 2;
            NumUD_CathodeCostpercm2.Location = new Point(242, 94);
            NumUD_CathodeCostpercm2.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_CathodeCostpercm2.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_CathodeCostpercm2.Name = "NumUD_CathodeCostpercm2";
            NumUD_CathodeCostpercm2.Size = new Size(120, 35);
            NumUD_CathodeCostpercm2.TabIndex = 1;
            NumUD_CathodeCostpercm2.TextAlign = HorizontalAlignment.Right;
            NumUD_CathodeCostpercm2.Value = new decimal(new int[] { 2, 0, 0, 0 });
            // 
            // NumUD_AnodeCostperkg
            // 
            NumUD_AnodeCostperkg.DecimalPlaces = 2;
            NumUD_AnodeCostperkg.Location = new Point(242, 45);
            NumUD_AnodeCostperkg.Maximum = new decimal(new int[] { 100000, 0, 0, 0 });
            NumUD_AnodeCostperkg.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_AnodeCostperkg.Name = "NumUD_AnodeCostperkg";
            NumUD_AnodeCostperkg.Size = new Size(120, 35);
            NumUD_AnodeCostperkg.TabIndex = 1;
            NumUD_AnodeCostperkg.TextAlign = HorizontalAlignment.Right;
            NumUD_AnodeCostperkg.Value = new decimal(new int[] { 250, 0, 0, 0 });
            // 
            // Label36
            // 
            Label36.AutoSize = true;
            Label36.ForeColor = Color.Blue;
            Label36.Location = new Point(56, 243);
            Label36.Name = "Label36";
            Label36.Size = new Size(167, 29);
            Label36.TabIndex = 0;
            Label36.Text = "Frame (Rs/kg)";
            Label36.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label37
            // 
            Label37.AutoSize = true;
            Label37.ForeColor = Color.Blue;
            Label37.Location = new Point(16, 149);
            Label37.Name = "Label37";
            Label37.Size = new Size(210, 29);
            Label37.TabIndex = 0;
            Label37.Text = "Electrolyte (Rs/kg)";
            // 
            // Label42
            // 
            Label42.AutoSize = true;
            Label42.ForeColor = Color.Red;
            Label42.Location = new Point(3, 195);
            Label42.Name = "Label42";
            Label42.Size = new Size(232, 29);
            Label42.TabIndex = 0;
            Label42.Text = "Membrane (Rs/cm2)";
            Label42.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label43
            // 
            Label43.AutoSize = true;
            Label43.ForeColor = Color.Red;
            Label43.Location = new Point(16, 100);
            Label43.Name = "Label43";
            Label43.Size = new Size(207, 29);
            Label43.TabIndex = 0;
            Label43.Text = "Cathode (Rs/cm2)";
            // 
            // Label44
            // 
            Label44.AutoSize = true;
            Label44.ForeColor = Color.Blue;
            Label44.Location = new Point(68, 48);
            Label44.Name = "Label44";
            Label44.Size = new Size(167, 29);
            Label44.TabIndex = 0;
            Label44.Text = "Anode (Rs/kg)";
            // 
            // GroupBox6
            // 
            GroupBox6.BackColor = Color.PaleTurquoise;
            GroupBox6.Controls.Add(NumUD_FrameDensity);
            GroupBox6.Controls.Add(NumUD_MembraneDensity);
            GroupBox6.Controls.Add(NumUD_ElectrolyteDensity);
            GroupBox6.Controls.Add(NumUD_CathodeDensity);
            GroupBox6.Controls.Add(NumUD_AnodeDensity);
            GroupBox6.Controls.Add(Label41);
            GroupBox6.Controls.Add(Label35);
            GroupBox6.Controls.Add(Label40);
            GroupBox6.Controls.Add(Label38);
            GroupBox6.Controls.Add(Label39);
            GroupBox6.Location = new Point(28, 35);
            GroupBox6.Name = "GroupBox6";
            GroupBox6.Size = new Size(420, 298);
            GroupBox6.TabIndex = 0;
            GroupBox6.TabStop = false;
            GroupBox6.Text = "Density (g/cm3)";
            // 
            // NumUD_FrameDensity
            // 
            NumUD_FrameDensity.DecimalPlaces = 2;
            NumUD_FrameDensity.Location = new Point(242, 243);
            NumUD_FrameDensity.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_FrameDensity.Name = "NumUD_FrameDensity";
            NumUD_FrameDensity.Size = new Size(120, 35);
            NumUD_FrameDensity.TabIndex = 1;
            NumUD_FrameDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_FrameDensity.Value = new decimal(new int[] { 92, 0, 0, 131072 });
            // 
            // NumUD_MembraneDensity
            // 
            NumUD_MembraneDensity.DecimalPlaces = 2;
            NumUD_MembraneDensity.Location = new Point(242, 194);
            NumUD_MembraneDensity.Minimum = new decimal(new int[] { 1, 0, 0, 131072 });
            NumUD_MembraneDensity.Name = "NumUD_MembraneDensity";
            NumUD_MembraneDensity.Size = new Size(120, 35);
            NumUD_MembraneDensity.TabIndex = 1;
            NumUD_MembraneDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_MembraneDensity.Value = new decimal(new int[] { 5, 0, 0, 65536 });
            // 
            // NumUD_ElectrolyteDensity
            // 
            NumUD_ElectrolyteDensity.DecimalPlaces = 2;
            NumUD_ElectrolyteDensity.Location = new Point(242, 143);
            NumUD_ElectrolyteDensity.Name = "NumUD_ElectrolyteDensity";
            NumUD_ElectrolyteDensity.Size = new Size(120, 35);
            NumUD_ElectrolyteDensity.TabIndex = 1;
            NumUD_ElectrolyteDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_ElectrolyteDensity.Value = new decimal(new int[] { 126, 0, 0, 131072 });
            // 
            // NumUD_CathodeDensity
            // 
            NumUD_CathodeDensity.DecimalPlaces = 2;
            NumUD_CathodeDensity.Location = new Point(242, 94);
            NumUD_CathodeDensity.Name = "NumUD_CathodeDensity";
            NumUD_CathodeDensity.Size = new Size(120, 35);
            NumUD_CathodeDensity.TabIndex = 1;
            NumUD_CathodeDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_CathodeDensity.Value = new decimal(new int[] { 5, 0, 0, 65536 });
            // 
            // NumUD_AnodeDensity
            // 
            NumUD_AnodeDensity.DecimalPlaces = 2;
            NumUD_AnodeDensity.Location = new Point(242, 45);
            NumUD_AnodeDensity.Name = "NumUD_AnodeDensity";
            NumUD_AnodeDensity.Size = new Size(120, 35);
            NumUD_AnodeDensity.TabIndex = 1;
            NumUD_AnodeDensity.TextAlign = HorizontalAlignment.Right;
            NumUD_AnodeDensity.Value = new decimal(new int[] { 713, 0, 0, 131072 });
            // 
            // Label41
            // 
            Label41.AutoSize = true;
            Label41.Location = new Point(152, 243);
            Label41.Name = "Label41";
            Label41.Size = new Size(83, 29);
            Label41.TabIndex = 0;
            Label41.Text = "Frame";
            Label41.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label35
            // 
            Label35.AutoSize = true;
            Label35.Location = new Point(110, 143);
            Label35.Name = "Label35";
            Label35.Size = new Size(126, 29);
            Label35.TabIndex = 0;
            Label35.Text = "Electrolyte";
            // 
            // Label40
            // 
            Label40.AutoSize = true;
            Label40.Location = new Point(106, 194);
            Label40.Name = "Label40";
            Label40.Size = new Size(129, 29);
            Label40.TabIndex = 0;
            Label40.Text = "Membrane";
            Label40.TextAlign = ContentAlignment.TopCenter;
            // 
            // Label38
            // 
            Label38.AutoSize = true;
            Label38.Location = new Point(130, 94);
            Label38.Name = "Label38";
            Label38.Size = new Size(104, 29);
            Label38.TabIndex = 0;
            Label38.Text = "Cathode";
            // 
            // Label39
            // 
            Label39.AutoSize = true;
            Label39.Location = new Point(152, 45);
            Label39.Name = "Label39";
            Label39.Size = new Size(83, 29);
            Label39.TabIndex = 0;
            Label39.Text = "Anode";
            // 
            // GroupBox2
            // 
            GroupBox2.BackColor = Color.Honeydew;
            GroupBox2.Controls.Add(NumUD_NumElectrons);
            GroupBox2.Controls.Add(NumUD_AnodeAtomicWt);
            GroupBox2.Controls.Add(Label62);
            GroupBox2.Controls.Add(Label34);
            GroupBox2.Location = new Point(32, 368);
            GroupBox2.Name = "GroupBox2";
            GroupBox2.Size = new Size(418, 186);
            GroupBox2.TabIndex = 0;
            GroupBox2.TabStop = false;
            GroupBox2.Text = "Anode";
            // 
            // NumUD_NumElectrons
            // 
            NumUD_NumElectrons.Location = new Point(238, 129);
            NumUD_NumElectrons.Maximum = new decimal(new int[] { 3, 0, 0, 0 });
            NumUD_NumElectrons.Minimum = new decimal(new int[] { 1, 0, 0, 0 });
            NumUD_NumElectrons.Name = "NumUD_NumElectrons";
            NumUD_NumElectrons.Size = new Size(120, 35);
            NumUD_NumElectrons.TabIndex = 1;
            NumUD_NumElectrons.TextAlign = HorizontalAlignment.Right;
            NumUD_NumElectrons.Value = new decimal(new int[] { 2, 0, 0, 0 });
            // 
            // NumUD_AnodeAtomicWt
            // 
            NumUD_AnodeAtomicWt.DecimalPlaces = 2;
            NumUD_AnodeAtomicWt.Location = new Point(238, 55);
            NumUD_AnodeAtomicWt.Name = "NumUD_AnodeAtomicWt";
            NumUD_AnodeAtomicWt.Size = new Size(120, 35);
            NumUD_AnodeAtomicWt.TabIndex = 1;
            NumUD_AnodeAtomicWt.TextAlign = HorizontalAlignment.Right;
            NumUD_AnodeAtomicWt.Value = new decimal(new int[] { 6538, 0, 0, 131072 });
            // 
            // Label62
            // 
            Label62.AutoSize = true;
            Label62.Location = new Point(100, 135);
            Label62.Name = "Label62";
            Label62.Size = new Size(133, 29);
            Label62.TabIndex = 0;
            Label62.Text = "# Electrons";
            // 
            // Label34
            // 
            Label34.AutoSize = true;
            Label34.Location = new Point(16, 55);
            Label34.Name = "Label34";
            Label34.Size = new Size(217, 29);
            Label34.TabIndex = 0;
            Label34.Text = "Atomic Wt (g/gmol)";
            // 
            // GB_Results
            // 
            GB_Results.Controls.Add(TabControl1);
            GB_Results.Font = new Font("Microsoft Sans Serif", 12F, FontStyle.Regular, GraphicsUnit.Point, 0);
            GB_Results.Location = new Point(1142, 118);
            GB_Results.Name = "GB_Results";
            GB_Results.Size = new Size(516, 771);
            GB_Results.TabIndex = 1;
            GB_Results.TabStop = false;
            GB_Results.Text = "Results";
            // 
            // TabControl1
            // 
            TabControl1.Controls.Add(TabPage2);
            TabControl1.Controls.Add(TabPage3);
            TabControl1.Controls.Add(TabPage4);
            TabControl1.Location = new Point(16, 71);
            TabControl1.Name = "TabControl1";
            TabControl1.SelectedIndex = 0;
            TabControl1.Size = new Size(494, 617);
            TabControl1.TabIndex = 0;
            // 
            // TabPage2
            // 
            TabPage2.Controls.Add(tb_packcost);
            TabPage2.Controls.Add(tb_packenergy);
            TabPage2.Controls.Add(tb_packpower);
            TabPage2.Controls.Add(tb_packvol);
            TabPage2.Controls.Add(tb_packmass);
            TabPage2.Controls.Add(Label23);
            TabPage2.Controls.Add(Label19);
            TabPage2.Controls.Add(Label20);
            TabPage2.Controls.Add(Label22);
            TabPage2.Controls.Add(Label21);
            TabPage2.Location = new Point(4, 38);
            TabPage2.Name = "TabPage2";
            TabPage2.Padding = new Padding(3);
            TabPage2.Size = new Size(486, 575);
            TabPage2.TabIndex = 0;
            TabPage2.Text = "Summary";
            TabPage2.UseVisualStyleBackColor = true;
            // 
            // tb_packcost
            // 
            tb_packcost.Location = new Point(286, 374);
            tb_packcost.Name = "tb_packcost";
            tb_packcost.Size = new Size(100, 35);
            tb_packcost.TabIndex = 1;
            // 
            // tb_packenergy
            // 
            tb_packenergy.Location = new Point(286, 272);
            tb_packenergy.Name = "tb_packenergy";
            tb_packenergy.Size = new Size(100, 35);
            tb_packenergy.TabIndex = 1;
            // 
            // tb_packpower
            // 
            tb_packpower.Location = new Point(286, 228);
            tb_packpower.Name = "tb_packpower";
            tb_packpower.Size = new Size(100, 35);
            tb_packpower.TabIndex = 1;
            // 
            // tb_packvol
            // 
            tb_packvol.Location = new Point(286, 137);
            tb_packvol.Name = "tb_packvol";
            tb_packvol.Size = new Size(100, 35);
            tb_packvol.TabIndex = 1;
            // 
            // tb_packmass
            // 
            tb_packmass.Location = new Point(286, 78);
            tb_packmass.Name = "tb_packmass";
            tb_packmass.Size = new Size(100, 35);
            tb_packmass.TabIndex = 1;
            // 
            // Label23
            // 
            Label23.AutoSize = true;
            Label23.Location = new Point(80, 377);
            Label23.Name = "Label23";
            Label23.Size = new Size(188, 29);
            Label23.TabIndex = 0;
            Label23.Text = "Cost (Rs. Lakhs)";
            // 
            // Label19
            // 
            Label19.AutoSize = true;
            Label19.Location = new Point(22, 82);
            Label19.Name = "Label19";
            Label19.Size = new Size(238, 29);
            Label19.TabIndex = 0;
            Label19.Text = "Total Pack Mass (kg)";
            // 
            // Label20
            // 
            Label20.AutoSize = true;
            Label20.Location = new Point(6, 140);
            Label20.Name = "Label20";
            Label20.Size = new Size(255, 29);
            Label20.TabIndex = 0;
            Label20.Text = "Total Pack Volume (lit)";
            // 
            // Label22
            // 
            Label22.AutoSize = true;
            Label22.Location = new Point(45, 275);
            Label22.Name = "Label22";
            Label22.Size = new Size(217, 29);
            Label22.TabIndex = 0;
            Label22.Text = "Pack Energy (kWh)";
            // 
            // Label21
            // 
            Label21.AutoSize = true;
            Label21.Location = new Point(64, 231);
            Label21.Name = "Label21";
            Label21.Size = new Size(198, 29);
            Label21.TabIndex = 0;
            Label21.Text = "Pack Power (kW)";
            // 
            // TabPage3
            // 
            TabPage3.Controls.Add(tb_packtotalmass);
            TabPage3.Controls.Add(tb_packadditionalmass);
            TabPage3.Controls.Add(tb_packframemass);
            TabPage3.Controls.Add(tb_packmembranemass);
            TabPage3.Controls.Add(tb_packelectrolytemass);
            TabPage3.Controls.Add(tb_packcathodemass);
            TabPage3.Controls.Add(tb_packtotalcost);
            TabPage3.Controls.Add(tb_packfabricationcost);
            TabPage3.Controls.Add(tb_packadditionalcost);
            TabPage3.Controls.Add(tb_packframecost);
            TabPage3.Controls.Add(tb_packmembranecost);
            TabPage3.Controls.Add(tb_packelectrolytecost);
            TabPage3.Controls.Add(tb_packcathodecost);
            TabPage3.Controls.Add(tb_numcellsinpack);
            TabPage3.Controls.Add(tb_packanodecost);
            TabPage3.Controls.Add(tb_packanodemass);
            TabPage3.Controls.Add(Label58);
            TabPage3.Controls.Add(Label52);
            TabPage3.Controls.Add(Label51);
            TabPage3.Controls.Add(Label49);
            TabPage3.Controls.Add(Label48);
            TabPage3.Controls.Add(Label47);
            TabPage3.Controls.Add(Label46);
            TabPage3.Controls.Add(Label45);
            TabPage3.Controls.Add(Label54);
            TabPage3.Controls.Add(Label53);
            TabPage3.Controls.Add(Label16);
            TabPage3.Location = new Point(4, 38);
            TabPage3.Name = "TabPage3";
            TabPage3.Padding = new Padding(3);
            TabPage3.Size = new Size(486, 575);
            TabPage3.TabIndex = 1;
            TabPage3.Text = "Pack Details";
            TabPage3.UseVisualStyleBackColor = true;
            // 
            // tb_packtotalmass
            // 
            tb_packtotalmass.Location = new Point(146, 525);
            tb_packtotalmass.Name = "tb_packtotalmass";
            tb_packtotalmass.Size = new Size(100, 35);
            tb_packtotalmass.TabIndex = 2;
            // 
            // tb_packadditionalmass
            // 
            tb_packadditionalmass.Location = new Point(146, 409);
            tb_packadditionalmass.Name = "tb_packadditionalmass";
            tb_packadditionalmass.Size = new Size(100, 35);
            tb_packadditionalmass.TabIndex = 2;
            // 
            // tb_packframemass
            // 
            tb_packframemass.Location = new Point(146, 349);
            tb_packframemass.Name = "tb_packframemass";
            tb_packframemass.Size = new Size(100, 35);
            tb_packframemass.TabIndex = 2;
            // 
            // tb_packmembranemass
            // 
            tb_packmembranemass.Location = new Point(146, 291);
            tb_packmembranemass.Name = "tb_packmembranemass";
            tb_packmembranemass.Size = new Size(100, 35);
            tb_packmembranemass.TabIndex = 2;
            // 
            // tb_packelectrolytemass
            // 
            tb_packelectrolytemass.Location = new Point(146, 232);
            tb_packelectrolytemass.Name = "tb_packelectrolytemass";
            tb_packelectrolytemass.Size = new Size(100, 35);
            tb_packelectrolytemass.TabIndex = 2;
            // 
            // tb_packcathodemass
            // 
            tb_packcathodemass.Location = new Point(146, 172);
            tb_packcathodemass.Name = "tb_packcathodemass";
            tb_packcathodemass.Size = new Size(100, 35);
            tb_packcathodemass.TabIndex = 2;
            // 
            // tb_packtotalcost
            // 
            tb_packtotalcost.Location = new Point(290, 525);
            tb_packtotalcost.Name = "tb_packtotalcost";
            tb_packtotalcost.Size = new Size(100, 35);
            tb_packtotalcost.TabIndex = 2;
            // 
            // tb_packfabricationcost
            // 
            tb_packfabricationcost.Location = new Point(290, 468);
            tb_packfabricationcost.Name = "tb_packfabricationcost";
            tb_packfabricationcost.Size = new Size(100, 35);
            tb_packfabricationcost.TabIndex = 2;
            // 
            // tb_packadditionalcost
            // 
            tb_packadditionalcost.Location = new Point(290, 409);
            tb_packadditionalcost.Name = "tb_packadditionalcost";
            tb_packadditionalcost.Size = new Size(100, 35);
            tb_packadditionalcost.TabIndex = 2;
            // 
            // tb_packframecost
            // 
            tb_packframecost.Location = new Point(290, 349);
            tb_packframecost.Name = "tb_packframecost";
            tb_packframecost.Size = new Size(100, 35);
            tb_packframecost.TabIndex = 2;
            // 
            // tb_packmembranecost
            // 
            tb_packmembranecost.Location = new Point(290, 291);
            tb_packmembranecost.Name = "tb_packmembranecost";
            tb_packmembranecost.Size = new Size(100, 35);
            tb_packmembranecost.TabIndex = 2;
            // 
            // tb_packelectrolytecost
            // 
            tb_packelectrolytecost.Location = new Point(290, 232);
            tb_packelectrolytecost.Name = "tb_packelectrolytecost";
            tb_packelectrolytecost.Size = new Size(100, 35);
            tb_packelectrolytecost.TabIndex = 2;
            // 
            // tb_packcathodecost
            // 
            tb_packcathodecost.Location = new Point(290, 172);
            tb_packcathodecost.Name = "tb_packcathodecost";
            tb_packcathodecost.Size = new Size(100, 35);
            tb_packcathodecost.TabIndex = 2;
            // 
            // tb_numcellsinpack
            // 
            tb_numcellsinpack.Location = new Point(290, 15);
            tb_numcellsinpack.Name = "tb_numcellsinpack";
            tb_numcellsinpack.Size = new Size(100, 35);
            tb_numcellsinpack.TabIndex = 2;
            // 
            // tb_packanodecost
            // 
            tb_packanodecost.Location = new Point(290, 114);
            tb_packanodecost.Name = "tb_packanodecost";
            tb_packanodecost.Size = new Size(100, 35);
            tb_packanodecost.TabIndex = 2;
            // 
            // tb_packanodemass
            // 
            tb_packanodemass.Location = new Point(146, 114);
            tb_packanodemass.Name = "tb_packanodemass";
            tb_packanodemass.Size = new Size(100, 35);
            tb_packanodemass.TabIndex = 2;
            // 
            // Label58
            // 
            Label58.AutoSize = true;
            Label58.Location = new Point(72, 534);
            Label58.Name = "Label58";
            Label58.Size = new Size(68, 29);
            Label58.TabIndex = 1;
            Label58.Text = "Total";
            // 
            // Label52
            // 
            Label52.AutoSize = true;
            Label52.Location = new Point(8, 471);
            Label52.Name = "Label52";
            Label52.Size = new Size(133, 29);
            Label52.TabIndex = 1;
            Label52.Text = "Fabrication";
            // 
            // Label51
            // 
            Label51.AutoSize = true;
            Label51.Location = new Point(20, 412);
            Label51.Name = "Label51";
            Label51.Size = new Size(120, 29);
            Label51.TabIndex = 1;
            Label51.Text = "Additional";
            // 
            // Label49
            // 
            Label49.AutoSize = true;
            Label49.Location = new Point(57, 352);
            Label49.Name = "Label49";
            Label49.Size = new Size(83, 29);
            Label49.TabIndex = 1;
            Label49.Text = "Frame";
            // 
            // Label48
            // 
            Label48.AutoSize = true;
            Label48.Location = new Point(10, 294);
            Label48.Name = "Label48";
            Label48.Size = new Size(129, 29);
            Label48.TabIndex = 1;
            Label48.Text = "Membrane";
            // 
            // Label47
            // 
            Label47.AutoSize = true;
            Label47.Location = new Point(14, 235);
            Label47.Name = "Label47";
            Label47.Size = new Size(126, 29);
            Label47.TabIndex = 1;
            Label47.Text = "Electrolyte";
            // 
            // Label46
            // 
            Label46.AutoSize = true;
            Label46.Location = new Point(36, 175);
            Label46.Name = "Label46";
            Label46.Size = new Size(104, 29);
            Label46.TabIndex = 1;
            Label46.Text = "Cathode";
            // 
            // Label45
            // 
            Label45.AutoSize = true;
            Label45.Location = new Point(57, 117);
            Label45.Name = "Label45";
            Label45.Size = new Size(83, 29);
            Label45.TabIndex = 1;
            Label45.Text = "Anode";
            // 
            // Label54
            // 
            Label54.AutoSize = true;
            Label54.Location = new Point(290, 69);
            Label54.Name = "Label54";
            Label54.Size = new Size(188, 29);
            Label54.TabIndex = 1;
            Label54.Text = "Cost (Rs. Lakhs)";
            // 
            // Label53
            // 
            Label53.AutoSize = true;
            Label53.Location = new Point(146, 69);
            Label53.Name = "Label53";
            Label53.Size = new Size(112, 29);
            Label53.TabIndex = 1;
            Label53.Text = "Mass(kg)";
            // 
            // Label16
            // 
            Label16.AutoSize = true;
            Label16.Location = new Point(57, 15);
            Label16.Name = "Label16";
            Label16.Size = new Size(209, 29);
            Label16.TabIndex = 1;
            Label16.Text = "# of cells in a pack";
            // 
            // TabPage4
            // 
            TabPage4.Controls.Add(tb_celltotalmass);
            TabPage4.Controls.Add(tb_celladditionalmass);
            TabPage4.Controls.Add(tb_cellframemass);
            TabPage4.Controls.Add(tb_cellmembranemass);
            TabPage4.Controls.Add(tb_cellelectrolytemass);
            TabPage4.Controls.Add(tb_cellcathodemass);
            TabPage4.Controls.Add(tb_celltotalcost);
            TabPage4.Controls.Add(tb_cellfabricationcost);
            TabPage4.Controls.Add(tb_celladditionalcost);
            TabPage4.Controls.Add(tb_cellframecost);
            TabPage4.Controls.Add(tb_cellmembranecost);
            TabPage4.Controls.Add(tb_cellelectrolytecost);
            TabPage4.Controls.Add(tb_cellcathodecost);
            TabPage4.Controls.Add(tb_cellanodecost);
            TabPage4.Controls.Add(tb_cellanodemass);
            TabPage4.Controls.Add(Label59);
            TabPage4.Controls.Add(Label60);
            TabPage4.Controls.Add(Label61);
            TabPage4.Controls.Add(Label63);
            TabPage4.Controls.Add(Label64);
            TabPage4.Controls.Add(Label65);
            TabPage4.Controls.Add(Label66);
            TabPage4.Controls.Add(Label67);
            TabPage4.Controls.Add(Label68);
            TabPage4.Controls.Add(Label69);
            TabPage4.Location = new Point(4, 38);
            TabPage4.Name = "TabPage4";
            TabPage4.Padding = new Padding(3);
            TabPage4.Size = new Size(486, 575);
            TabPage4.TabIndex = 2;
            TabPage4.Text = "Cell Details";
            TabPage4.UseVisualStyleBackColor = true;
            // 
            // tb_celltotalmass
            // 
            tb_celltotalmass.Location = new Point(166, 495);
            tb_celltotalmass.Name = "tb_celltotalmass";
            tb_celltotalmass.Size = new Size(100, 35);
            tb_celltotalmass.TabIndex = 27;
            // 
            // tb_celladditionalmass
            // 
            tb_celladditionalmass.Location = new Point(166, 380);
            tb_celladditionalmass.Name = "tb_celladditionalmass";
            tb_celladditionalmass.Size = new Size(100, 35);
            tb_celladditionalmass.TabIndex = 25;
            // 
            // tb_cellframemass
            // 
            tb_cellframemass.Location = new Point(166, 322);
            tb_cellframemass.Name = "tb_cellframemass";
            tb_cellframemass.Size = new Size(100, 35);
            tb_cellframemass.TabIndex = 24;
            // 
            // tb_cellmembranemass
            // 
            tb_cellmembranemass.Location = new Point(166, 262);
            tb_cellmembranemass.Name = "tb_cellmembranemass";
            tb_cellmembranemass.Size = new Size(100, 35);
            tb_cellmembranemass.TabIndex = 23;
            // 
            // tb_cellelectrolytemass
            // 
            tb_cellelectrolytemass.Location = new Point(166, 203);
            tb_cellelectrolytemass.Name = "tb_cellelectrolytemass";
            tb_cellelectrolytemass.Size = new Size(100, 35);
            tb_cellelectrolytemass.TabIndex = 22;
            // 
            // tb_cellcathodemass
            // 
            tb_cellcathodemass.Location = new Point(166, 145);
            tb_cellcathodemass.Name = "tb_cellcathodemass";
            tb_cellcathodemass.Size = new Size(100, 35);
            tb_cellcathodemass.TabIndex = 21;
            // 
            // tb_celltotalcost
            // 
            tb_celltotalcost.Location = new Point(310, 495);
            tb_celltotalcost.Name = "tb_celltotalcost";
            tb_celltotalcost.Size = new Size(100, 35);
            tb_celltotalcost.TabIndex = 20;
            // 
            // tb_cellfabricationcost
            // 
            tb_cellfabricationcost.Location = new Point(310, 438);
            tb_cellfabricationcost.Name = "tb_cellfabricationcost";
            tb_cellfabricationcost.Size = new Size(100, 35);
            tb_cellfabricationcost.TabIndex = 19;
            // 
            // tb_celladditionalcost
            // 
            tb_celladditionalcost.Location = new Point(310, 380);
            tb_celladditionalcost.Name = "tb_celladditionalcost";
            tb_celladditionalcost.Size = new Size(100, 35);
            tb_celladditionalcost.TabIndex = 18;
            // 
            // tb_cellframecost
            // 
            tb_cellframecost.Location = new Point(310, 322);
            tb_cellframecost.Name = "tb_cellframecost";
            tb_cellframecost.Size = new Size(100, 35);
            tb_cellframecost.TabIndex = 17;
            // 
            // tb_cellmembranecost
            // 
            tb_cellmembranecost.Location = new Point(310, 262);
            tb_cellmembranecost.Name = "tb_cellmembranecost";
            tb_cellmembranecost.Size = new Size(100, 35);
            tb_cellmembranecost.TabIndex = 16;
            // 
            // tb_cellelectrolytecost
            // 
            tb_cellelectrolytecost.Location = new Point(310, 203);
            tb_cellelectrolytecost.Name = "tb_cellelectrolytecost";
            tb_cellelectrolytecost.Size = new Size(100, 35);
            tb_cellelectrolytecost.TabIndex = 26;
            // 
            // tb_cellcathodecost
            // 
            tb_cellcathodecost.Location = new Point(310, 145);
            tb_cellcathodecost.Name = "tb_cellcathodecost";
            tb_cellcathodecost.Size = new Size(100, 35);
            tb_cellcathodecost.TabIndex = 15;
            // 
            // tb_cellanodecost
            // 
            tb_cellanodecost.Location = new Point(310, 85);
            tb_cellanodecost.Name = "tb_cellanodecost";
            tb_cellanodecost.Size = new Size(100, 35);
            tb_cellanodecost.TabIndex = 14;
            // 
            // tb_cellanodemass
            // 
            tb_cellanodemass.Location = new Point(166, 85);
            tb_cellanodemass.Name = "tb_cellanodemass";
            tb_cellanodemass.Size = new Size(100, 35);
            tb_cellanodemass.TabIndex = 13;
            // 
            // Label59
            // 
            Label59.AutoSize = true;
            Label59.Location = new Point(93, 505);
            Label59.Name = "Label59";
            Label59.Size = new Size(68, 29);
            Label59.TabIndex = 11;
            Label59.Text = "Total";
            // 
            // Label60
            // 
            Label60.AutoSize = true;
            Label60.Location = new Point(28, 442);
            Label60.Name = "Label60";
            Label60.Size = new Size(133, 29);
            Label60.TabIndex = 10;
            Label60.Text = "Fabrication";
            // 
            // Label61
            // 
            Label61.AutoSize = true;
            Label61.Location = new Point(40, 383);
            Label61.Name = "Label61";
            Label61.Size = new Size(120, 29);
            Label61.TabIndex = 9;
            Label61.Text = "Additional";
            // 
            // Label63
            // 
            Label63.AutoSize = true;
            Label63.Location = new Point(78, 325);
            Label63.Name = "Label63";
            Label63.Size = new Size(83, 29);
            Label63.TabIndex = 8;
            Label63.Text = "Frame";
            // 
            // Label64
            // 
            Label64.AutoSize = true;
            Label64.Location = new Point(32, 265);
            Label64.Name = "Label64";
            Label64.Size = new Size(129, 29);
            Label64.TabIndex = 7;
            Label64.Text = "Membrane";
            // 
            // Label65
            // 
            Label65.AutoSize = true;
            Label65.Location = new Point(34, 206);
            Label65.Name = "Label65";
            Label65.Size = new Size(126, 29);
            Label65.TabIndex = 6;
            Label65.Text = "Electrolyte";
            // 
            // Label66
            // 
            Label66.AutoSize = true;
            Label66.Location = new Point(57, 148);
            Label66.Name = "Label66";
            Label66.Size = new Size(104, 29);
            Label66.TabIndex = 5;
            Label66.Text = "Cathode";
            // 
            // Label67
            // 
            Label67.AutoSize = true;
            Label67.Location = new Point(78, 88);
            Label67.Name = "Label67";
            Label67.Size = new Size(83, 29);
            Label67.TabIndex = 4;
            Label67.Text = "Anode";
            // 
            // Label68
            // 
            Label68.AutoSize = true;
            Label68.ForeColor = Color.Blue;
            Label68.Location = new Point(310, 40);
            Label68.Name = "Label68";
            Label68.Size = new Size(113, 29);
            Label68.TabIndex = 12;
            Label68.Text = "Cost (Rs)";
            // 
            // Label69
            // 
            Label69.AutoSize = true;
            Label69.ForeColor = Color.Blue;
            Label69.Location = new Point(166, 40);
            Label69.Name = "Label69";
            Label69.Size = new Size(100, 29);
            Label69.TabIndex = 3;
            Label69.Text = "Mass(g)";
            // 
            // BtnCalculate
            // 
            BtnCalculate.Font = new Font("Microsoft Sans Serif", 10F, FontStyle.Regular, GraphicsUnit.Point, 0);
            BtnCalculate.Location = new Point(939, 811);
            BtnCalculate.Name = "BtnCalculate";
            BtnCalculate.Size = new Size(146, 66);
            BtnCalculate.TabIndex = 2;
            BtnCalculate.Text = "Calculate";
            BtnCalculate.UseVisualStyleBackColor = true;
            BtnCalculate.Click += BtnCalculate_Click;
            // 
            // MenuStrip1
            // 
            MenuStrip1.GripMargin = new Padding(2, 2, 0, 2);
            MenuStrip1.ImageScalingSize = new Size(24, 24);
            MenuStrip1.Items.AddRange(new ToolStripItem[] { FileToolStripMenuItem, HelpToolStripMenuItem });
            MenuStrip1.Location = new Point(0, 0);
            MenuStrip1.Name = "MenuStrip1";
            MenuStrip1.Size = new Size(1670, 33);
            MenuStrip1.TabIndex = 3;
            MenuStrip1.Text = "MenuStrip1";
            // 
            // FileToolStripMenuItem
            // 
            FileToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { LoadToolStripMenuItem, SaveToolStripMenuItem, ToolStripSeparator1, ExitToolStripMenuItem });
            FileToolStripMenuItem.Name = "FileToolStripMenuItem";
            FileToolStripMenuItem.Size = new Size(54, 29);
            FileToolStripMenuItem.Text = "&File";
            // 
            // LoadToolStripMenuItem
            // 
            LoadToolStripMenuItem.Name = "LoadToolStripMenuItem";
            LoadToolStripMenuItem.Size = new Size(158, 34);
            LoadToolStripMenuItem.Text = "&Open";
            // 
            // SaveToolStripMenuItem
            // 
            SaveToolStripMenuItem.Name = "SaveToolStripMenuItem";
            SaveToolStripMenuItem.Size = new Size(158, 34);
            SaveToolStripMenuItem.Text = "&Save";
            // 
            // ToolStripSeparator1
            // 
            ToolStripSeparator1.Name = "ToolStripSeparator1";
            ToolStripSeparator1.Size = new Size(155, 6);
            // 
            // ExitToolStripMenuItem
            // 
            ExitToolStripMenuItem.Name = "ExitToolStripMenuItem";
            ExitToolStripMenuItem.Size = new Size(158, 34);
            ExitToolStripMenuItem.Text = "E&xit";
            ExitToolStripMenuItem.Click += ExitToolStripMenuItem_Click;
            // 
            // HelpToolStripMenuItem
            // 
            HelpToolStripMenuItem.DropDownItems.AddRange(new ToolStripItem[] { HelpToolStripMenuItem1, AboutMABCAPEToolStripMenuItem });
            HelpToolStripMenuItem.Name = "HelpToolStripMenuItem";
            HelpToolStripMenuItem.Size = new Size(65, 29);
            HelpToolStripMenuItem.Text = "&Help";
            // 
            // HelpToolStripMenuItem1
            // 
            HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1";
            HelpToolStripMenuItem1.Size = new Size(253, 34);
            HelpToolStripMenuItem1.Text = "&Help";
            HelpToolStripMenuItem1.Click += HelpToolStripMenuItem1_Click;
            // 
            // AboutMABCAPEToolStripMenuItem
            // 
            AboutMABCAPEToolStripMenuItem.Name = "AboutMABCAPEToolStripMenuItem";
            AboutMABCAPEToolStripMenuItem.Size = new Size(253, 34);
            AboutMABCAPEToolStripMenuItem.Text = "&About MAB PACE";
            AboutMABCAPEToolStripMenuItem.Click += AboutMABCAPEToolStripMenuItem_Click;
            // 
            // MAB_Main_Form
            // 
            AutoScaleDimensions = new SizeF(9F, 20F);
            AutoScaleMode = AutoScaleMode.Font;
            BackColor = SystemColors.ButtonHighlight;
            ClientSize = new Size(1670, 895);
            Controls.Add(BtnCalculate);
            Controls.Add(GB_Results);
            Controls.Add(TC_Main);
            Controls.Add(MenuStrip1);
            MainMenuStrip = MenuStrip1;
            MaximumSize = new Size(3200, 1950);
            MinimumSize = new Size(1692, 951);
            Name = "MAB_Main_Form";
            Text = "MAB - Performance and Cost Estimation";
            TC_Main.ResumeLayout(false);
            TP_TargetSpec.ResumeLayout(false);
            TP_TargetSpec.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)PictureBox1).EndInit();
            GroupBox1.ResumeLayout(false);
            GroupBox1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_Capacity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Power).EndInit();
            TP_CellDesign.ResumeLayout(false);
            TP_CellDesign.PerformLayout();
            Panel3.ResumeLayout(false);
            Panel3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_CurrentDensity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_SelfCorrosionLoss).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_Utilization_Efficiency).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CellPotential).EndInit();
            Panel2.ResumeLayout(false);
            Panel2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteThickness).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Membrane_Thickness).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Cathode_Thickness).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Anode_Thickness).EndInit();
            Panel1.ResumeLayout(false);
            Panel1.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_Width).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_Height).EndInit();
            TP_Frame.ResumeLayout(false);
            TP_Frame.PerformLayout();
            Panel6.ResumeLayout(false);
            Panel6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_AirGap).EndInit();
            Panel7.ResumeLayout(false);
            Panel7.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalVolume).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalMass).EndInit();
            Panel5.ResumeLayout(false);
            Panel5.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_EndPlateThickness).EndInit();
            Panel4.ResumeLayout(false);
            Panel4.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_SideFrameExtensionWidth).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_SideFrameExtensionHeight).EndInit();
            TabPage1.ResumeLayout(false);
            Panel8.ResumeLayout(false);
            Panel8.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FabricationCost).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AdditionalComponentCost).EndInit();
            GroupBox3.ResumeLayout(false);
            GroupBox3.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FrameCostperkg).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_MembraneCostpercm2).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteCostperkg).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CathodeCostpercm2).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeCostperkg).EndInit();
            GroupBox6.ResumeLayout(false);
            GroupBox6.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_FrameDensity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_MembraneDensity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_ElectrolyteDensity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_CathodeDensity).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeDensity).EndInit();
            GroupBox2.ResumeLayout(false);
            GroupBox2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)NumUD_NumElectrons).EndInit();
            ((System.ComponentModel.ISupportInitialize)NumUD_AnodeAtomicWt).EndInit();
            GB_Results.ResumeLayout(false);
            TabControl1.ResumeLayout(false);
            TabPage2.ResumeLayout(false);
            TabPage2.PerformLayout();
            TabPage3.ResumeLayout(false);
            TabPage3.PerformLayout();
            TabPage4.ResumeLayout(false);
            TabPage4.PerformLayout();
            MenuStrip1.ResumeLayout(false);
            MenuStrip1.PerformLayout();
            ResumeLayout(false);
            PerformLayout();
        }

        private System.ComponentModel.IContainer components = null;
        internal TabControl TC_Main;
        internal TabPage TP_TargetSpec;
        internal PictureBox PictureBox1;
        internal ComboBox CB_Vehicle;
        internal GroupBox GroupBox1;
        internal RadioButton RB_PackEnergy;
        internal RadioButton RB_PackPower;
        internal Label Label15;
        internal Label Label28;
        internal Label Label14;
        internal NumericUpDown NumUD_Capacity;
        internal NumericUpDown NumUD_Power;
        internal Label Label2;
        internal Label Label1;
        internal TabPage TP_CellDesign;
        internal Label Label13;
        internal Panel Panel3;
        internal NumericUpDown NumUD_CurrentDensity;
        internal NumericUpDown NumUD_Anode_SelfCorrosionLoss;
        internal NumericUpDown NumUD_Anode_Utilization_Efficiency;
        internal Label Label18;
        internal NumericUpDown NumUD_CellPotential;
        internal Label Label17;
        internal Label Label7;
        internal Label Label8;
        internal ComboBox CB_Anode_Material;
        internal Label Label4;
        internal Label Label12;
        internal Label Label3;
        internal Panel Panel2;
        internal Label Label33;
        internal Label Label11;
        internal Label Label10;
        internal Label Label9;
        internal NumericUpDown NumUD_ElectrolyteThickness;
        internal NumericUpDown NumUD_Membrane_Thickness;
        internal NumericUpDown NumUD_Cathode_Thickness;
        internal NumericUpDown NumUD_Anode_Thickness;
        internal Panel Panel1;
        internal NumericUpDown NumUD_Width;
        internal Label Label6;
        internal NumericUpDown NumUD_Height;
        internal Label Label5;
        internal TabPage TP_Frame;
        internal Label Label32;
        internal Label Label31;
        internal Panel Panel6;
        internal NumericUpDown NumUD_AirGap;
        internal Label Label24;
        internal Panel Panel7;
        internal NumericUpDown NumUD_AdditionalVolume;
        internal Label Label30;
        internal NumericUpDown NumUD_AdditionalMass;
        internal Label Label29;
        internal Panel Panel5;
        internal NumericUpDown NumUD_EndPlateThickness;
        internal Label Label27;
        internal Panel Panel4;
        internal Label Label25;
        internal Label Label26;
        internal NumericUpDown NumUD_SideFrameExtensionWidth;
        internal NumericUpDown NumUD_SideFrameExtensionHeight;
        internal TabPage TabPage1;
        internal Panel Panel8;
        internal Label Label57;
        internal Label Label56;
        internal Label Label55;
        internal Label Label50;
        internal NumericUpDown NumUD_FabricationCost;
        internal NumericUpDown NumUD_AdditionalComponentCost;
        internal GroupBox GroupBox3;
        internal NumericUpDown NumUD_FrameCostperkg;
        internal NumericUpDown NumUD_MembraneCostpercm2;
        internal NumericUpDown NumUD_ElectrolyteCostperkg;
        internal NumericUpDown NumUD_CathodeCostpercm2;
        internal NumericUpDown NumUD_AnodeCostperkg;
        internal Label Label36;
        internal Label Label37;
        internal Label Label42;
        internal Label Label43;
        internal Label Label44;
        internal GroupBox GroupBox6;
        internal NumericUpDown NumUD_FrameDensity;
        internal NumericUpDown NumUD_MembraneDensity;
        internal NumericUpDown NumUD_ElectrolyteDensity;
        internal NumericUpDown NumUD_CathodeDensity;
        internal NumericUpDown NumUD_AnodeDensity;
        internal Label Label41;
        internal Label Label35;
        internal Label Label40;
        internal Label Label38;
        internal Label Label39;
        internal GroupBox GroupBox2;
        internal NumericUpDown NumUD_NumElectrons;
        internal NumericUpDown NumUD_AnodeAtomicWt;
        internal Label Label62;
        internal Label Label34;
        internal GroupBox GB_Results;
        internal TabControl TabControl1;
        internal TabPage TabPage2;
        internal TextBox tb_packcost;
        internal TextBox tb_packenergy;
        internal TextBox tb_packpower;
        internal TextBox tb_packvol;
        internal TextBox tb_packmass;
        internal Label Label23;
        internal Label Label19;
        internal Label Label20;
        internal Label Label22;
        internal Label Label21;
        internal TabPage TabPage3;
        internal TextBox tb_packtotalmass;
        internal TextBox tb_packadditionalmass;
        internal TextBox tb_packframemass;
        internal TextBox tb_packmembranemass;
        internal TextBox tb_packelectrolytemass;
        internal TextBox tb_packcathodemass;
        internal TextBox tb_packtotalcost;
        internal TextBox tb_packfabricationcost;
        internal TextBox tb_packadditionalcost;
        internal TextBox tb_packframecost;
        internal TextBox tb_packmembranecost;
        internal TextBox tb_packelectrolytecost;
        internal TextBox tb_packcathodecost;
        internal TextBox tb_numcellsinpack;
        internal TextBox tb_packanodecost;
        internal TextBox tb_packanodemass;
        internal Label Label58;
        internal Label Label52;
        internal Label Label51;
        internal Label Label49;
        internal Label Label48;
        internal Label Label47;
        internal Label Label46;
        internal Label Label45;
        internal Label Label54;
        internal Label Label53;
        internal Label Label16;
        internal TabPage TabPage4;
        internal TextBox tb_celltotalmass;
        internal TextBox tb_celladditionalmass;
        internal TextBox tb_cellframemass;
        internal TextBox tb_cellmembranemass;
        internal TextBox tb_cellelectrolytemass;
        internal TextBox tb_cellcathodemass;
        internal TextBox tb_celltotalcost;
        internal TextBox tb_cellfabricationcost;
        internal TextBox tb_celladditionalcost;
        internal TextBox tb_cellframecost;
        internal TextBox tb_cellmembranecost;
        internal TextBox tb_cellelectrolytecost;
        internal TextBox tb_cellcathodecost;
        internal TextBox tb_cellanodecost;
        internal TextBox tb_cellanodemass;
        internal Label Label59;
        internal Label Label60;
        internal Label Label61;
        internal Label Label63;
        internal Label Label64;
        internal Label Label65;
        internal Label Label66;
        internal Label Label67;
        internal Label Label68;
        internal Label Label69;
        internal Button BtnCalculate;
        internal MenuStrip MenuStrip1;
        internal ToolStripMenuItem FileToolStripMenuItem;
        internal ToolStripMenuItem LoadToolStripMenuItem;
        internal ToolStripMenuItem SaveToolStripMenuItem;
        internal ToolStripSeparator ToolStripSeparator1;
        internal ToolStripMenuItem ExitToolStripMenuItem;
        internal ToolStripMenuItem HelpToolStripMenuItem;
        internal ToolStripMenuItem HelpToolStripMenuItem1;
        internal ToolStripMenuItem AboutMABCAPEToolStripMenuItem;
    }
}
