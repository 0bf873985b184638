' Declares the state held by the main window: the flap coefficient grids and their graph controls,
' the simulator directory paths, the entity and aircraft data tables, the text lines of a loaded
' flight-model file with index arrays into it, the parsed model tables, and the drawing resources
' for graphs. Only fields are declared, so each starts at its language default (numbers at zero,
' Booleans at False, strings and arrays at Nothing) until assigned. The pens, the graph windows
' and the Limiters grid are the only members created when the form is constructed, through field
' initializers.
Imports System.IO
Imports System.Math
Imports F4Utils
Imports F4Utils.Terrain
Imports F4Utils.Terrain.Helper

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class fclsMain
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declared WithEvents, so any Handles clause naming one of these controls follows whichever
    ''' instance is in the field; assigning a new control detaches the handlers from the old one.
    ''' </summary>
    Friend WithEvents lblFlapNrAlpha As System.Windows.Forms.Label
    Friend WithEvents dgvFlapCd As System.Windows.Forms.DataGridView
    Friend WithEvents dgvFlapCl As System.Windows.Forms.DataGridView
    Friend WithEvents lblFlapFlapCdGraphInfo As System.Windows.Forms.Label
    Friend WithEvents picFlapCd As System.Windows.Forms.PictureBox
    Friend WithEvents lblFlapClGraphInfo As System.Windows.Forms.Label
    Friend WithEvents picFlapCl As System.Windows.Forms.PictureBox
    Friend WithEvents btnSavePicFlapCD As System.Windows.Forms.Button
    Friend WithEvents btnSavePicFlapCL As System.Windows.Forms.Button
    Friend WithEvents lblFlapCD As System.Windows.Forms.Label
    Friend WithEvents lblFlapCL As System.Windows.Forms.Label

