using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace Metal_Air_Batteries___Performance_and_Cost_Estimation
{
    /// <summary>One test for each task of the main window, run through the real form under Xvfb.</summary>
    public class MainFormTests
    {
        /// <summary>A Custom vehicle and a zinc cell of 100 x 100 mm; see Calculate.</summary>
        private static void EnterInputs(Ui ui)
        {
            ui.Form.CB_Vehicle.SelectedIndex = 2;
            ui.Form.CB_Anode_Material.SelectedIndex = 0;
            foreach (var (name, value) in new[] {
                ("NumUD_Power", 10m), ("NumUD_Capacity", 5m), ("NumUD_Width", 100m), ("NumUD_Height", 100m), ("NumUD_Anode_Thickness", 1m),
                ("NumUD_Cathode_Thickness", 0.5m), ("NumUD_Membrane_Thickness", 0.1m), ("NumUD_ElectrolyteThickness", 2m),
                ("NumUD_CurrentDensity", 100m), ("NumUD_CellPotential", 1.2m), ("NumUD_Anode_Utilization_Efficiency", 40m),
                ("NumUD_Anode_SelfCorrosionLoss", 5m), ("NumUD_SideFrameExtensionWidth", 5m), ("NumUD_SideFrameExtensionHeight", 5m),
                ("NumUD_EndPlateThickness", 2m), ("NumUD_AdditionalMass", 10m), ("NumUD_AdditionalVolume", 5m), ("NumUD_AirGap", 1m),
                ("NumUD_CathodeDensity", 0.5m), ("NumUD_MembraneDensity", 0.5m), ("NumUD_ElectrolyteDensity", 1.26m), ("NumUD_FrameDensity", 0.92m),
                ("NumUD_AnodeCostperkg", 250m), ("NumUD_CathodeCostpercm2", 2m), ("NumUD_MembraneCostpercm2", 1m), ("NumUD_ElectrolyteCostperkg", 100m),
                ("NumUD_FrameCostperkg", 250m), ("NumUD_AdditionalComponentCost", 5m), ("NumUD_FabricationCost", 100m) })
                ui.SetValue(name, value);
        }

        private static void AssertShown(Ui ui, string expected)
        {
            foreach (string[] nameValue in expected.Split(' ').Select(pair => pair.Split('=')))
                Assert.True(nameValue[1] == ui.Shown(nameValue[0]), $"{nameValue[0]} shows {ui.Shown(nameValue[0])}, expected {nameValue[1]}");
        }

        private static decimal[] Anode(MAB_Main_Form f) => new[] { f.NumUD_AnodeDensity.Value, f.NumUD_AnodeAtomicWt.Value, f.NumUD_NumElectrons.Value };

        private static bool[] AnodeEnabled(MAB_Main_Form f) => new[] { f.NumUD_AnodeDensity.Enabled, f.NumUD_AnodeAtomicWt.Enabled, f.NumUD_NumElectrons.Enabled };

        [Fact]
        public void StartShowsTheFirstVehicleAndZincSizedByPower()
        {
            using (var ui = new Ui())
            {
                var f = ui.Form;
                Assert.Equal("Tata Nexon EV", f.CB_Vehicle.Text);
                Assert.Equal(new[] { 90m, 30m }, new[] { f.NumUD_Power.Value, f.NumUD_Capacity.Value });
                Assert.False(f.NumUD_Power.Enabled || f.NumUD_Capacity.Enabled);
                Assert.Equal("Zn", f.CB_Anode_Material.Text);
                Assert.Equal(new[] { 7.13m, 65.38m, 2m }, Anode(f));
                Assert.Equal(new[] { false, false, false }, AnodeEnabled(f));
                Assert.True(f.RB_PackPower.Checked);
            }
        }

        [Fact]
        public void VehicleAndAnodePresetsFillAndLockAndCustomUnlocks()
        {
            using (var ui = new Ui())
            {
                var f = ui.Form;
                f.CB_Vehicle.SelectedIndex = 1;
                Assert.Equal(new[] { 6.2m, 3.7m }, new[] { f.NumUD_Power.Value, f.NumUD_Capacity.Value });
                Assert.False(f.NumUD_Power.Enabled || f.NumUD_Capacity.Enabled);
                f.CB_Vehicle.SelectedIndex = 2;
                Assert.True(f.NumUD_Power.Enabled && f.NumUD_Capacity.Enabled);

                f.CB_Anode_Material.SelectedIndex = 1;
                Assert.Equal(new[] { 2.7m, 26.98m, 3m }, Anode(f));
                f.CB_Anode_Material.SelectedIndex = 2;
                Assert.Equal(new[] { 1.74m, 24.31m, 2m }, Anode(f));
                Assert.Equal(new[] { false, false, false }, AnodeEnabled(f));
                f.CB_Anode_Material.SelectedIndex = 3;
                Assert.Equal(new[] { true, true, true }, AnodeEnabled(f));
            }
        }

        /// <summary>
        /// Worked by hand: area 10000 mm2, anode 10 cm3 = 71.3 g, cathode 10 cm3 x 0.5 = 5 g,
        /// electrolyte 40 cm3 x 1.26 = 50.4 g, membrane 2 cm3 x 0.5 = 1 g; frame ring 121 - 100 = 21 cm2,
        /// 6.2 mm stack and two 2 mm end plates: 21 x 0.62 + 2 x 21 x 0.2 = 21.42 cm3, 19.71 g. Cell
        /// 157.41 g, 11 x 11 x 1.02 + 5 = 128.42 cm3, 732.79 Rs, 24 W (100 mA/cm2 x 200 cm2 x 1.2 V),
        /// 26.66 Wh (71.3 x 0.4 x 0.95 / 65.38 mol x 2 x 96485 / 3600 Ah x 1.2 V). 10 kW / 24 W gives
        /// 417 cells; 5 kWh / 26.66 Wh gives 188. 0.44 mol of ZnO in 40 cm3 of electrolyte is 10.91 M.
        /// </summary>
        [Fact]
        public void CalculateSizesTheCellAndThePackByPowerAndByEnergy()
        {
            using (var ui = new Ui())
            {
                EnterInputs(ui);
                ui.Form.BtnCalculate.PerformClick();
                AssertShown(ui, "tb_celltotalmass=157 tb_celltotalcost=733 tb_cellanodemass=71 tb_cellanodecost=18 tb_cellcathodemass=5 " +
                    "tb_cellcathodecost=400 tb_cellelectrolytemass=50 tb_cellelectrolytecost=5 tb_cellmembranemass=1 tb_cellmembranecost=200 " +
                    "tb_cellframemass=20 tb_cellframecost=5 tb_celladditionalmass=10 tb_celladditionalcost=5 tb_cellfabricationcost=100 " +
                    "tb_numcellsinpack=417 tb_packpower=10 tb_packenergy=11.1 tb_packmass=65.6 tb_packtotalmass=65.6 tb_packvol=58.6 " +
                    "tb_packcost=3.06 tb_packtotalcost=3.06 tb_packanodemass=29.7 tb_packanodecost=0.07 tb_packcathodemass=2.1 " +
                    "tb_packcathodecost=1.67 tb_packelectrolytemass=21 tb_packelectrolytecost=0.02 tb_packmembranemass=0.42 " +
                    "tb_packmembranecost=0.83 tb_packframemass=8.2 tb_packframecost=0.02 tb_packadditionalmass=4.2 " +
                    "tb_packadditionalcost=0.02 tb_packfabricationcost=0.42");
                Assert.Contains("ZnO Concentration at full discharge is 10.91 M", Assert.Single(ui.Boxes));

                ui.Form.RB_PackEnergy.Checked = true;
                ui.Form.BtnCalculate.PerformClick();
                AssertShown(ui, "tb_numcellsinpack=188 tb_packpower=4.5 tb_packenergy=5 tb_packmass=29.6 tb_packvol=26.4 tb_packcost=1.38 " +
                    "tb_packmembranemass=0.19 tb_celltotalmass=157");
            }
        }

        /// <summary>A 0.04 mm anode: 2.852 g x 40 % / 65.38 g/mol in 40 cm3 of electrolyte = 0.44 M of ZnO; at 80 % it is 0.87 M, above the fixed 0.5 M.</summary>
        [Fact]
        public void ZnOWarningOnlyAboveHalfMolar()
        {
            using (var ui = new Ui())
            {
                EnterInputs(ui);
                ui.SetValue("NumUD_Anode_Thickness", 0.04m);
                ui.Form.BtnCalculate.PerformClick();
                Assert.Empty(ui.Boxes);

                ui.SetValue("NumUD_Anode_Utilization_Efficiency", 80m);
                ui.Form.BtnCalculate.PerformClick();
                Assert.Contains("ZnO Concentration at full discharge is 0.87 M", Assert.Single(ui.Boxes));
                Assert.Equal("417", ui.Form.tb_numcellsinpack.Text);
            }
        }

        [Fact]
        public void AboutOpensTheAboutBoxAndExitClosesTheWindow()
        {
            using (var ui = new Ui())
            {
                ui.Form.AboutMABCAPEToolStripMenuItem.PerformClick();
                Application.DoEvents();
                var about = Application.OpenForms.OfType<AboutBoxMAB_PACE>().Single();
                Assert.Equal("MAB PACE", about.LabelProductName.Text);
                about.OKButton.PerformClick();
                Application.DoEvents();
                Assert.Empty(Application.OpenForms.OfType<AboutBoxMAB_PACE>());

                ui.Form.ExitToolStripMenuItem.PerformClick();
                Assert.True(ui.Form.IsDisposed);
            }
        }

        /// <summary>Mono cannot shell-open a document, so Help ends in the program's error box, then the path it tried.</summary>
        [Fact]
        public void HelpNamesTheShippedPdf()
        {
            using (var ui = new Ui())
            {
                ui.Form.HelpToolStripMenuItem1.PerformClick();
                Assert.Equal(2, ui.Boxes.Count);
                Assert.StartsWith("Problem in opening help file", ui.Boxes[0]);
                Assert.Equal(Path.Combine(Application.StartupPath, "MAB_PACE_Help.pdf"), ui.Boxes[1].Replace('\\', '/'));
                // Under the test host the start-up folder is the host's; the program ships the file beside its exe.
                string exeFolder = Path.GetDirectoryName(new Uri(typeof(MAB_Main_Form).Assembly.CodeBase).LocalPath);
                Assert.True(File.Exists(Path.Combine(exeFolder, "MAB_PACE_Help.pdf")));
            }
        }
    }
}
