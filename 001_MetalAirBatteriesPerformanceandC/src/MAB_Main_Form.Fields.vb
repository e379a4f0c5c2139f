<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MAB_Main_Form
#Region "Declarations And Variables"

    ' *************************************************************
    ' **********************DECLARATIONS AND VARIABLES*************
    ' *************************************************************

    ' Storing the battery/cell cost of different components

    Dim VehicleType As Integer

    ''' <summary>
    ''' Integer fields start at 0 and Double fields start at 0.0. A value read before any
    ''' calculation assigns it looks like a real zero, not an error.
    ''' </summary>
    Dim AnodeMaterial As Integer

    ''' <summary>
    ''' Every field in this region keeps its value between calculations. A step that skips assigning
    ''' one leaves the result from the previous run in place.
    ''' </summary>
    Dim AnodeOneSideArea As Double
    ''' <summary>
    ''' FrameOuterArea and FrameActualArea are kept as separate fields. Code that takes a difference
    ''' or ratio between them depends on both being set in the same calculation.
    ''' </summary>
    Dim FrameOuterArea As Double
    Dim FrameActualArea As Double
    Dim SideFrameThickness As Double
    Dim EndPlateThickness As Double
    Dim CurrentCollectorCost As Double
    Dim AnodeCost As Double
    Dim CathodeCost As Double
    Dim ElectrolyteCost As Double
    Dim MembraneCost As Double
    Dim FrameCost As Double

    ' Storing individual masses

    Dim CurrentCollectorMass As Double
    ''' <summary>
    ''' The masses in this region are per cell. Pack figures come from multiplying them by
    ''' NumCellsPerPack, so a stale cell mass carries straight into every pack total.
    ''' </summary>
    Dim AnodeMass As Double
    Dim CathodeMass As Double
    Dim ElectrolyteMass As Double
    Dim MembraneMass As Double
    Dim FrameMass As Double

    ' Resource files

    Dim ResourceFilePathPrefix As String
    Dim LoadFileName As String
    Dim SaveFileName As String
    ''' <summary>
    ''' As fields, these streams are not disposed when a method ends. The underlying file stays open
    ''' until Close or Dispose is called on the reader or writer.
    ''' </summary>
    Dim objStreamReader As IO.StreamReader
    Dim ObjStreamWriter As IO.StreamWriter
    ''' <summary>
    ''' These are scratch fields shared by every method of the form. Any method that uses them
    ''' overwrites whatever another method left there.
    ''' </summary>
    Dim temp_string As String
    Dim temp_string_array() As String

    'Energy storage system specifications (per cell)
    Dim CurrentCollectorVolume As Double
    Dim AnodeVolume As Double
    Dim CathodeVolume As Double
    Dim ElectrolyteVolume As Double
    Dim MembraneVolume As Double
    Dim FrameVolume As Double
    Dim SideFrameVolume As Double
    Dim EndPlateVolume As Double

    ''' <summary>
    ''' Double division by zero does not throw. A zero dimension or count here turns later ratios
    ''' into Infinity or NaN, and those values pass silently into the results.
    ''' </summary>
    Dim CellWidth As Double
    Dim CellHeight As Double
    Dim CellThickness As Double
    Dim CellVolume As Double
    Dim CellMass As Double
    Dim CellCost As Double
    Dim CellCurrent As Double
    Dim CellPower As Double
    Dim CellCapacity As Double
    Dim CellEnergy As Double
    Dim AnodeMassUtilized As Double
    Dim AnodeMolesUtilized As Double

    'Energy storage system specifications (per pack)

    Dim VolumetricPowerDensity As Double
    Dim GravimetricPowerDensity As Double
    Dim VolumetricEnergyDensity As Double
    Dim GravimetricEnergyDensity As Double
    ''' <summary>
    ''' This is a Double, not an Integer, so it can hold a fractional cell count. Any rounding to
    ''' whole cells has to be done explicitly wherever it is assigned.
    ''' </summary>
    Dim NumCellsPerPack As Double
    Dim FinalPackMass As Double
    Dim FinalPackVolume As Double
    Dim FinalPackPower As Double
    Dim FinalPackEnergy As Double
    Dim FinalPackCost As Double
    Dim SideFrameHeight As Double
    Dim SideFrameWidth As Double

    ''' <summary>
    ''' These counts are Integers. In an expression with a Double they are widened to Double, so the
    ''' result is not truncated.
    ''' </summary>
    Dim NumCathodes As Integer
    Dim NumMembranes As Integer
    Dim NumElectrolyte As Integer
    Dim NumEndPlates As Integer


    ''' <summary>
    ''' The metal ion concentration at full discharge, in M. It persists across runs like the other
    ''' fields; each calculation assigns it anew.
    ''' </summary>
    Dim MetalIonConcentration As Double

    ''' <summary>
    ''' WarningText starts as Nothing. Appending to it with &amp; treats Nothing as an empty string,
    ''' but calling a member such as Length before assignment throws.
    ''' </summary>
    Dim WarningText As String

#End Region

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

End Class