#Region "Main variable declaration"

    Private L As F4Utils.CampLib
    Public ProgramPath As String
    Public SetupFileName As String

    Private strLastFile As String

    'True while loading the file
    Public Loading As Boolean
    ''' <summary>
    ''' Integer, so it reads 0 until set.
    ''' </summary>
    Private BmsVersion As Integer

    Public blnFalconFound As Boolean
    Public eMail As String
    Public RegKey As String
    ''' <summary>
    ''' Directory paths are plain strings and stay Nothing until assigned, so joining one with
    ''' Path.Combine before it is set throws ArgumentNullException.
    ''' </summary>
    Public strFalconDir As String
    Public campaigndir As String
    Public terraindir As String
    Public artdir As String
    Public moviedir As String
    Public objectdir As String
    Public sounddir As String
    Public acdatadir As String


    Private LoadErrorText As String

    'Datatables
    Public classTableEntries() As F4Utils.F4Structs.Falcon4EntityClassType
    Public SimACDefEntries() As F4Utils.F4Structs.SimACDefType
    Public DirtyDataEntries() As F4Utils.F4Structs.DirtyDataClassType
    Public FeatureEntryDataTable() As F4Utils.F4Structs.FeatureEntry
    Public FeatureDataEntries() As F4Utils.F4Structs.FeatureClassDataType
    Public WeaponListDataTable() As F4Utils.F4Structs.WeaponListDataType
    Public IRSTDataTable() As F4Utils.F4Structs.IRDataType
    ''' <summary>
    ''' HDRTable is the only entry here held as a single value rather than an array.
    ''' </summary>
    Public HDRTable As F4Utils.F4Structs.HDR
    Public ObjectDataEntries() As F4Utils.F4Structs.ObjClassDataType
    Public RadarDataTable() As F4Utils.F4Structs.RadarDataType
    Public PtHeaderDataEntries() As F4Utils.F4Structs.PtHeaderDataType
    Public RocketDataTable() As F4Utils.F4Structs.RocketClassDataType
    Public RwrDataTable() As F4Utils.F4Structs.RwrDataType
    Public SimWeaponDataEntries() As F4Utils.F4Structs.SimWeaponDataType
    Public SquadronStoresDataTable() As F4Utils.F4Structs.SquadronStoresDataType
    Public VehicleDataEntries() As F4Utils.F4Structs.VehicleClassDataType
    Public UnitDataEntries() As F4Utils.F4Structs.UnitClassDataType
    Public VisualDataTable() As F4Utils.F4Structs.VisualDataType
    Public WeaponDataEntries() As F4Utils.F4Structs.WeaponClassDataType

    Public arrHpGroups As String()
    Public blnSoundTable As Boolean
    Public arrAcList As String()

    ''' <summary>
    ''' A scalar index, separate from the idxAirframe array, so the two can hold unrelated values.
    ''' </summary>
    Private AirframeIdx As Integer
    Public SelAcft As Integer
    Public SelRad As Integer
    Public SelIR As Integer

    Public arrF4sndtbl As String()

    ''' <summary>
    ''' The line arrays are Nothing until filled; the idx arrays below are meant as positions into
    ''' such line arrays.
    ''' </summary>
    Private arrLines As String()
    Private arrAFMLines As String()
    Private arrCheck As String()
    Private arrNotIncudedAdditionals As String()

    Private arrImpAero As String() 'Importarray for change from original aerodata
    Private arrImpRoll As String() 'Importarray for change from original rolldata
    Private arrImpThrust As String() 'Importarray for change from original thrustdata

    'start/end of block in data file
    Private idxAirframe As Integer()

    Private idxMassGeo As Integer()
    Private idxAoaSideSlip As Integer()
    Private idxGear As Integer()
    Private idxPhysical As Integer()
    Private idxAerOpt As Integer()
    Private idxAero As Integer()
    Private idxWingMach As Integer()
    Private idxWingAlpha As Integer()
    Private idxWingCL As Integer()
    Private idxWingCD As Integer()
    Private idxWingCY As Integer()
    Private idxFlapMach As Integer()
    Private idxFlapAlpha As Integer()
    Private idxFlapCL As Integer()
    Private idxFlapCD As Integer()

    Private idxPropulsion As Integer()
    Private idxEngOpt As Integer()
    Private idxThrMach As Integer()
    Private idxThrAlt As Integer()
    Private idxThrA As Integer()
    Private idxThrAlpha As Integer()
    Private idxThr1 As Integer()
    Private idxThr2 As Integer()
    Private idxThr3 As Integer()
    Private idxFF1 As Integer()
    Private idxFF2 As Integer()
    Private idxFF3 As Integer()
    Private idxIdleThr As Integer()
    Private idxMilRpm As Integer()
    Private idxAbRpm As Integer()
    Private idxNozzle As Integer()
    Private idxArate As Integer()
    Private idxFunc66 As Integer()

    Private idxRollBreak As Integer()
    Private idxRollRate As Integer()

    Private idxLimiters As Integer()

    Private idxVapor As Integer()

    ''' <summary>
    ''' Unlike the start/end arrays above, this is a single Integer and so holds one position only.
    ''' </summary>
    Private idxAdditional As Integer

#End Region

