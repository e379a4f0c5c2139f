' Sizes a metal-air battery cell from its layer dimensions, material properties and unit costs on
' the form, then scales it to a pack that meets a target power or energy. The load handler sets
' defaults and combo-box presets. BtnCalculate_Click fills the shared fields declared with the
' form and writes cell and pack results to the text boxes. Parameters move to and from text files
' as 80 "name,value" lines, and a value's line position, not its name, ties it to its control.
' Save stays disabled until a calculation has run.
Imports System.IO

Partial Public Class MAB_Main_Form
    ''' <summary>
    ''' Each array has 80 slots, indices 0 to 79, one per file line; the same index means the same
    ''' parameter for reading and writing.
    ''' </summary>
    Dim ReadParamName(79), WriteParamName(79) As String
    Dim ReadParamValue(79), WriteParamValue(79) As Double
    Dim pathfile As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub MAB_Main_Form_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' If these assignments change the index, SelectedIndexChanged runs and applies the first
        ' vehicle's power and energy preset and the zinc material constants.
        CB_Vehicle.SelectedIndex = 0
        CB_Anode_Material.SelectedIndex = 5
        ' The stack has one anode and two of each other layer; these counts multiply layer
        ' thicknesses, volumes and costs throughout the calculation.
        NumCathodes = 2
        NumElectrolyte = 2
        NumEndPlates = 2
        NumMembranes = 2

        ' With a debugger attached, the prefix points two folders above the executable's folder;
        ' otherwise it is the executable's folder. The help menu looks for its PDF under this
        ' prefix.
        If Debugger.IsAttached Then
            ' if debugger attached assume in debug/ development mode
            ResourceFilePathPrefix = Path.GetFullPath(Application.StartupPath & "\..\..\")
        Else
            ' for production
            ResourceFilePathPrefix = Application.StartupPath & "\"
        End If

        ' Names must be filled before any save, since Save writes each name paired with its value.
        WriteParamNameSub()
        RB_PackPower.Checked = True
        ' Enabled again only at the end of a calculation, so a save cannot run before the result
        ' fields exist.
        SaveToolStripMenuItem.Enabled = False

    End Sub

    Private Sub CB_Vehicle_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Vehicle.SelectedIndexChanged

        VehicleType = CB_Vehicle.SelectedIndex

        ' Indices 0 and 1 overwrite both targets and lock them. Index 2 unlocks them and keeps
        ' whatever values were last shown. Any other index changes nothing.
        Select Case VehicleType
            Case 0 ' Sedan


                NumUD_Power.Value = 90 ' Peak Power
                NumUD_Energy.Value = 30 ' Battery Energy

                NumUD_Power.Enabled = False
                NumUD_Energy.Enabled = False


            Case 1 ' Mini_Truck


                NumUD_Power.Value = 6.2
                NumUD_Energy.Value = 3.7

                NumUD_Power.Enabled = False
                NumUD_Energy.Enabled = False

            Case 2 ' other

                NumUD_Power.Enabled = True
                NumUD_Energy.Enabled = True

        End Select

    End Sub

    Private Sub CB_Anode_Material_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Anode_Material.SelectedIndexChanged
        AnodeMaterial = CB_Anode_Material.SelectedIndex

        ' Each case loads density (g/cm3), atomic weight (g/mol) and electrons per atom for the
        ' metal, and locks the three fields. No case here re-enables them, so once a preset has
        ' run, the fields stay read-only and follow the preset.
        Select Case AnodeMaterial
            Case 0 ' Aluminium
                NumUD_AnodeDensity.Value = 2.7
                NumUD_AnodeAtomicWt.Value = 26.98
                NumUD_NumElectrons.Value = 3

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False


            Case 1 ' Iron
                NumUD_AnodeDensity.Value = 7.874
                NumUD_AnodeAtomicWt.Value = 55.845
                NumUD_NumElectrons.Value = 2

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False


            Case 2 ' Lithium

                NumUD_AnodeDensity.Value = 0.53
                NumUD_AnodeAtomicWt.Value = 7
                NumUD_NumElectrons.Value = 1

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False


            Case 3 ' Magnesium


                NumUD_AnodeDensity.Value = 1.74
                NumUD_AnodeAtomicWt.Value = 24.31
                NumUD_NumElectrons.Value = 2

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False

            Case 4 ' Sodium

                NumUD_AnodeDensity.Value = 0.97
                NumUD_AnodeAtomicWt.Value = 22.99
                NumUD_NumElectrons.Value = 1

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False

            Case 5 ' Zinc

                NumUD_AnodeDensity.Value = 7.13
                NumUD_AnodeAtomicWt.Value = 65.38
                NumUD_NumElectrons.Value = 2

                NumUD_AnodeDensity.Enabled = False
                NumUD_AnodeAtomicWt.Enabled = False
                NumUD_NumElectrons.Enabled = False

        End Select
    End Sub

    Private Sub BtnCalculate_Click(sender As Object, e As EventArgs) Handles BtnCalculate.Click

        ' Lengths are treated as millimetres: width times height gives mm², a mm³ product divided
        ' by 1000 gives cm³, and mm² divided by 100 gives cm². Example: 100 × 100 mm gives 10000
        ' mm²; a 1 mm zinc anode is then 10 cm³ and weighs 71.3 g at 7.13 g/cm³.
        AnodeOneSideArea = NumUD_Width.Value * NumUD_Height.Value
        AnodeVolume = NumUD_Anode_Thickness.Value * AnodeOneSideArea / 1000
        AnodeMass = AnodeVolume * NumUD_AnodeDensity.Value
        CurrentCollectorVolume = NumUD_CurrentCollectorThickness.Value * AnodeOneSideArea / 1000
        CurrentCollectorMass = CurrentCollectorVolume * NumUD_CurrentCollectorDensity.Value

        ' Cathode, electrolyte and membrane volumes are multiplied by their layer counts, and each
        ' layer covers the full anode area.
        CathodeVolume = NumCathodes * NumUD_Cathode_Thickness.Value * AnodeOneSideArea / 1000
        CathodeMass = CathodeVolume * NumUD_CathodeDensity.Value
        ElectrolyteVolume = NumElectrolyte * NumUD_ElectrolyteThickness.Value * AnodeOneSideArea / 1000
        ElectrolyteMass = ElectrolyteVolume * NumUD_ElectrolyteDensity.Value
        MembraneVolume = NumMembranes * NumUD_Membrane_Thickness.Value * AnodeOneSideArea / 1000
        MembraneMass = MembraneVolume * NumUD_MembraneDensity.Value

        ' The frame extends past the electrode on both sides by the extension width and height.
        SideFrameHeight = NumUD_Height.Value + (2 * NumUD_SideFrameExtensionHeight.Value)
        SideFrameWidth = NumUD_Width.Value + (2 * NumUD_SideFrameExtensionWidth.Value)
        ' The outer area in cm² minus the electrode window leaves the frame ring. Example: a 100
        ' mm square with 10 mm extensions gives 120 × 120 mm, 144 cm² outer and a 44 cm² ring.
        FrameOuterArea = SideFrameHeight * SideFrameWidth / 100
        FrameActualArea = FrameOuterArea - (AnodeOneSideArea / 100)
        ' The side frame is as thick as the whole layer stack, in mm.
        SideFrameThickness = NumUD_CurrentCollectorThickness.Value + NumUD_Anode_Thickness.Value + (NumCathodes * NumUD_Cathode_Thickness.Value) + (NumElectrolyte * NumUD_ElectrolyteThickness.Value) + (NumMembranes * NumUD_Membrane_Thickness.Value)
        SideFrameVolume = FrameActualArea * (SideFrameThickness / 10)
        EndPlateThickness = NumUD_EndPlateThickness.Value
        ' End plates use the ring area rather than the full outer area; mm/10 gives cm, so every
        ' frame volume is in cm³.
        EndPlateVolume = FrameActualArea * (EndPlateThickness / 10)
        FrameVolume = SideFrameVolume + (NumEndPlates * EndPlateVolume)
        FrameMass = FrameVolume * NumUD_FrameDensity.Value


        ' Repeats the frame's outer size and adds the end plates to the stack thickness. All three
        ' dimensions are then converted to cm, so CellVolume is in cm³ before the additional
        ' volume is added.
        CellWidth = NumUD_Width.Value + (2 * NumUD_SideFrameExtensionWidth.Value)
        CellHeight = NumUD_Height.Value + (2 * NumUD_SideFrameExtensionHeight.Value)
        CellThickness = SideFrameThickness + (NumEndPlates * NumUD_EndPlateThickness.Value)
        CellHeight = CellHeight / 10
        CellWidth = CellWidth / 10
        CellThickness = CellThickness / 10
        CellVolume = CellHeight * CellWidth * CellThickness + NumUD_AdditionalVolume.Value
        ' Cell mass in grams: every part plus the extra component mass.
        CellMass = CurrentCollectorMass + AnodeMass + CathodeMass + ElectrolyteMass + MembraneMass + FrameMass + NumUD_AdditionalMass.Value

        ' Per-kg costs use grams/1000. Cathode and membrane are priced per cm² of anode area times
        ' their layer counts, so their thickness and density do not affect cost.
        CurrentCollectorCost = CurrentCollectorMass / 1000 * NumUD_CurrentCollectorCostperkg.Value
        AnodeCost = AnodeMass / 1000 * NumUD_AnodeCostperkg.Value
        CathodeCost = NumCathodes * (AnodeOneSideArea / 100) * NumUD_CathodeCostpercm2.Value
        ElectrolyteCost = (ElectrolyteMass / 1000) * NumUD_ElectrolyteCostperkg.Value
        MembraneCost = NumMembranes * (AnodeOneSideArea / 100) * NumUD_MembraneCostpercm2.Value
        FrameCost = FrameMass / 1000 * NumUD_FrameCostperkg.Value
        CellCost = CurrentCollectorCost + AnodeCost + CathodeCost + ElectrolyteCost + MembraneCost + FrameCost + NumUD_AdditionalComponentCost.Value + NumUD_FabricationCost.Value

        ' Current density in mA/cm² times the area in cm², doubled for both anode faces, gives mA.
        ' Dividing by 1000 gives A, and multiplying by the potential gives W. Example: 10 mA/cm²
        ' on 100 cm² gives 2000 mA, which is 2.4 W at 1.2 V.
        CellCurrent = (NumUD_CurrentDensity.Value * (AnodeOneSideArea / 100)) * 2
        CellPower = NumUD_CellPotential.Value * (CellCurrent / 1000)
        VolumetricPowerDensity = CellPower / CellVolume
        GravimetricPowerDensity = CellPower / CellMass
        ' Usable anode mass is cut first by the utilization percentage and then by the
        ' self-corrosion percentage.
        AnodeMassUtilized = (AnodeMass * (NumUD_Anode_Utilization_Efficiency.Value / 100)) * (1 - (NumUD_Anode_SelfCorrosionLoss.Value / 100))
        AnodeMolesUtilized = AnodeMassUtilized / NumUD_AnodeAtomicWt.Value
        ' Faraday's constant (96485 C/mol) times moles of electrons gives coulombs; /3600 gives
        ' Ah, and multiplying by the potential gives Wh. Example: 71.3 g zinc at 90% utilization
        ' and 10% corrosion leaves 57.75 g, which is 0.883 mol, 170,458 C, 47.35 Ah and 56.8 Wh at
        ' 1.2 V.
        CellCapacity = AnodeMolesUtilized * NumUD_NumElectrons.Value * 96485
        CellCapacity = CellCapacity / 3600
        CellEnergy = CellCapacity * NumUD_CellPotential.Value
        VolumetricEnergyDensity = CellEnergy / CellVolume
        GravimetricEnergyDensity = CellEnergy / CellMass

        ' The target in kW or kWh, times 1000 and divided by the cell's W or Wh, gives the cell
        ' count; by default Math.Round rounds halves to even. Example: 90 kW over 2.4 W gives
        ' 37500 cells. Because the count is rounded, the actual pack power or energy can differ
        ' slightly from the target.
        If RB_PackPower.Checked Then
            NumCellsPerPack = Math.Round(NumUD_Power.Value * 1000 / CellPower)
        Else
            NumCellsPerPack = Math.Round(NumUD_Energy.Value * 1000 / CellEnergy)
        End If

        ' Grams and watts divided by 1000 give kg, kW and kWh, rounded to one decimal. Cost
        ' divided by 100000 gives lakhs of rupees, rounded to two decimals.
        FinalPackPower = Math.Round(NumCellsPerPack * CellPower / 1000 * 10) / 10
        FinalPackEnergy = Math.Round(NumCellsPerPack * CellEnergy / 1000 * 10) / 10
        FinalPackMass = Math.Round(NumCellsPerPack * CellMass / 1000 * 10) / 10
        FinalPackCost = Math.Round(NumCellsPerPack * CellCost / 100000 * 100) / 100
        ' Each cell's volume is padded by an air-gap slab across its height and width (mm/10 gives
        ' cm); cm³/1000 then gives litres.
        FinalPackVolume = Math.Round(NumCellsPerPack * (CellVolume + CellHeight * CellWidth * NumUD_AirGap.Value / 10) / 1000 * 10) / 10

        ' Pack breakdown lines use the same unit conversions as the totals, but rounding precision
        ' varies by line: for example, membrane mass keeps two decimals and other masses keep one.
        tb_numcellsinpack.Text = NumCellsPerPack.ToString
        tb_packcurrentcollectormass.Text = (Math.Round(CurrentCollectorMass * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packcurrentcollectorcost.Text = (Math.Round(CurrentCollectorCost * NumCellsPerPack / 100000 * 10) / 10).ToString
        tb_packanodemass.Text = (Math.Round(AnodeMass * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packanodecost.Text = (Math.Round(AnodeCost * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packcathodemass.Text = (Math.Round(CathodeMass * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packcathodecost.Text = (Math.Round(CathodeCost * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packelectrolytemass.Text = (Math.Round(ElectrolyteMass * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packelectrolytecost.Text = (Math.Round(ElectrolyteCost * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packmembranemass.Text = (Math.Round(MembraneMass * NumCellsPerPack / 1000 * 100) / 100).ToString
        tb_packmembranecost.Text = (Math.Round(MembraneCost * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packframemass.Text = (Math.Round(FrameMass * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packframecost.Text = (Math.Round(FrameCost * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packadditionalmass.Text = (Math.Round(NumUD_AdditionalMass.Value * NumCellsPerPack / 1000 * 10) / 10).ToString
        tb_packadditionalcost.Text = (Math.Round(NumUD_AdditionalComponentCost.Value * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packfabricationcost.Text = (Math.Round(NumUD_FabricationCost.Value * NumCellsPerPack / 100000 * 100) / 100).ToString
        tb_packtotalmass.Text = FinalPackMass.ToString
        tb_packtotalcost.Text = FinalPackCost.ToString
        tb_packmass.Text = FinalPackMass.ToString
        tb_packvol.Text = FinalPackVolume.ToString
        tb_packpower.Text = FinalPackPower.ToString
        tb_packenergy.Text = FinalPackEnergy.ToString
        tb_packcost.Text = FinalPackCost.ToString

        ' Per-cell values are shown unconverted, in grams, rupees and cm³, rounded to whole
        ' numbers.
        tb_CellcurrentCollectorMass.Text = Math.Round(CurrentCollectorMass).ToString
        tb_cellcurrentcollectorcost.Text = Math.Round(CurrentCollectorCost).ToString
        tb_cellanodemass.Text = Math.Round(AnodeMass).ToString
        tb_cellanodecost.Text = Math.Round(AnodeCost).ToString
        tb_cellcathodemass.Text = Math.Round(CathodeMass).ToString
        tb_cellcathodecost.Text = Math.Round(CathodeCost).ToString
        tb_cellelectrolytemass.Text = Math.Round(ElectrolyteMass).ToString
        tb_cellelectrolytecost.Text = Math.Round(ElectrolyteCost).ToString
        tb_cellmembranemass.Text = Math.Round(MembraneMass).ToString
        tb_cellmembranecost.Text = Math.Round(MembraneCost).ToString
        tb_cellframemass.Text = Math.Round(FrameMass).ToString
        tb_cellframecost.Text = Math.Round(FrameCost).ToString
        tb_celladditionalmass.Text = Math.Round(NumUD_AdditionalMass.Value).ToString
        tb_celladditionalcost.Text = Math.Round(NumUD_AdditionalComponentCost.Value).ToString
        tb_cellfabricationcost.Text = Math.Round(NumUD_FabricationCost.Value).ToString
        tb_celltotalmass.Text = Math.Round(CellMass).ToString
        tb_celltotalcost.Text = Math.Round(CellCost).ToString
        tb_cellVolume.Text = Math.Round(CellVolume).ToString

        ' Unlike AnodeMassUtilized, this leaves out the self-corrosion factor, so the check uses
        ' the full utilized anode mass. Its moles per litre of the cell's electrolyte (cm3 / 1000)
        ' give the metal ion concentration in M.
        MetalIonConcentration = ((AnodeMass * (NumUD_Anode_Utilization_Efficiency.Value / 100)) / NumUD_AnodeAtomicWt.Value) / (ElectrolyteVolume / 1000)

        ' The warning only informs: results stay on screen and Save is still enabled below.
        If (MetalIonConcentration > NumUD_SaturationLimit.Value) Then
            WarningText = "Warning! Metal Ion Concentration at full discharge is " + (Math.Round(MetalIonConcentration * 100) / 100).ToString + " M" + vbCrLf
            WarningText = WarningText & "This is more than the saturation limit " + NumUD_SaturationLimit.Value.ToString + vbCrLf & "Precipitation will occur and Cycle Life will be poor"
            MessageBox.Show(WarningText, "Warning", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
        SaveToolStripMenuItem.Enabled = True

    End Sub

    Private Sub LoadToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles LoadToolStripMenuItem.Click
        OFD_1.Filter = "TXT Files (*.txt*)|*.txt"

        ' Cancelling the dialog leaves every control unchanged.
        If OFD_1.ShowDialog() = DialogResult.OK Then
            LoadFileName = OFD_1.FileName

        Else
            Return
        End If

        ' we read parameter name,parameter value to our arrays
        Try
            ' If opening fails, for example because the file is missing or locked, the method
            ' reports it and stops before any control is touched.
            objStreamReader = New StreamReader(LoadFileName)
        Catch ex As Exception
            MsgBox("Cannot open the file. Please ensure that the file EXISTS and is NOT IN USE", MsgBoxStyle.Critical, "MAB PACE - Error Message!")
            Return
        End Try

        Dim LineNo As Integer = 0
        While objStreamReader.Peek > -1
            temp_string = objStreamReader.ReadLine()
            temp_string_array = temp_string.Split(",")

            Try
                ReadParamName(LineNo) = temp_string_array(0)
            Catch ex As Exception
                MsgBox(" Problem in Line " + (LineNo + 1).ToString, MsgBoxStyle.Critical, "MAB PACE Error Message")
                objStreamReader.Close()
                Exit Sub

            End Try

            ' A line with no comma, or a value that fails to parse in the current culture, aborts
            ' the load. Values already read stay in the arrays, but no control is updated.
            If temp_string_array.Length < 2 OrElse Double.TryParse(temp_string_array(1), ReadParamValue(LineNo)) = False Then
                MsgBox(" Problem in Line " + (LineNo + 1).ToString, MsgBoxStyle.Critical, "MAB PACE Error Message")
                objStreamReader.Close()
                Exit Sub
            End If

            LineNo += 1
        End While
        objStreamReader.Close()

        ' Values are applied by line position, and the names are ignored. Only indices 0 to 35 and
        ' 73 to 75 are inputs; the other slots hold saved results, which are read but not applied.
        ' Slots past the end of a short file keep the values from an earlier load, or zero.
        NumUD_Power.Value = ReadParamValue(1)
        NumUD_Energy.Value = ReadParamValue(2)
        ' A value of 0 selects matching by power; any other value selects matching by energy.
        If ReadParamValue(3) = 0 Then
            RB_PackPower.Checked = True
        Else
            RB_PackEnergy.Checked = True
        End If
        NumUD_Width.Value = ReadParamValue(5)
        NumUD_Height.Value = ReadParamValue(6)
        NumUD_Anode_Thickness.Value = ReadParamValue(7)
        NumUD_Cathode_Thickness.Value = ReadParamValue(8)
        NumUD_Membrane_Thickness.Value = ReadParamValue(9)
        NumUD_ElectrolyteThickness.Value = ReadParamValue(10)
        NumUD_CurrentDensity.Value = ReadParamValue(11)
        NumUD_CellPotential.Value = ReadParamValue(12)
        NumUD_Anode_Utilization_Efficiency.Value = ReadParamValue(13)
        NumUD_Anode_SelfCorrosionLoss.Value = ReadParamValue(14)

        NumUD_SideFrameExtensionWidth.Value = ReadParamValue(15)
        NumUD_SideFrameExtensionHeight.Value = ReadParamValue(16)
        NumUD_EndPlateThickness.Value = ReadParamValue(17)
        NumUD_AdditionalMass.Value = ReadParamValue(18)
        NumUD_AdditionalVolume.Value = ReadParamValue(19)
        NumUD_AirGap.Value = ReadParamValue(20)

        NumUD_AnodeDensity.Value = ReadParamValue(21)
        NumUD_CathodeDensity.Value = ReadParamValue(22)
        NumUD_MembraneDensity.Value = ReadParamValue(23)
        NumUD_ElectrolyteDensity.Value = ReadParamValue(24)
        NumUD_FrameDensity.Value = ReadParamValue(25)
        NumUD_AnodeAtomicWt.Value = ReadParamValue(26)
        NumUD_NumElectrons.Value = ReadParamValue(27)
        NumUD_SaturationLimit.Value = ReadParamValue(28)

        NumUD_AnodeCostperkg.Value = ReadParamValue(29)
        NumUD_CathodeCostpercm2.Value = ReadParamValue(30)
        NumUD_MembraneCostpercm2.Value = ReadParamValue(31)
        NumUD_ElectrolyteCostperkg.Value = ReadParamValue(32)
        NumUD_FrameCostperkg.Value = ReadParamValue(33)
        NumUD_AdditionalComponentCost.Value = ReadParamValue(34)
        NumUD_FabricationCost.Value = ReadParamValue(35)

        NumUD_CurrentCollectorThickness.Value = ReadParamValue(73)
        NumUD_CurrentCollectorDensity.Value = ReadParamValue(74)
        NumUD_CurrentCollectorCostperkg.Value = ReadParamValue(75)

        ' The combo boxes are set last and their handlers are called directly, because assigning
        ' an unchanged SelectedIndex raises no event. A preset vehicle or anode index then
        ' overwrites the power, energy or material values just loaded. CInt rounds to the nearest
        ' integer, with halves going to even.
        CB_Vehicle.SelectedIndex = CInt(ReadParamValue(0))
        CB_Anode_Material.SelectedIndex = CInt(ReadParamValue(4))
        CB_Vehicle_SelectedIndexChanged(CB_Vehicle, EventArgs.Empty)
        CB_Anode_Material_SelectedIndexChanged(CB_Anode_Material, EventArgs.Empty)

    End Sub

    Private Sub SaveToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles SaveToolStripMenuItem.Click
        SFD_1.Filter = "TXT Files (*.txt*)|*.txt"
        ' WriteParamValueSub runs before the dialog opens, so the value array is filled even when
        ' the save is cancelled.
        WriteParamValueSub()
        If SFD_1.ShowDialog() = DialogResult.OK Then
            SaveFileName = SFD_1.FileName
        Else
            Return
        End If

        Try
            ObjStreamWriter = New StreamWriter(SaveFileName)
        Catch ex As Exception
            MsgBox("Cannot save to the file. Please ensure that you have write permission in the drive and that the file is NOT IN USE", MsgBoxStyle.Critical, "MAB PACE - Error Message!")
            Return
        End Try


        ' Writes all 80 slots in index order as "name,value", the layout that Load reads back by
        ' position.
        For i As Integer = 0 To 79
            temp_string = WriteParamName(i) + "," + WriteParamValue(i).ToString
            ObjStreamWriter.WriteLine(temp_string)
        Next
        ObjStreamWriter.Close()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Close()
    End Sub

    Private Sub HelpToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles HelpToolStripMenuItem1.Click
        Dim helpFileLocation As String
        ' The help PDF is looked for in the folder that ResourceFilePathPrefix was set to at
        ' startup.
        helpFileLocation = ResourceFilePathPrefix & "MAB_PACE_Help.pdf"
        Try
            Process.Start(helpFileLocation)
        Catch ex As Exception
            ' On failure, shows the exception text and then the path that was tried.
            MessageBox.Show("Problem in opening help file " & ex.ToString)
            MessageBox.Show(helpFileLocation)
        End Try
    End Sub

    Private Sub AboutMABCAPEToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutMABCAPEToolStripMenuItem.Click
        ' Shows the project's default instance of the about box without blocking the main form.
        My.Forms.AboutBoxMAB_PACE.Show()
    End Sub

    ''' <summary>
    ''' Fixes the name for each file slot. Each index here must match the value slots written by
    ''' Save and the indices Load applies, so moving an entry changes the file layout.
    ''' </summary>
    Private Sub WriteParamNameSub()
        WriteParamName(0) = "Vehicle"
        WriteParamName(1) = "PackPower(kW)"
        WriteParamName(2) = "PackEnergy(kWh)"
        WriteParamName(3) = "Match_Power_Energy"

        WriteParamName(4) = "AnodeMaterial"
        WriteParamName(5) = "Width(cm)"
        WriteParamName(6) = "Height(cm)"
        WriteParamName(7) = "ThicknessAnode(mm)"
        WriteParamName(8) = "ThicknessCathode(mm)"
        WriteParamName(9) = "ThicknessMembrane(mm)"
        WriteParamName(10) = "ThicknessElectrolyte(mm)"
        WriteParamName(11) = "CurrentDensity(mA/cm2)"
        WriteParamName(12) = "CellPotential(V)"
        WriteParamName(13) = "AnodeUtilizationEfficiency(%)"
        WriteParamName(14) = "AnodeSelfCorrosionRate(%)"

        WriteParamName(15) = "SideFrameExtensionWidth(mm)"
        WriteParamName(16) = "SideFrameExtensionHeight(mm)"
        WriteParamName(17) = "EndPlateThickness(mm)"
        WriteParamName(18) = "AdditionalComponentMass(g)"
        WriteParamName(19) = "AdditionalComponentVol(cm3)"
        WriteParamName(20) = "AirGapBetweenCells(mm)"

        WriteParamName(21) = "DensityAnode(g/cm3)"
        WriteParamName(22) = "DensityCathode(g/cm3)"
        WriteParamName(23) = "DensityMembrane(g/cm3)"
        WriteParamName(24) = "DensityElectrolyte(g/cm3)"
        WriteParamName(25) = "DensityFrame(g/cm3)"
        WriteParamName(26) = "AtomicWt(g/gmol)"
        WriteParamName(27) = "#electrons"
        WriteParamName(28) = "SaturationLimit(M)"

        WriteParamName(29) = "CostAnode(Rs/kg)"
        WriteParamName(30) = "CostCathode(Rs/cm2)"
        WriteParamName(31) = "CostMembrane(Rs/cm2)"
        WriteParamName(32) = "CostElectrolyte(Rs/kg)"
        WriteParamName(33) = "CostFrame(Rs/kg)"
        WriteParamName(34) = "AdditionalComponent(Rs/cell)"
        WriteParamName(35) = "FabricationCost(Rs/cell)"

        WriteParamName(36) = "TotalPackMass(kg)"
        WriteParamName(37) = "TotalPackVolume(lit)"
        WriteParamName(38) = "ActualPackPower(kW)"
        WriteParamName(39) = "ActualPackEnergy(kWh)"
        WriteParamName(40) = "PackCost(Rs.lakhs)"

        WriteParamName(41) = "#ofcellsinapack"
        WriteParamName(42) = "TotalAnodeMass(kg)"
        WriteParamName(43) = "TotalAnodeCost(Rs.lakhs)"
        WriteParamName(44) = "TotalCathodeMass(kg)"
        WriteParamName(45) = "TotalCathodeCost(Rs.lakhs)"
        WriteParamName(46) = "TotalMembraneMass(kg)"
        WriteParamName(47) = "TotalMembraneCost(Rs.lakhs)"
        WriteParamName(48) = "TotalElectrolyteMass(kg)"
        WriteParamName(49) = "TotalElectrolyteCost(Rs.lakhs)"
        WriteParamName(50) = "TotalFrameMass(kg)"
        WriteParamName(51) = "TotalFrameCost(Rs.lakhs)"
        WriteParamName(52) = "TotalAdditionalMass(kg)"
        WriteParamName(53) = "TotalAdditionalCost(Rs.lakhs)"
        WriteParamName(54) = "TotalFabricationCost(Rs.lakhs)"
        WriteParamName(55) = "TotalMass(kg)"
        WriteParamName(56) = "TotalCost(Rs.lakhs)"

        WriteParamName(57) = "CellAnodeMass(kg)"
        WriteParamName(58) = "CellAnodeCost(Rs.lakhs)"
        WriteParamName(59) = "CellCathodeMass(kg)"
        WriteParamName(60) = "CellCathodeCost(Rs.lakhs)"
        WriteParamName(61) = "CellMembraneMass(kg)"
        WriteParamName(62) = "CellMembraneCost(Rs.lakhs)"
        WriteParamName(63) = "CellElectrolyteMass(kg)"
        WriteParamName(64) = "CellElectrolyteCost(Rs.lakhs)"
        WriteParamName(65) = "CellFrameMass(kg)"
        WriteParamName(66) = "CellFrameCost(Rs.lakhs)"
        WriteParamName(67) = "CellAdditionalMass(kg)"
        WriteParamName(68) = "CellAdditionalCost(Rs.lakhs)"
        WriteParamName(69) = "CellFabricationCost(Rs.lakhs)"
        WriteParamName(70) = "CellMass(kg)"
        WriteParamName(71) = "CellCost(Rs.lakhs)"
        WriteParamName(72) = "CellVolume(cm3)"

        WriteParamName(73) = "CurrentCollectorThickness(mm)"
        WriteParamName(74) = "DensityCurrentCollector(g/cm3)"
        WriteParamName(75) = "CostCurrentCollector(Rs/kg)"
        WriteParamName(76) = "TotalCurrentCollectorMass(kg)"
        WriteParamName(77) = "TotalCurrentCollectorCost(Rs. lakhs)"
        WriteParamName(78) = "CellCurrentCollectorMass(kg)"
        WriteParamName(79) = "CellCurrentCollectorCost(Rs)"

    End Sub

End Class
