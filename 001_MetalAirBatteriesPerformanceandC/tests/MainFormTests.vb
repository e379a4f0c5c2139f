''' <summary>One test for each task of the main window, run through the real form under Xvfb.</summary>
Public Class MainFormTests

    ''' <summary>Inputs for a cell of 100 x 100 mm with a 0.2 mm current collector; see Calculate.</summary>
    Friend Shared Sub EnterInputs(ui As Ui)
        ' The combo indices are set before the numbers because choosing a vehicle or anode
        ' overwrites the targets and anode constants. Anode density, atomic weight and electrons
        ' are left to the Zn preset (7.13, 65.38, 2), which the hand calculation relies on.
        ui.Form.CB_Vehicle.SelectedIndex = 2
        ui.Form.CB_Anode_Material.SelectedIndex = 5
        For Each pair In {("NumUD_Power", 10D), ("NumUD_Energy", 5D), ("NumUD_Width", 100D), ("NumUD_Height", 100D),
                          ("NumUD_Anode_Thickness", 1D), ("NumUD_Cathode_Thickness", 0.5D), ("NumUD_Membrane_Thickness", 0.1D),
                          ("NumUD_ElectrolyteThickness", 2D), ("NumUD_CurrentCollectorThickness", 0.2D), ("NumUD_CurrentDensity", 100D),
                          ("NumUD_CellPotential", 1.2D), ("NumUD_Anode_Utilization_Efficiency", 80D), ("NumUD_Anode_SelfCorrosionLoss", 5D),
                          ("NumUD_SideFrameExtensionWidth", 5D), ("NumUD_SideFrameExtensionHeight", 5D), ("NumUD_EndPlateThickness", 2D),
                          ("NumUD_AdditionalMass", 10D), ("NumUD_AdditionalVolume", 5D), ("NumUD_AirGap", 1D),
                          ("NumUD_CathodeDensity", 0.5D), ("NumUD_MembraneDensity", 0.5D), ("NumUD_ElectrolyteDensity", 1.26D),
                          ("NumUD_FrameDensity", 0.92D), ("NumUD_CurrentCollectorDensity", 8.9D), ("NumUD_SaturationLimit", 25D),
                          ("NumUD_AnodeCostperkg", 250D), ("NumUD_CathodeCostpercm2", 2D), ("NumUD_MembraneCostpercm2", 1D),
                          ("NumUD_ElectrolyteCostperkg", 100D), ("NumUD_FrameCostperkg", 250D), ("NumUD_CurrentCollectorCostperkg", 1000D),
                          ("NumUD_AdditionalComponentCost", 5D), ("NumUD_FabricationCost", 100D)}
            ui.SetValue(pair.Item1, pair.Item2)
        Next
    End Sub

    ''' <summary>Density, atomic weight and electrons of the anode.</summary>
    Private Shared Function Anode(f As MAB_Main_Form) As Decimal()
        ' The order is density, atomic weight, electrons, matching the expected arrays below.
        Return {f.NumUD_AnodeDensity.Value, f.NumUD_AnodeAtomicWt.Value, f.NumUD_NumElectrons.Value}
    End Function

    ''' <summary>
    ''' The expected string holds name=value pairs separated by single spaces. Each value is
    ''' compared with the box's text exactly, so the display rounding is part of what is checked.
    ''' </summary>
    Private Shared Sub AssertShown(ui As Ui, expected As String)
        For Each pair In expected.Split(" "c)
            Dim nameValue = pair.Split("="c)
            ' The failure message names the box, what it shows and what was expected.
            Assert.True(nameValue(1) = ui.Shown(nameValue(0)), nameValue(0) & " shows " & ui.Shown(nameValue(0)) & ", expected " & nameValue(1))
        Next
    End Sub

    <Fact>
    Public Sub StartShowsSedanZincSizedByPowerWithSaveOff()
        Using ui As New Ui()
            Dim f = ui.Form
            Assert.Equal("Sedan", f.CB_Vehicle.Text)
            Assert.Equal({90D, 30D}, {f.NumUD_Power.Value, f.NumUD_Energy.Value})
            ' The Sedan preset locks both targets, so they cannot be edited at start-up.
            Assert.False(f.NumUD_Power.Enabled Or f.NumUD_Energy.Enabled)
            Assert.Equal("Zn", f.CB_Anode_Material.Text)
            Assert.Equal({7.13D, 65.38D, 2D}, Anode(f))
            Assert.False(f.NumUD_AnodeDensity.Enabled Or f.NumUD_AnodeAtomicWt.Enabled Or f.NumUD_NumElectrons.Enabled)
            Assert.True(f.RB_PackPower.Checked)
            ' Save stays off until a calculation has produced results.
            Assert.False(f.SaveToolStripMenuItem.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub VehiclePresetsFillAndLockTheTargetsAndOtherUnlocksThem()
        Using ui As New Ui()
            Dim f = ui.Form
            f.CB_Vehicle.SelectedIndex = 1
            Assert.Equal({6.2D, 3.7D}, {f.NumUD_Power.Value, f.NumUD_Energy.Value})
            Assert.False(f.NumUD_Power.Enabled Or f.NumUD_Energy.Enabled)
            f.CB_Vehicle.SelectedIndex = 2
            ' Index 2 ("Other") unlocks both targets without resetting the values the preset left
            ' in them.
            Assert.True(f.NumUD_Power.Enabled And f.NumUD_Energy.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub AnodePresetsFillDensityAtomicWeightAndElectrons()
        Using ui As New Ui()
            Dim f = ui.Form
            f.CB_Anode_Material.SelectedIndex = 0
            Assert.Equal({2.7D, 26.98D, 3D}, Anode(f))
            f.CB_Anode_Material.SelectedIndex = 3
            ' Switching between presets replaces all three constants at once and keeps them
            ' locked.
            Assert.Equal({1.74D, 24.31D, 2D}, Anode(f))
            Assert.False(f.NumUD_AnodeDensity.Enabled Or f.NumUD_AnodeAtomicWt.Enabled Or f.NumUD_NumElectrons.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Worked by hand: area 10000 mm2, anode 10 cm3 = 71.3 g, collector 2 cm3 x 8.9 = 17.8 g, cathode
    ''' 10 cm3 x 0.5 = 5 g, electrolyte 40 cm3 x 1.26 = 50.4 g, membrane 2 cm3 x 0.5 = 1 g; frame ring
    ''' 121 - 100 = 21 cm2, 6.4 mm stack and two 2 mm end plates: 21 x 0.64 + 2 x 21 x 0.2 = 21.84 cm3,
    ''' 20.09 g. Cell 175.59 g, 11 x 11 x 1.04 + 5 = 130.84 cm3, 750.69 Rs, 24 W (100 mA/cm2 x 200 cm2
    ''' x 1.2 V), 53.31 Wh (71.3 x 0.8 x 0.95 / 65.38 mol x 2 x
    ''' 96485 / 3600 Ah x 1.2 V). 10 kW / 24 W gives 417 cells; 5 kWh / 53.31 Wh gives 94.
    ''' </summary>
    <Fact>
    Public Sub CalculateSizesTheCellAndThePackByPowerAndByEnergy()
        Using ui As New Ui()
            EnterInputs(ui)
            ui.Form.BtnCalculate.PerformClick()
            ' Costs are traced the same way: anode 71.3 g x 250 Rs/kg = 17.8, shown as 18, and
            ' cathode 200 cm2 x 2 Rs/cm2 = 400. Pack mass 417 x 175.59 g = 73.2 kg, and pack
            ' energy 417 x 53.31 Wh = 22.2 kWh.
            AssertShown(ui, "tb_celltotalmass=176 tb_celltotalcost=751 tb_cellVolume=131 tb_CellcurrentCollectorMass=18 " &
                        "tb_cellcurrentcollectorcost=18 tb_cellanodemass=71 tb_cellanodecost=18 tb_cellcathodemass=5 tb_cellcathodecost=400 " &
                        "tb_cellelectrolytemass=50 tb_cellelectrolytecost=5 tb_cellmembranemass=1 tb_cellmembranecost=200 tb_cellframemass=20 " &
                        "tb_cellframecost=5 tb_celladditionalmass=10 tb_celladditionalcost=5 tb_cellfabricationcost=100 " &
                        "tb_numcellsinpack=417 tb_packpower=10 tb_packenergy=22.2 tb_packmass=73.2 tb_packtotalmass=73.2 tb_packvol=59.6 " &
                        "tb_packcost=3.13 tb_packtotalcost=3.13 tb_packcurrentcollectormass=7.4 tb_packcurrentcollectorcost=0.1 " &
                        "tb_packanodemass=29.7 tb_packanodecost=0.07 tb_packcathodemass=2.1 tb_packcathodecost=1.67 tb_packelectrolytemass=21 " &
                        "tb_packelectrolytecost=0.02 tb_packmembranemass=0.42 tb_packmembranecost=0.83 tb_packframemass=8.4 tb_packframecost=0.02 " &
                        "tb_packadditionalmass=4.2 tb_packadditionalcost=0.02 tb_packfabricationcost=0.42")
            ' A successful calculation turns Save on and raises no box.
            Assert.True(ui.Form.SaveToolStripMenuItem.Enabled)
            Assert.Empty(ui.Boxes)

            ui.Form.RB_PackEnergy.Checked = True
            ui.Form.BtnCalculate.PerformClick()
            ' With 94 cells, the power is 94 x 24 W = 2.3 kW and the mass 94 x 175.59 g = 16.5 kg.
            ' Cell figures such as tb_celltotalmass do not depend on the sizing mode.
            AssertShown(ui, "tb_numcellsinpack=94 tb_packpower=2.3 tb_packenergy=5 tb_packmass=16.5 tb_packvol=13.4 tb_packcost=0.71 " &
                        "tb_packcurrentcollectormass=1.7 tb_packmembranemass=0.09 tb_celltotalmass=176")
        End Using
    End Sub

    ''' <summary>0.8 x 71.3 g / 65.38 g/mol = 0.87 mol in 40 cm3 of electrolyte: 21.81 M of metal ions at full discharge.</summary>
    <Fact>
    Public Sub SaturationWarningOnlyAboveTheLimit()
        Using ui As New Ui()
            EnterInputs(ui)
            ' The limit of 22 M is above the computed 21.81 M, so no warning is expected.
            ui.SetValue("NumUD_SaturationLimit", 22D)
            ui.Form.BtnCalculate.PerformClick()
            Assert.Empty(ui.Boxes)

            ' 21.8 M is just below 21.81 M, so exactly one warning is expected.
            ui.SetValue("NumUD_SaturationLimit", 21.8D)
            ui.Form.BtnCalculate.PerformClick()
            Dim warning = Assert.Single(ui.Boxes)
            Assert.Contains("Metal Ion Concentration at full discharge is 21.81 M", warning)
            Assert.Contains("saturation limit 21.8", warning)
            ' The warning does not stop the calculation: the pack is still sized at 417 cells.
            Assert.Equal("417", ui.Form.tb_numcellsinpack.Text)
        End Using
    End Sub

    <Fact>
    Public Sub AboutOpensTheAboutBoxAndExitClosesTheWindow()
        Using ui As New Ui()
            ' The box is expected to remain open after the click returns. That can only happen if
            ' it is shown modelessly, since the Ui timer closes any modal window it finds.
            ui.Form.AboutMABCAPEToolStripMenuItem.PerformClick()
            ' DoEvents lets the new window be created and shown before OpenForms is searched.
            Application.DoEvents()
            Dim about = Application.OpenForms.OfType(Of AboutBoxMAB_PACE).Single()
            Assert.True(about.Visible)
            Assert.StartsWith("Version ", about.LabelVersion.Text)
            about.OKButton.PerformClick()
            Application.DoEvents()
            Assert.Empty(Application.OpenForms.OfType(Of AboutBoxMAB_PACE))

            ui.Form.ExitToolStripMenuItem.PerformClick()
            ' Exit disposes the main window itself; Ui.Dispose later disposes it again.
            Assert.True(ui.Form.IsDisposed)
        End Using
    End Sub

    ''' <summary>Mono cannot shell-open a document, so Help ends in the program's error box, then the path it tried.</summary>
    <Fact>
    Public Sub HelpNamesTheShippedPdf()
        Using ui As New Ui()
            ui.Form.HelpToolStripMenuItem1.PerformClick()
            Assert.Equal(2, ui.Boxes.Count)
            Assert.StartsWith("Problem in opening help file", ui.Boxes(0))
            ' Backslashes are turned into slashes so the path matches Path.Combine on the platform
            ' where the tests run.
            Dim helpFile = ui.Boxes(1).Replace("\"c, "/"c)
            Assert.Equal(Path.Combine(Application.StartupPath, "MAB_PACE_Help.pdf"), helpFile)
            ' Under the test host the start-up folder is the host's; the program ships the file beside its exe.
            Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(New Uri(GetType(MAB_Main_Form).Assembly.CodeBase).LocalPath), "MAB_PACE_Help.pdf")))
        End Using
    End Sub

End Class
