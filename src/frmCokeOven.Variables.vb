' Shared state for the coke-oven form lives here as fields, including device parameter arrays,
' serial command strings, a serial port, graph point lists and chart titles, along with the form's
' constructor and disposal. The Object arrays are declared with an upper bound of 1, so each holds
' two slots (indices 0 and 1). Each ArrayList and List field starts empty.
Imports System.IO.Ports
Imports System.Threading
Imports System.ComponentModel
Imports ZedGraph

Partial Public Class frmCokeOven
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

#Region "Variables Declaration"

    ''' <summary>
    ''' Every array on this line has an upper bound of 1, giving two Object elements each.
    ''' </summary>
    Dim DevNameArray(1), WDArray(1), WDArray2(1), SpotSizeArray(1), SpotSizeArray2(1), ApartureArray(1), LaserArray(1), OutputArray1(1), CommTypeArray(1), SWVerArray(1), SensTypeArray(1), SerialNoArray(1) As Object
    ''' <summary>
    ''' With "As New" on a multi-name Dim, each name gets its own separate ArrayList instance, so
    ''' these lists never share contents.
    ''' </summary>
    Dim AddressArrayList, ConnectedAddArrayList, SClr_Tau_Array, TClr_Tau_Array, Therm_Tau_Array As New ArrayList
    Dim Flag_PortErr_PyrometerErrCode As Boolean = False
    Dim PortExpCd As Integer = 0
    ''' <summary>
    ''' The four PortExpCd_ strings have identical text, so whichever one is shown, the user sees
    ''' the same message.
    ''' </summary>
    Dim PortExpCd_1 As String = "Could not open the COM port.  Most likely it is already in use, has been removed, or is unavailable."
    Dim PortExpCd_2 As String = "Could not open the COM port.  Most likely it is already in use, has been removed, or is unavailable."
    Dim PortExpCd_3 As String = "Could not open the COM port.  Most likely it is already in use, has been removed, or is unavailable."
    Dim PortExpCd_4 As String = "Could not open the COM port.  Most likely it is already in use, has been removed, or is unavailable."
    Dim MsgLowEnergy As String = "Too Low Energy!"
    Dim MsgErr As String = "Err"

    Dim IntTempArray(1) As Object
    Dim Objectarrays(1), DevList_Arrays(1), Temp_ObjArray(1) As Object

    ' Below variables will store the data/parameters sequence which stored in the data sheets(excel sheets)

    Dim keepLoopAlive As Boolean = True             ' This alive for loop/thread has been executed
    Dim LineAdd_Array, BBDed_Array, MovAvg_Array, Unit_Array, ClrFlag_Array, Emiss_Array, EmissSlope_Array, SensType_Array, Temp_Array, FBght_Array, SBght_Array, IntTemp_Array As New ArrayList
    Dim T_Max_Array, T_Min_Array, TA_Min_Array, TA_Max_Array, TBr_Min_Array, Tau_Array, Sigma_Array, AllowedDiff_Array, tCL_Array, tcl_Array_PyroValue As New ArrayList
    Dim Peak_Array, PTotSamples_Array, PAvgNo_Array, PDelayNo_Array, PSType_Array, PHoldValue_Array, Lamda1_Array, Lamda2_Array, Coeff1_Array, Coeff2_Array As New ArrayList
    Dim Laser_Array, Output_Array, CommType_Array, WD_Array, DevName_Array, SpotSize_Array As New ArrayList

    ' For the purpose to convert from degree-C to degree-F
    Dim deg As String = "°"
    Dim Unit_C As String = "C"
    Dim Unit_F As String = "F"
    Dim Flag_Read As Boolean = False

    Dim T_Min_MaxArray(1), TA_MinArray(1), TA_MaxArray(1), TBr_MinArray(1), TauArray(1), SigmaArray(1), AllowedDiffArray(1), LineAddArray(1), UnitArray(1), MovAvgArray(1), BBDedArray(1), ClrFlagArray(1), tCLArray(1), tCLArray1(1), tCLArray2(1), tCLArray3(1), tCLArray4(1), tCLArray5(1), tCLArray6(1), PeakArray(1), PTotSamplesArray(1), PAvgNoArray(1), PDelayNoArray(1), PSTypeArray(1), PHoldValueArray(1), EmissArray(1), EmissSlopeArray(1), CalEmissArray(1), lblEmissArray(1), Lamda1Array(1), Lamda2Array(1), Coeff1Array(1), Coeff2Array(1) As Object
    Dim Model_Array, SerialNo_Array, SWVer_Array, NoOfEvents_Array As New ArrayList

    ''' <summary>
    ''' The port starts on Com1 at 9600 baud with 8 data bits, no parity and one stop bit.
    ''' WithEvents lets this form's handlers attach to its events through Handles clauses. These
    ''' constructor settings stay in force until code changes them, even though the BaudRate field
    ''' below holds 19200.
    ''' </summary>
    Dim WithEvents spMeter As New System.IO.Ports.SerialPort("Com1", 9600, Parity.None, 8, StopBits.One)

    Dim list, list1 As New List(Of String)
    ''' <summary>
    ''' These axis titles pair with the Unit_C and Unit_F letters, so the chart's Y label can follow
    ''' the selected temperature unit.
    ''' </summary>
    Dim Zg1_GraphYTile_C As String = "Temperature/°C"
    Dim Offline_GraphYTile_C As String = "Temperature/°C"
    Dim Zg1_GraphYTile_F As String = "Temperature/°F"
    Dim Offline_GraphYTile_F As String = "Temperature/°F"
    Dim color1() As Integer = {212, 231, 237}
    Dim color2() As Integer = {68, 114, 148}
    Dim color3() As Integer = {143, 188, 219}
    Dim color4() As Integer = {212, 231, 237}
    Dim Items As String = "01"
    Dim cmd_ReadSrNo As String = "RD140001"
    Dim cmd_ReadLineAddress As String = "RD020001"
    ''' <summary>
    ''' In the segment strings, the first two hex digits give the segment number and the last two
    ''' give the item. For example, "1E00" is 0x1E = 30, and "1D01"/"1D02" are items 2 and 3 of
    ''' segment 0x1D = 29.
    ''' </summary>
    Dim cmd_ReadSegment0_HeadTemp As String = "0007" 'Head Temperature
    Dim cmd_ReadSegment0_IntenalTemp As String = "0006" 'Internal Temperature
    Dim cmd_ReadSegment0 As String = "0000"
    Dim cmd_ReadSegment1 As String = "0100"
    Dim cmd_ReadSegment2 As String = "0200"
    Dim cmd_ReadSegment3 As String = "0303"
    Dim cmd_ReadSegment30 As String = "1E00"
    Dim cmd_Segment4 As String = "0400"
    Dim cmd_Segment9 As String = "0900"
    Dim cmd_ReadSegment31 As String = "1F"
    ''' <summary>
    ''' Unlike the bare segment codes, the RD-prefixed strings are complete read commands. Here 0x0E
    ''' = 14 comes after "RD" and before a four-digit suffix.
    ''' </summary>
    Dim cmd_ReadSegment14 As String = "RD0E0001"
    Dim cmd_Segment15_1 As String = "0F01" 'Power save mode
    Dim cmd_Segment15_2 As String = "0F03" 'L#2 send active
    Dim cmd_ReadSegment19 As String = "RD130002"
    Dim cmd_Segment14 As String = "0E00"
    Dim cmd_ReadSegment30_1 As String = "1E01"
    Dim cmd_Segment20 As String = "1400"
    Dim cmd_Segment19 As String = "1300"
    Dim cmd_Segment29 As String = "1D00"
    Dim cmd_Segment29_item2 As String = "1D01"
    Dim cmd_Segment29_item3 As String = "1D02"
    Dim CokeSide_Temp_Array As New ArrayList
    Dim CokeSide_Time_Array As New ArrayList
    Dim McSide_Temp_Array As New ArrayList
    Dim McSide_Time_Array As New ArrayList
    Dim RampSide_Time_Array As New ArrayList
    Dim RampSide_Temp_Array As New ArrayList
    Dim chSel = ""
    Dim NoOfEvents_Machine As New ArrayList
    Dim NoOfEvents_Coke As New ArrayList
    Dim NoOfEvents_Ramp As New ArrayList
    Dim dt As New DataTable()
    Dim readTempArray As New ArrayList
    Dim readTempArrayOdd As New ArrayList
    Dim readTempArrayGraph As New ArrayList
    Dim WriteSucessful As Boolean = False
    Dim RecdValWoHex As Boolean = False
    Dim ReadSixByte As Boolean = False
    Dim ReadTenBytes As Boolean = False
    Dim start As Integer = 6
    Dim INCRT As Integer = 4
    Dim Data_Array As New ArrayList
    Dim BaudRate As Integer = 19200
    Dim DeviceAdd As String = "01"
    ''' <summary>
    ''' Each of these three ZedGraph point lists is a separate instance, ready to back its own curve
    ''' on the zg1 chart.
    ''' </summary>
    Dim zg1_list1 As New ZedGraph.PointPairList
    Dim zg1_list2 As New ZedGraph.PointPairList
    Dim zg1_list3 As New ZedGraph.PointPairList
    Dim seq As String = ""
    ''' <summary>
    ''' An upper bound of 2 gives three string elements.
    ''' </summary>
    Dim myArray(2) As String
    ''' <summary>
    ''' Unlike the other fields, CompID is Public, so code outside this form can read or change it.
    ''' </summary>
    Public CompID As String = "AST"
    Dim ModelArray(1) As Object
    Dim Pyrometer_TCL As New ArrayList

#End Region

    ''' <summary>
    ''' InitializeComponent must run before any designer-created control is touched, because it is
    ''' what creates and lays out those controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Because of the Finally block, the base Form disposal still runs even if disposing the
        ' components container throws.
        Try
            ' The container is only disposed on an explicit Dispose call, not during finalization,
            ' and only when the designer actually created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
