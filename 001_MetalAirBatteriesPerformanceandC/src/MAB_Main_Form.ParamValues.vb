Partial Public Class MAB_Main_Form
    ''' <summary>
    ''' Copies the form's inputs and computed results into WriteParamValue in a fixed order, slots 0
    ''' to 79, so the array needs at least 80 elements. The index is the only link between a slot
    ''' and its control, so moving or inserting a line changes what every later slot holds.
    ''' </summary>
    Private Sub WriteParamValueSub()
        ' SelectedIndex is -1 when no vehicle is chosen, so slot 0 can hold -1.
        WriteParamValue(0) = CB_Vehicle.SelectedIndex
        ' NumericUpDown.Value is a Decimal and is already limited to the control's own Minimum and
        ' Maximum.
        WriteParamValue(1) = NumUD_Power.Value
        WriteParamValue(2) = NumUD_Energy.Value
        ' Slot 3 records the sizing mode as a flag: 0 when pack power is checked, and 1 in every
        ' other case, including when neither button is checked.
        If RB_PackPower.Checked = True Then
            WriteParamValue(3) = 0
        Else
            WriteParamValue(3) = 1
        End If
        WriteParamValue(4) = CB_Anode_Material.SelectedIndex
        WriteParamValue(5) = NumUD_Width.Value
        WriteParamValue(6) = NumUD_Height.Value
        WriteParamValue(7) = NumUD_Anode_Thickness.Value
        WriteParamValue(8) = NumUD_Cathode_Thickness.Value
        WriteParamValue(9) = NumUD_Membrane_Thickness.Value
        WriteParamValue(10) = NumUD_ElectrolyteThickness.Value
        WriteParamValue(11) = NumUD_CurrentDensity.Value
        WriteParamValue(12) = NumUD_CellPotential.Value
        WriteParamValue(13) = NumUD_Anode_Utilization_Efficiency.Value
        WriteParamValue(14) = NumUD_Anode_SelfCorrosionLoss.Value
        WriteParamValue(15) = NumUD_SideFrameExtensionWidth.Value
        WriteParamValue(16) = NumUD_SideFrameExtensionHeight.Value
        WriteParamValue(17) = NumUD_EndPlateThickness.Value
        WriteParamValue(18) = NumUD_AdditionalMass.Value
        WriteParamValue(19) = NumUD_AdditionalVolume.Value
        WriteParamValue(20) = NumUD_AirGap.Value
        WriteParamValue(21) = NumUD_AnodeDensity.Value
        WriteParamValue(22) = NumUD_CathodeDensity.Value
        WriteParamValue(23) = NumUD_MembraneDensity.Value
        WriteParamValue(24) = NumUD_ElectrolyteDensity.Value
        WriteParamValue(25) = NumUD_FrameDensity.Value
        WriteParamValue(26) = NumUD_AnodeAtomicWt.Value
        WriteParamValue(27) = NumUD_NumElectrons.Value
        ' From here the values are parsed from result text boxes with CDbl, which uses the current
        ' culture and throws InvalidCastException on empty or non-numeric text. The calculation
        ' therefore has to have filled these boxes before this runs.
        WriteParamValue(28) = NumUD_SaturationLimit.Value
        WriteParamValue(29) = NumUD_AnodeCostperkg.Value
        WriteParamValue(30) = NumUD_CathodeCostpercm2.Value
        WriteParamValue(31) = NumUD_MembraneCostpercm2.Value
        WriteParamValue(32) = NumUD_ElectrolyteCostperkg.Value
        WriteParamValue(33) = NumUD_FrameCostperkg.Value
        WriteParamValue(34) = NumUD_AdditionalComponentCost.Value
        WriteParamValue(35) = NumUD_FabricationCost.Value
        ' Slots 36 to 54 hold pack-level totals followed by a mass and cost pair for each pack
        ' component.
        WriteParamValue(36) = CDbl(tb_packmass.Text)
        WriteParamValue(37) = CDbl(tb_packvol.Text)
        WriteParamValue(38) = CDbl(tb_packpower.Text)
        WriteParamValue(39) = CDbl(tb_packenergy.Text)
        WriteParamValue(40) = CDbl(tb_packcost.Text)
        WriteParamValue(41) = CDbl(tb_numcellsinpack.Text)
        WriteParamValue(42) = CDbl(tb_packanodemass.Text)
        WriteParamValue(43) = CDbl(tb_packanodecost.Text)
        WriteParamValue(44) = CDbl(tb_packcathodemass.Text)
        WriteParamValue(45) = CDbl(tb_packcathodecost.Text)
        WriteParamValue(46) = CDbl(tb_packmembranemass.Text)
        WriteParamValue(47) = CDbl(tb_packmembranecost.Text)
        WriteParamValue(48) = CDbl(tb_packelectrolytemass.Text)
        WriteParamValue(49) = CDbl(tb_packelectrolytecost.Text)
        WriteParamValue(50) = CDbl(tb_packframemass.Text)
        WriteParamValue(51) = CDbl(tb_packframecost.Text)
        WriteParamValue(52) = CDbl(tb_packadditionalmass.Text)
        WriteParamValue(53) = CDbl(tb_packadditionalcost.Text)
        WriteParamValue(54) = CDbl(tb_packfabricationcost.Text)
        ' Slots 55 and 56 read the same boxes as slots 36 and 40, so they always equal pack mass
        ' and pack cost.
        WriteParamValue(55) = CDbl(tb_packmass.Text)
        WriteParamValue(56) = CDbl(tb_packcost.Text)
        ' Slots 57 to 72 repeat the mass and cost breakdown for a single cell, ending with total
        ' mass, total cost and volume.
        WriteParamValue(57) = CDbl(tb_cellanodemass.Text)
        WriteParamValue(58) = CDbl(tb_cellanodecost.Text)
        WriteParamValue(59) = CDbl(tb_cellcathodemass.Text)
        WriteParamValue(60) = CDbl(tb_cellcathodecost.Text)
        WriteParamValue(61) = CDbl(tb_cellmembranemass.Text)
        WriteParamValue(62) = CDbl(tb_cellmembranecost.Text)
        WriteParamValue(63) = CDbl(tb_cellelectrolytemass.Text)
        WriteParamValue(64) = CDbl(tb_cellelectrolytecost.Text)
        WriteParamValue(65) = CDbl(tb_cellframemass.Text)
        WriteParamValue(66) = CDbl(tb_cellframecost.Text)
        WriteParamValue(67) = CDbl(tb_celladditionalmass.Text)
        WriteParamValue(68) = CDbl(tb_celladditionalcost.Text)
        WriteParamValue(69) = CDbl(tb_cellfabricationcost.Text)
        WriteParamValue(70) = CDbl(tb_celltotalmass.Text)
        WriteParamValue(71) = CDbl(tb_celltotalcost.Text)
        WriteParamValue(72) = CDbl(tb_cellVolume.Text)
        ' Current collector inputs and results come after cell volume instead of with the other
        ' materials, so their slots are 73 to 79.
        WriteParamValue(73) = NumUD_CurrentCollectorThickness.Value
        WriteParamValue(74) = NumUD_CurrentCollectorDensity.Value
        WriteParamValue(75) = NumUD_CurrentCollectorCostperkg.Value
        WriteParamValue(76) = CDbl(tb_packcurrentcollectormass.Text)
        WriteParamValue(77) = CDbl(tb_packcurrentcollectorcost.Text)
        WriteParamValue(78) = CDbl(tb_CellcurrentCollectorMass.Text)
        WriteParamValue(79) = CDbl(tb_cellcurrentcollectorcost.Text)
    End Sub

    ''' <summary>
    ''' The attribute makes the debugger step over this method.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Owned components are released only on an explicit dispose (disposing True) and only
            ' if the container was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Finally makes the base form release its resources even if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
