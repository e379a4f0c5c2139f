''' <summary>File > Save and File > Open through the menu items and the real dialogs.</summary>
Public Class FileTests

    ''' <summary>
    ''' Names are split on single spaces, so the string must keep exactly one space between names.
    ''' The list also holds tb_packtotalmass and tb_packtotalcost, which have no row in the saved
    ''' file, so recalculating after a load must reproduce them as well.
    ''' </summary>
    Private Shared ReadOnly ResultBoxes As String() = ("tb_packmass tb_packvol tb_packpower tb_packenergy tb_packcost tb_numcellsinpack " &
        "tb_packanodemass tb_packanodecost tb_packcathodemass tb_packcathodecost tb_packmembranemass tb_packmembranecost " &
        "tb_packelectrolytemass tb_packelectrolytecost tb_packframemass tb_packframecost tb_packadditionalmass tb_packadditionalcost " &
        "tb_packfabricationcost tb_packtotalmass tb_packtotalcost tb_cellanodemass tb_cellanodecost tb_cellcathodemass " &
        "tb_cellcathodecost tb_cellmembranemass tb_cellmembranecost tb_cellelectrolytemass tb_cellelectrolytecost tb_cellframemass " &
        "tb_cellframecost tb_celladditionalmass tb_celladditionalcost tb_cellfabricationcost tb_celltotalmass tb_celltotalcost " &
        "tb_cellVolume tb_packcurrentcollectormass tb_packcurrentcollectorcost tb_CellcurrentCollectorMass tb_cellcurrentcollectorcost").Split(" "c)

    ''' <summary>
    ''' The "N" format gives 32 hex digits without hyphens, so every call names a distinct file in
    ''' the temp folder and tests never read each other's files.
    ''' </summary>
    Private Shared Function NewFileName() As String
        Return Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
    End Function

    ''' <summary>The inputs of MainFormTests, sized by energy, calculated and saved; returns the file.</summary>
    Private Shared Function SaveCalculated(ui As Ui) As String
        ' The energy radio button is checked before Calculate, so the saved results are the
        ' energy-sized pack of 94 cells rather than the power-sized one of 417.
        MainFormTests.EnterInputs(ui)
        ui.Form.RB_PackEnergy.Checked = True
        ui.Form.BtnCalculate.PerformClick()
        Dim saved = NewFileName()
        ' The answer is queued before the click because the dialog is modal: PerformClick blocks
        ' until the Ui timer finds the dialog and answers it.
        ui.AnswerFile(saved)
        ui.Form.SaveToolStripMenuItem.PerformClick()
        Return saved
    End Function

    ''' <summary>
    ''' Sorting by control name gives the same order on any form, so arrays taken from two different
    ''' windows can be compared element by element.
    ''' </summary>
    Private Shared Function Inputs(f As MAB_Main_Form) As Decimal()
        Return Ui.All(f.TC_Main).OfType(Of NumericUpDown).OrderBy(Function(n) n.Name).Select(Function(n) n.Value).ToArray()
    End Function

    <Fact>
    Public Sub SaveWritesEveryRowAndOpenInAFreshWindowRestoresTheInputsAndResults()
        ' These are declared outside the first Using so the values outlive the window that
        ' produced them.
        Dim saved As String, inputsBefore As Decimal(), resultsBefore As String()
        Using ui As New Ui()
            saved = SaveCalculated(ui)
            inputsBefore = Inputs(ui.Form)
            resultsBefore = ResultBoxes.Select(AddressOf ui.Shown).ToArray()
        End Using
        Dim rows = File.ReadAllLines(saved)
        ' There are 80 rows, one "name,value" row for each slot 0 to 79 that WriteParamValueSub
        ' fills.
        Assert.Equal(80, rows.Length)
        ' Row 3 is 1 because pack energy, not pack power, was checked before saving.
        Assert.Equal({"Vehicle,2", "PackPower(kW),10", "PackEnergy(kWh),5", "Match_Power_Energy,1", "AnodeMaterial,5", "Width(cm),100"}, rows.Take(6))
        Assert.Equal({"SaturationLimit(M),25", "CostAnode(Rs/kg),250"}, rows.Skip(28).Take(2))
        Assert.Equal({"FabricationCost(Rs/cell),100", "TotalPackMass(kg),16.5"}, rows.Skip(35).Take(2))
        Assert.Equal({"#ofcellsinapack,94", "CellVolume(cm3),131", "CurrentCollectorThickness(mm),0.2"}, {rows(41), rows(72), rows(73)})
        Assert.Equal({"DensityCurrentCollector(g/cm3),8.9", "CostCurrentCollector(Rs/kg),1000", "TotalCurrentCollectorMass(kg),1.7"}, rows.Skip(74).Take(3))
        ' 17.8 g of collector at 1000 Rs/kg is 17.8 Rs, which is written rounded to 18.
        Assert.Equal("CellCurrentCollectorCost(Rs),18", rows(79))

        Using ui As New Ui()
            ui.AnswerFile(saved)
            ui.Form.LoadToolStripMenuItem.PerformClick()
            ' Loading a well-formed file must raise no message box at all.
            Assert.Empty(ui.Boxes)
            Assert.True(ui.Form.RB_PackEnergy.Checked)
            Assert.Equal({"Other", "Zn"}, {ui.Form.CB_Vehicle.Text, ui.Form.CB_Anode_Material.Text})
            Assert.Equal(inputsBefore, Inputs(ui.Form))
            ' Results are compared only after a fresh Calculate, so this checks that the loaded
            ' inputs reproduce them, not that the result boxes were filled from the file.
            ui.Form.BtnCalculate.PerformClick()
            Assert.Equal(resultsBefore, ResultBoxes.Select(AddressOf ui.Shown))
        End Using
    End Sub

    <Fact>
    Public Sub OpenLetsTheVehicleAndAnodePresetsWinOverTheFile()
        Using ui As New Ui()
            Dim saved = SaveCalculated(ui)
            Dim rows = File.ReadAllLines(saved)
            ' Vehicle 1 and anode 0 are presets. The edited power and density rows test whether
            ' the file or the preset wins.
            rows(0) = "Vehicle,1"
            rows(1) = "PackPower(kW),50"
            rows(4) = "AnodeMaterial,0"
            rows(21) = "DensityAnode(g/cm3),3"
            File.WriteAllLines(saved, rows)
            ui.AnswerFile(saved)
            ui.Form.LoadToolStripMenuItem.PerformClick()
            Dim f = ui.Form
            ' Power 6.2 rather than 50 and density 2.7 rather than 3 show that the presets
            ' override the file. Width, which no preset touches, keeps its saved 100.
            Assert.Equal({6.2D, 3.7D, 2.7D, 26.98D, 3D}, {f.NumUD_Power.Value, f.NumUD_Energy.Value, f.NumUD_AnodeDensity.Value, f.NumUD_AnodeAtomicWt.Value, f.NumUD_NumElectrons.Value})
            Assert.False(f.NumUD_Power.Enabled Or f.NumUD_AnodeDensity.Enabled)
            Assert.Equal(100D, f.NumUD_Width.Value)
        End Using
    End Sub

    <Fact>
    Public Sub OpenReportsAFileItCannotOpenAndABadLineAndLeavesTheFormAsItWas()
        Using ui As New Ui()
            Dim before = Inputs(ui.Form)
            Dim gone = NewFileName()
            File.WriteAllText(gone, "Vehicle,1" & vbCrLf)
            ' The file is deleted after Open is pressed, so the dialog accepts the name but the
            ' program cannot read the file.
            ui.AnswerFile(gone, Sub() File.Delete(gone))
            ui.Form.LoadToolStripMenuItem.PerformClick()
            Assert.StartsWith("Cannot open the file", Assert.Single(ui.Boxes))

            Dim bad = NewFileName()
            ' The third line has no comma and so no value, which the program must report by its
            ' line number.
            File.WriteAllText(bad, "Vehicle,1" & vbCrLf & "PackPower(kW),50" & vbCrLf & "PackEnergy(kWh)" & vbCrLf)
            ui.AnswerFile(bad)
            ui.Form.LoadToolStripMenuItem.PerformClick()
            ' Index 1 is used because the first box came from the deleted file.
            Assert.Equal(" Problem in Line 3", ui.Boxes(1))
            Assert.Equal("Sedan", ui.Form.CB_Vehicle.Text)
            Assert.Equal(before, Inputs(ui.Form))
        End Using
    End Sub

    <Fact>
    Public Sub CancelledDialogsChangeNothing()
        Using ui As New Ui()
            MainFormTests.EnterInputs(ui)
            ui.Form.BtnCalculate.PerformClick()
            Dim before = Inputs(ui.Form)
            Dim cancelled = 0
            ' Closing the dialog without pressing Open or Save is how a cancel is simulated.
            Dim cancel = Sub(dialog As Form)
                             cancelled += 1
                             dialog.Close()
                         End Sub
            ui.Answer(cancel)
            ui.Answer(cancel)
            ui.Form.SaveToolStripMenuItem.PerformClick()
            ui.Form.LoadToolStripMenuItem.PerformClick()
            ' A count of 2 proves that both dialogs actually appeared and were cancelled.
            Assert.Equal(2, cancelled)
            Assert.Empty(ui.Boxes)
            Assert.Equal(before, Inputs(ui.Form))
            Assert.Equal("Other", ui.Form.CB_Vehicle.Text)
        End Using
    End Sub

End Class
