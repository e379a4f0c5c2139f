/*
 * Estimates the mass, volume, cost, power and energy of one metal-air cell from the form's numeric
 * inputs, then scales that cell up to a pack sized by either target power or target energy and
 * fills the result text boxes. On load the form picks a default vehicle, sizing mode and anode
 * material, and fixes the layer counts that the calculation multiplies by. The vehicle and anode
 * combo boxes either write preset values into the numeric inputs and lock them, or unlock them for
 * user-defined entry. The calculate handler keeps every intermediate result in fields and ends
 * with a zinc-oxide saturation check that may show a warning. The help item opens a PDF from a
 * folder chosen at load time, depending on whether a debugger is attached.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Windows.Forms;

namespace Metal_Air_Batteries___Performance_and_Cost_Estimation
{
    public partial class MAB_Main_Form : Form
    {
        #region Private Fields

        /// <summary>
        /// Combo box index copied in the vehicle handler: 0 and 1 are presets and 2 is user
        /// defined.
        /// </summary>
        private int VehicleType;
        private int AnodeMaterial;
        private double AnodeOneSideArea;
        private double FrameOuterArea;
        private double FrameActualArea;
        private double SideFrameThickness;
        private double EndPlateThickness;
        private double AnodeCost;
        private double CathodeCost;
        private double ElectrolyteCost;
        private double MembraneCost;
        private double FrameCost;
        private double AnodeMass;
        private double CathodeMass;
        private double ElectrolyteMass;
        private double MembraneMass;
        private double FrameMass;
        /// <summary>
        /// Folder path ending in a backslash, set in the load handler, which the help handler puts
        /// in front of the PDF name.
        /// </summary>
        private string ResourceFilePathPrefix;
        private double AnodeVolume;
        private double CathodeVolume;
        private double ElectrolyteVolume;
        private double MembraneVolume;
        private double FrameVolume;
        private double SideFrameVolume;
        private double EndPlateVolume;
        /// <summary>
        /// The cell dimensions are first held in mm and then divided by 10 in place, so after a
        /// calculation they are in cm.
        /// </summary>
        private double CellWidth;
        private double CellHeight;
        private double CellThickness;
        private double CellVolume;
        private double CellMass;
        private double CellCost;
        private double CellCurrent;
        private double CellPower;
        private double CellCapacity;
        private double CellEnergy;
        private double AnodeMassUtilized;
        private double AnodeMolesUtilized;
        private double VolumetricPowerDensity;
        private double GravimetricPowerDensity;
        private double VolumetricEnergyDensity;
        private double GravimetricEnergyDensity;
        /// <summary>
        /// Held as a double because it comes from Math.Round on a double ratio.
        /// </summary>
        private double NumCellsPerPack;
        private double FinalPackMass;
        private double FinalPackVolume;
        private double FinalPackPower;
        private double FinalPackEnergy;
        private double FinalPackCost;
        private double SideFrameHeight;
        private double SideFrameWidth;
        /// <summary>
        /// Layer counts, each set to 2 in the load handler. Each count multiplies its layer's
        /// thickness and volume, and for cathodes and membranes also the per-area cost.
        /// </summary>
        private int NumCathodes;
        private int NumMembranes;
        private int NumElectrolyte;
        private int NumEndPlates;
        private double ZnOConcentration;
        private string WarningText;
        /// <summary>
        /// Limit in mol/L, set in the constructor and compared with ZnOConcentration after each
        /// calculation.
        /// </summary>
        private double ZnOSaturation;

        #endregion Private Fields

        #region Public Constructors

        public MAB_Main_Form()
        {
            // Attaches the load handler that sets the layer counts and the resource folder;
            // without it those stay at zero and null when Calculate or Help runs.
            this.Load += new EventHandler(this.MAB_Main_Form_Load);
            this.ZnOSaturation = 0.5; // ZnO saturation limit = 0.5 M
            InitializeComponent();
        }

        #endregion Public Constructors

        #region Protected Methods

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            // The finally block disposes the base form even if disposing the designer components
            // throws.
            try
            {
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        #endregion Protected Methods

        #region Private Methods

        private void RB_PackPower_CheckedChanged(object sender, EventArgs e) { }
        private void AboutMABCAPEToolStripMenuItem_Click(object sender, EventArgs e) { My.MyProject.Forms.AboutBoxMAB_PACE.Show(); }
        private void ExitToolStripMenuItem_Click(object sender, EventArgs e) { Close(); }

        private void HelpToolStripMenuItem1_Click(object sender, EventArgs e)
        {
            // Relies on the prefix set at load. If the file cannot be opened, Process.Start
            // throws, and the user sees the error and then the path it tried.
            string filepath = this.ResourceFilePathPrefix + "MAB_PACE_Help.pdf";

            try
            {
                Process.Start(filepath);
            }
            catch (Exception exception)
            {
                MessageBox.Show("Problem in opening help file " + exception.ToString());
                MessageBox.Show(filepath);
            }
        }

        private void BtnCalculate_Click(object sender, EventArgs e)
        {
            // Area in mm²; for example, 100 × 100 mm gives 10000 mm², so a 2 mm anode gives 2 ×
            // 10000 / 1000 = 20 cm³, and at density 7.13 that is 142.6 g.
            this.AnodeOneSideArea = Convert.ToDouble(NumUD_Width.Value * NumUD_Height.Value);
            this.AnodeVolume = Convert.ToDouble(NumUD_Anode_Thickness.Value) * AnodeOneSideArea / 1000;
            this.AnodeMass = this.AnodeVolume * Convert.ToDouble(this.NumUD_AnodeDensity.Value);
            // Each layer volume is its count times its thickness times the anode face area.
            // Cathodes, electrolyte and membranes all share the anode's width and height.
            this.CathodeVolume = Convert.ToDouble(NumCathodes * this.NumUD_Cathode_Thickness.Value) * AnodeOneSideArea / 1000;
            this.CathodeMass = this.CathodeVolume * Convert.ToDouble(this.NumUD_CathodeDensity.Value);
            this.ElectrolyteVolume = Convert.ToDouble(NumElectrolyte * this.NumUD_ElectrolyteThickness.Value) * AnodeOneSideArea / 1000;
            this.ElectrolyteMass = this.ElectrolyteVolume * Convert.ToDouble(this.NumUD_ElectrolyteDensity.Value);
            this.MembraneVolume = Convert.ToDouble(NumMembranes * this.NumUD_Membrane_Thickness.Value) * AnodeOneSideArea / 1000;
            this.MembraneMass = this.MembraneVolume * Convert.ToDouble(this.NumUD_MembraneDensity.Value);
            this.SideFrameHeight = Convert.ToDouble(NumUD_Height.Value + NumUD_SideFrameExtensionHeight.Value * 2);
            this.SideFrameWidth = Convert.ToDouble(NumUD_Width.Value + NumUD_SideFrameExtensionWidth.Value * 2);
            this.FrameOuterArea = SideFrameHeight * SideFrameWidth / 100;    // Both heights and dimensions are in mm
            // Subtracting the active area leaves the frame ring around the stack. For example, 10
            // mm extensions on a 100 × 100 mm anode give 120 × 120 / 100 = 144 cm², minus 100 cm²,
            // which is 44 cm².
            this.FrameActualArea = FrameOuterArea - AnodeOneSideArea / 100;
            // The side frame is as thick as the stacked layers, in mm: one anode plus the counted
            // cathode, electrolyte and membrane layers.
            this.SideFrameThickness = Convert.ToDouble(NumUD_Anode_Thickness.Value + NumCathodes * NumUD_Cathode_Thickness.Value + NumElectrolyte * NumUD_ElectrolyteThickness.Value + NumMembranes * NumUD_Membrane_Thickness.Value);
            this.SideFrameVolume = FrameActualArea * (SideFrameThickness / 10);  // Unit conversions
            this.EndPlateThickness = Convert.ToDouble(NumUD_EndPlateThickness.Value);
            this.EndPlateVolume = FrameActualArea * (EndPlateThickness / 10);  // Unit conversions
            // End plates cover the same ring area as the side frame, each with its own thickness.
            this.FrameVolume = SideFrameVolume + NumEndPlates * EndPlateVolume;
            this.FrameMass = FrameVolume * Convert.ToDouble(NumUD_FrameDensity.Value);
            this.CellWidth = Convert.ToDouble(NumUD_Width.Value + 2 * NumUD_SideFrameExtensionWidth.Value);
            this.CellHeight = Convert.ToDouble(NumUD_Height.Value + 2 * NumUD_SideFrameExtensionHeight.Value);
            // This value is still in mm; the next three lines convert height, width and thickness
            // to cm, and the pack volume below reuses CellHeight and CellWidth in cm.
            this.CellThickness = SideFrameThickness + Convert.ToDouble(NumEndPlates * NumUD_EndPlateThickness.Value);
            this.CellHeight = CellHeight / 10;
            this.CellWidth = CellWidth / 10;
            this.CellThickness = CellThickness / 10;
            // The additional volume is added as entered, with no unit conversion.
            this.CellVolume = CellHeight * CellWidth * CellThickness + Convert.ToDouble(NumUD_AdditionalVolume.Value);
            this.CellMass = AnodeMass + CathodeMass + ElectrolyteMass + MembraneMass + FrameMass + Convert.ToDouble(NumUD_AdditionalMass.Value);
            this.AnodeCost = AnodeMass / 1000 * Convert.ToDouble(this.NumUD_AnodeCostperkg.Value);
            // Cathode and membrane costs are priced per area times the layer count, while anode,
            // electrolyte and frame costs are priced by mass per kg.
            this.CathodeCost = NumCathodes * (AnodeOneSideArea / 100) * Convert.ToDouble(this.NumUD_CathodeCostpercm2.Value);
            this.ElectrolyteCost = ElectrolyteMass / 1000 * Convert.ToDouble(this.NumUD_ElectrolyteCostperkg.Value);
            this.MembraneCost = NumMembranes * (AnodeOneSideArea / 100) * Convert.ToDouble(NumUD_MembraneCostpercm2.Value);
            this.FrameCost = FrameMass / 1000 * Convert.ToDouble(this.NumUD_FrameCostperkg.Value);
            this.CellCost = AnodeCost + CathodeCost + ElectrolyteCost + MembraneCost + FrameCost + Convert.ToDouble(this.NumUD_AdditionalComponentCost.Value) + Convert.ToDouble(this.NumUD_FabricationCost.Value);
            // Current flows from both faces of the anode, hence the factor 2. With 100 cm² and a
            // density of 50 this gives 10000, and at 1.2 V the next line yields 1.2 × 10 = 12.
            this.CellCurrent = Convert.ToDouble(this.NumUD_CurrentDensity.Value) * (AnodeOneSideArea / 100) * 2;
            this.CellPower = Convert.ToDouble(this.NumUD_CellPotential.Value) * (CellCurrent / 1000);
            // Double division does not throw: a zero volume or mass gives Infinity or NaN, and
            // that value flows on into the pack figures.
            this.VolumetricPowerDensity = CellPower / CellVolume;
            this.GravimetricPowerDensity = CellPower / CellMass;
            // Example: 142.6 g at 80 % utilization and 10 % self-corrosion loss gives 142.6 × 0.8
            // × 0.9 = 102.672 g, which is about 1.570 mol of zinc.
            this.AnodeMassUtilized = AnodeMass * Convert.ToDouble(this.NumUD_Anode_Utilization_Efficiency.Value / 100m) * Convert.ToDouble((1m - this.NumUD_Anode_SelfCorrosionLoss.Value / 100m));
            this.AnodeMolesUtilized = AnodeMassUtilized / Convert.ToDouble(this.NumUD_AnodeAtomicWt.Value);
            this.CellCapacity = AnodeMolesUtilized * Convert.ToDouble(this.NumUD_NumElectrons.Value);
            // 96485 is the Faraday constant in C/mol. Continuing the example, 1.570 mol × 2
            // electrons × 96485 ≈ 303000 A·s, and the next line gives ≈ 84.2 Ah.
            this.CellCapacity = CellCapacity * 96485;//Ampere-Sec
            this.CellCapacity = CellCapacity / (60 * 60);    // Convert to Ah
            this.CellEnergy = CellCapacity * Convert.ToDouble(this.NumUD_CellPotential.Value);
            this.VolumetricEnergyDensity = CellEnergy / CellVolume;
            this.GravimetricEnergyDensity = CellEnergy / CellMass;
            // The radio button selects the sizing target, and the other input is ignored. The pack
            // value is multiplied by 1000 to match the per-cell units, so 90 × 1000 / 12 = 7500
            // cells.
            if (RB_PackPower.Checked)
            {
                // Math.Round rounds halves to even here, so a ratio of 2.5 becomes 2 cells.
                this.NumCellsPerPack = Math.Round(Convert.ToDouble(this.NumUD_Power.Value * 1000m) / CellPower);
            }
            else
            {
                this.NumCellsPerPack = Math.Round(Convert.ToDouble(this.NumUD_Capacity.Value * 1000m) / CellEnergy);
            }

            // Each pack total is scaled by 1/1000 and rounded to one decimal using the ×10, round,
            // ÷10 pattern. Costs are scaled by 1/100000 and rounded to two decimals.
            this.FinalPackPower = Math.Round(NumCellsPerPack * CellPower / 1000 * 10) / 10;
            this.FinalPackEnergy = Math.Round(NumCellsPerPack * CellEnergy / 1000 * 10) / 10;
            this.FinalPackMass = Math.Round(NumCellsPerPack * CellMass / 1000 * 10) / 10;
            this.FinalPackCost = Math.Round(NumCellsPerPack * CellCost / 100000 * 100) / 100;
            // Volume per cell adds an air slab of CellHeight × CellWidth × gap/10 cm³ to
            // CellVolume, which already includes the additional volume.
            this.FinalPackVolume = Math.Round(NumCellsPerPack * (CellVolume + CellHeight * CellWidth * Convert.ToDouble(this.NumUD_AirGap.Value) / 10) / 1000 * 10) / 10;

            this.tb_numcellsinpack.Text = this.NumCellsPerPack.ToString();
            this.tb_packanodemass.Text = (Math.Round(this.AnodeMass * this.NumCellsPerPack / 1000 * 10) / 10).ToString();
            this.tb_packanodecost.Text = (Math.Round(this.AnodeCost * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            this.tb_packcathodemass.Text = (Math.Round(this.CathodeMass * this.NumCellsPerPack / 1000 * 10) / 10).ToString();
            this.tb_packcathodecost.Text = (Math.Round(this.CathodeCost * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            this.tb_packelectrolytemass.Text = (Math.Round(this.ElectrolyteMass * this.NumCellsPerPack / 1000 * 10) / 10).ToString();
            this.tb_packelectrolytecost.Text = (Math.Round(this.ElectrolyteCost * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            // Unlike the other pack masses, membrane mass is rounded to two decimals.
            this.tb_packmembranemass.Text = (Math.Round(this.MembraneMass * this.NumCellsPerPack / 1000 * 100) / 100).ToString();
            this.tb_packmembranecost.Text = (Math.Round(this.MembraneCost * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            this.tb_packframemass.Text = (Math.Round(this.FrameMass * this.NumCellsPerPack / 1000 * 10) / 10).ToString();
            this.tb_packframecost.Text = (Math.Round(this.FrameCost * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            this.tb_packadditionalmass.Text = (Math.Round(Convert.ToDouble(this.NumUD_AdditionalMass.Value) * this.NumCellsPerPack / 1000 * 10) / 10).ToString();
            this.tb_packadditionalcost.Text = (Math.Round(Convert.ToDouble(NumUD_AdditionalComponentCost.Value) * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            this.tb_packfabricationcost.Text = (Math.Round(Convert.ToDouble(this.NumUD_FabricationCost.Value) * this.NumCellsPerPack / 100000 * 100) / 100).ToString();
            // The pack total mass and total cost each appear in two text boxes.
            this.tb_packtotalmass.Text = this.FinalPackMass.ToString();
            this.tb_packtotalcost.Text = this.FinalPackCost.ToString();
            this.tb_packmass.Text = this.FinalPackMass.ToString();
            this.tb_packvol.Text = this.FinalPackVolume.ToString();
            this.tb_packpower.Text = this.FinalPackPower.ToString();
            this.tb_packenergy.Text = this.FinalPackEnergy.ToString();
            this.tb_packcost.Text = this.FinalPackCost.ToString();

            // Per-cell values are shown rounded to whole units. The additional and fabrication
            // entries are rounded as decimals straight from their controls.
            this.tb_cellanodemass.Text = Math.Round(this.AnodeMass).ToString();
            this.tb_cellanodecost.Text = Math.Round(this.AnodeCost).ToString();
            this.tb_cellcathodemass.Text = Math.Round(this.CathodeMass).ToString();
            this.tb_cellcathodecost.Text = Math.Round(this.CathodeCost).ToString();
            this.tb_cellelectrolytemass.Text = Math.Round(this.ElectrolyteMass).ToString();
            this.tb_cellelectrolytecost.Text = Math.Round(this.ElectrolyteCost).ToString();
            this.tb_cellmembranemass.Text = Math.Round(this.MembraneMass).ToString();
            this.tb_cellmembranecost.Text = Math.Round(this.MembraneCost).ToString();
            this.tb_cellframemass.Text = Math.Round(this.FrameMass).ToString();
            this.tb_cellframecost.Text = Math.Round(this.FrameCost).ToString();
            this.tb_celladditionalmass.Text = Math.Round(this.NumUD_AdditionalMass.Value).ToString();
            this.tb_celladditionalcost.Text = Math.Round(this.NumUD_AdditionalComponentCost.Value).ToString();
            this.tb_cellfabricationcost.Text = Math.Round(this.NumUD_FabricationCost.Value).ToString();
            this.tb_celltotalmass.Text = Math.Round(this.CellMass).ToString();
            this.tb_celltotalcost.Text = Math.Round(this.CellCost).ToString();

            // Check for ZnO saturation: moles per litre of the cell's electrolyte (cm3 / 1000)
            this.ZnOConcentration = AnodeMass * Convert.ToDouble(NumUD_Anode_Utilization_Efficiency.Value / 100m) / Convert.ToDouble(NumUD_AnodeAtomicWt.Value) / (this.ElectrolyteVolume / 1000);
            // The concentration uses utilization but not the self-corrosion loss. With 142.6 g, 80
            // % utilization and two 3 mm electrolyte layers (60 cm³), it is about 1.745 / 0.06 ≈
            // 29 M, so the warning appears.
            if (ZnOConcentration > this.ZnOSaturation)
            {
                WarningText = "Warning! ZnO Concentration at full discharge is " + (Math.Round(ZnOConcentration * 100) / 100).ToString() + " M" + "\r\n";
                // The limit in the message is literal text, separate from ZnOSaturation, so
                // changing the field does not change the message.
                WarningText = WarningText + "This is more than ZnO saturation limit (0.5 M)" + "\r\n" + "Precipitation will occur and Cycle Life will be poor";
                MessageBox.Show(WarningText, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation);
            }
        }

        private void CB_Vehicle_SelectedIndexChanged(object sender, EventArgs e)
        {
            this.VehicleType = this.CB_Vehicle.SelectedIndex;//Get the vehicle selection type
            // Indices outside 0 to 2 leave the inputs untouched.
            switch (VehicleType)
            {
                case 0:
                    {
                        //EV
                        NumUD_Power.Value = 90;
                        // Preset values must lie within each control's Minimum and Maximum, or the
                        // assignment throws ArgumentOutOfRangeException.
                        NumUD_Capacity.Value = 30;
                        NumUD_Power.Enabled = false;
                        NumUD_Capacity.Enabled = false;
                        break;
                    }

                case 1:
                    {
                        //Plug In Hybrid Electric Vehicle Model
                        NumUD_Power.Value = 6.2m;
                        NumUD_Capacity.Value = 3.7m;
                        NumUD_Power.Enabled = false;
                        NumUD_Capacity.Enabled = false;
                        break;
                    }

                // User defined keeps whatever values the previous preset left and only unlocks the
                // two inputs.
                case 2:
                    {
                        //User defined
                        NumUD_Power.Enabled = true;
                        NumUD_Capacity.Enabled = true;
                        break;
                    }
            }
        }

        private void MAB_Main_Form_Load(object sender, EventArgs e)
        {
            // Defaults are chosen before the form is shown. The layer counts below must be set
            // before the first calculation, because BtnCalculate multiplies by them.
            CB_Vehicle.SelectedIndex = 0;
            RB_PackPower.Select();
            CB_Anode_Material.SelectedIndex = 0;
            this.NumCathodes = 2;
            this.NumElectrolyte = 2;
            this.NumEndPlates = 2;
            this.NumMembranes = 2;
            // Under a debugger the prefix points two directories up from the startup folder into
            // resources; otherwise the help file is read from beside the executable.
            if (Debugger.IsAttached)
                this.ResourceFilePathPrefix = Path.GetFullPath(Application.StartupPath + "\\..\\..\\resources\\");
            else
                this.ResourceFilePathPrefix = Application.StartupPath + "\\";
        }

        private void CB_Anode_Material_SelectedIndexChanged(object sender, EventArgs e)
        {
            this.AnodeMaterial = this.CB_Anode_Material.SelectedIndex;
            // Each preset fills in the density, atomic weight and electrons per atom that the
            // capacity and ZnO calculations read, then locks those inputs. User defined unlocks
            // them without changing their values.
            switch (AnodeMaterial)
            {
                case 0:
                    {
                        // Zinc
                        NumUD_AnodeDensity.Value = 7.13m;
                        NumUD_AnodeAtomicWt.Value = 65.38m;
                        NumUD_NumElectrons.Value = 2;
                        NumUD_AnodeDensity.Enabled = false;
                        NumUD_AnodeAtomicWt.Enabled = false;
                        NumUD_NumElectrons.Enabled = false;
                        break;
                    }

                case 1:
                    {
                        //Aluminium
                        NumUD_AnodeDensity.Value = 2.7m;
                        NumUD_AnodeAtomicWt.Value = 26.98m;
                        NumUD_NumElectrons.Value = 3;
                        NumUD_AnodeDensity.Enabled = false;
                        NumUD_AnodeAtomicWt.Enabled = false;
                        NumUD_NumElectrons.Enabled = false;
                        break;
                    }

                case 2:
                    {
                        //Magnesium
                        NumUD_AnodeDensity.Value = 1.74m;
                        NumUD_AnodeAtomicWt.Value = 24.31m;
                        NumUD_NumElectrons.Value = 2;
                        NumUD_AnodeDensity.Enabled = false;
                        NumUD_AnodeAtomicWt.Enabled = false;
                        NumUD_NumElectrons.Enabled = false;
                        break;
                    }

                case 3:
                    {
                        //User defined
                        NumUD_AnodeDensity.Enabled = true;
                        NumUD_AnodeAtomicWt.Enabled = true;
                        NumUD_NumElectrons.Enabled = true;
                        break;
                    }
            }
        }

        #endregion Private Methods
    }
}