#Region "Model variable declarations"

    'Aerodata
    Private WingNrMach As Integer
    ''' <summary>
    ''' The counts are plain Integers beside the breakpoint arrays; the language does not link them,
    ''' so a count and its array length can disagree unless both are set together.
    ''' </summary>
    Private WingNrAlpha As Integer
    Private WingMach As Single()
    Private WingAlpha As Single()
    ''' <summary>
    ''' Single fields default to 0, so a multiplier left unset turns any product with it into 0.
    ''' </summary>
    Private WingClMultiplier As Single
    Private WingCl As Single(,)
    Private WingCdMultiplier As Single
    Private WingCd As Single(,)
    Private WingCyMultiplier As Single
    Private CyBeta As Single(,)
    Private WingLift As Single(,) 'Calculations result between wing alpha and breakpoints

    'Toggle additional aero data settings by this bool
    Private blnHasAerOpt As Boolean
    Public AerOptAdvancedTEF As Boolean
    Public AerOptLefIncludedinCL As Boolean

    Private FlapNrMach As Integer
    Private FlapNrAlpha As Integer
    Private FlapMach As Single()
    Private FlapAlpha As Single()
    Private FlapCl As Single(,)
    Private FlapCd As Single(,)

    ''' <summary>
    ''' The advanced tables have three breakpoint arrays and counts, while AdvWingCl and AdvWingCd
    ''' are two-dimensional, so the Beta breakpoints do not index either table directly.
    ''' </summary>
    Private AdvWingNrMach As Integer
    Private AdvWingNrAlpha As Integer
    Private AdvWingNrBeta As Integer
    Private AdvWingMach As Single()
    Private AdvWingAlpha As Single()
    Private AdvWingBeta As Single()
    Private AdvWingClMultiplier As Single
    Private AdvWingCl As Single(,)
    Private AdvWingCdMultiplier As Single
    Private AdvWingCd As Single(,)

    'Engine options
    Private blnHasEngOpt As Boolean
    ''' <summary>
    ''' These three flags default to False, as does blnHasEngOpt above them.
    ''' </summary>
    Private engOptFuelFlow As Boolean
    Private engOptAdvDynamics As Boolean
    Private engOptAdvThrust As Boolean

    'Thrust
    Public ThrustMultiplier As Single
    Public FuelFlowMultiplier As Single

    Public ThrustNrAlpha As Integer
    Public ThrustNrMach As Integer
    Public ThrustNrAlt As Integer
    Public ThrustAlpha As Single()
    Public ThrustMach As Single()
    Public ThrustAlt As Single()
    Public ThrustAlphaData As Single(,)
    ''' <summary>
    ''' The thrust tables are Public and any code holding the form can read or replace them, while
    ''' the fuel-flow tables below are Private to the form.
    ''' </summary>
    Public Thrust1 As Single(,)
    Public Thrust2 As Single(,)
    Public Thrust3 As Single(,)
    Private FuelFlow1 As Single(,)
    Private FuelFlow2 As Single(,)
    Private FuelFlow3 As Single(,)

    ''' <summary>
    ''' The idle, military, afterburner and nozzle tables each carry their own Mach and altitude
    ''' breakpoints and counts, so their grids can differ in size from one another and from the
    ''' Thrust tables.
    ''' </summary>
    Private IdleThrNrMach As Integer
    Private IdleThrNrAlt As Integer
    Private IdleThrMach As Single()
    Private IdleThrAlt As Single()
    Private IdleThr As Single(,)
    Private MilThrNrMach As Integer
    Private MilThrNrAlt As Integer
    Private MilThrMach As Single()
    Private MilThrAlt As Single()
    Private MilThr As Single(,)
    Private ABThrNrMach As Integer
    Private ABThrNrAlt As Integer
    Private ABThrMach As Single()
    Private ABThrAlt As Single()
    Private ABThr As Single(,)
    Private NozzleNrMach As Integer
    Private NozzleNrAlt As Integer
    Private NozzleMach As Single()
    Private NozzleAlt As Single()
    Private Nozzle As Single(,)

    'Roll
    Private RateNrAlt As Integer
    ''' <summary>
    ''' Rate and P23 are one-dimensional, each paired with one altitude breakpoint array, whereas
    ''' Roll is two-dimensional with two breakpoint arrays.
    ''' </summary>
    Private RateAlt As Single()
    Private Rate As Single()

    Private P23NrAlt As Integer
    Private P23Alt As Single()
    Private P23 As Single()

    ''' <summary>
    ''' Defaults to 0 like the other multipliers, so an unset value yields 0 in any product.
    ''' </summary>
    Private RollRateMultiplier As Single
    Private RollNrAlpha As Integer
    Private RollNrQbar As Integer
    Private RollAlpha As Single()
    Private RollQbar As Single()
    Private Roll As Single(,)

    'Limiters
    Public LimiterNr As Integer
    ''' <summary>
    ''' VB bounds are upper indices, so this is 18 rows by 9 columns (indices 0 to 17 and 0 to 8),
    ''' allocated at construction with every cell Nothing; its size is fixed no matter what
    ''' LimiterNr holds.
    ''' </summary>
    Public Limiters(17, 8) As String
#End Region

#Region "Variable declarations for graphing"
    Private NrOfVapor As Integer

    ''' <summary>
    ''' Twenty-six pens, Pen_0 to Pen_25, each width 2 in a distinct color; Pen implements
    ''' IDisposable and holds a native GDI+ object.
    ''' </summary>
    Private Pen_0 As New Pen(Color.Red, 2)
    Private Pen_1 As New Pen(Color.Blue, 2)
    Private Pen_2 As New Pen(Color.Green, 2)
    Private Pen_3 As New Pen(Color.Orange, 2)
    Private Pen_4 As New Pen(Color.Magenta, 2)
    Private Pen_5 As New Pen(Color.DarkCyan, 2)
    Private Pen_6 As New Pen(Color.Brown, 2)
    Private Pen_7 As New Pen(Color.Purple, 2)
    Private Pen_8 As New Pen(Color.Olive, 2)
    Private Pen_9 As New Pen(Color.DeepPink, 2)
    Private Pen_10 As New Pen(Color.Navy, 2)
    Private Pen_11 As New Pen(Color.LimeGreen, 2)
    Private Pen_12 As New Pen(Color.Chocolate, 2)
    Private Pen_13 As New Pen(Color.DarkViolet, 2)
    Private Pen_14 As New Pen(Color.Teal, 2)
    Private Pen_15 As New Pen(Color.DarkGoldenrod, 2)
    Private Pen_16 As New Pen(Color.Crimson, 2)
    Private Pen_17 As New Pen(Color.DodgerBlue, 2)
    Private Pen_18 As New Pen(Color.SeaGreen, 2)
    Private Pen_19 As New Pen(Color.OrangeRed, 2)
    Private Pen_20 As New Pen(Color.MediumPurple, 2)
    Private Pen_21 As New Pen(Color.SaddleBrown, 2)
    Private Pen_22 As New Pen(Color.DarkKhaki, 2)
    Private Pen_23 As New Pen(Color.HotPink, 2)
    Private Pen_24 As New Pen(Color.SteelBlue, 2)
    Private Pen_25 As New Pen(Color.YellowGreen, 2)
    ''' <summary>
    ''' No width is given, so BlackPen draws at the default width of 1.
    ''' </summary>
    Private BlackPen As New Pen(Color.Black)
    ''' <summary>
    ''' The object initializer sets DashStyle right after construction, so GrayPen draws dotted
    ''' lines at width 1.
    ''' </summary>
    Private GrayPen As New Pen(Color.Gray) With {.DashStyle = Drawing2D.DashStyle.Dot}
    Private blnCLFineGrid As Boolean
    ''' <summary>
    ''' Friend rather than Private, so code elsewhere in the assembly can read or set it, unlike
    ''' blnCLFineGrid.
    ''' </summary>
    Friend blnThrFineGrid As Boolean

    ''' <summary>
    ''' Each graph window is created once with the form. Its Close button only hides it, so the
    ''' same window is shown again on the next click.
    ''' </summary>
    Public objGraphCL As New fclsGraph
    Public objGraphCd As New fclsGraph
    Public objGraphClCd As New fclsGraph
    Public objGraphCy As New fclsGraph
    Public objGraphLift As New fclsGraph
    Public objGraphFlapCL As New fclsGraph
    Public objGraphFlapCd As New fclsGraph
    Public objGraphThr1 As New fclsGraph
    Public objGraphThr2 As New fclsGraph
    Public objGraphThr3 As New fclsGraph
    Public objGraphFF1 As New fclsGraph
    Public objGraphFF2 As New fclsGraph
    Public objGraphFF3 As New fclsGraph
    Public objGraphRoll As New fclsGraph
#End Region

#Region "Combobox declaration for adv aerodynamic"
    ''' <summary>
    ''' Each array is Nothing until filled, so binding one as a list source or indexing it before
    ''' then fails.
    ''' </summary>
    Private strTypeAC As String()
    Private strIsComplex As String()

    Private strhasTef As String()
    Private strtefNStages As String()
    Private strtefTakeoff As String()
    Private strtefMaxAngle As String()
    Private strtefCLFactor As String()
    Private strtefCDFactor As String()
    Private strtefRate As String()

#End Region


End Class
