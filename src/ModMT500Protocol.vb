' Holds the shared state and helper routines for serial talk with up to three devices: port names,
' connection flags, per-device reading strings, texts for status codes, alloy and device file
' names, and working strings for building and parsing messages. Everything is public module state,
' so any form can read and overwrite it, and values last until reassigned. The helpers turn hex
' digit text into numbers and back, build a number from a two-character hex checksum, free memory,
' and wait by spinning a loop.
Imports System.IO.Ports
Module ModMT500Protocol

    Public ComPortNumber As String
    Public ComPortNumber2 As String
    Public ComPortNumber3 As String

    Public strSeprate1 As String
    Public strSeprate2 As String
    Public strSeprate3 As String

    Public GlobalLineAddress As String = ""
    Public DeviceConnected As Boolean = False
    Public DeviceConnected2 As Boolean = False
    Public DeviceConnected3 As Boolean = False

    Public PyroTemp_Dev1, PyroTemp_Dev2, PyroTemp_Dev3 As String
    Public CalEmiss_Dev1, CalEmiss_Dev2, CalEmiss_Dev3 As String
    Public PyroIntTemp_Dev1, PyroIntTemp_Dev2, PyroIntTemp_Dev3 As String
    Public FBght_Dev1, FBght_Dev2, FBght_Dev3 As String
    Public SBght_Dev1, SBght_Dev2, SBght_Dev3 As String
    Public HeadTemp_Dev1, HeadTemp_Dev2, HeadTemp_Dev3 As String
    ''' <summary>
    ''' Numeric status code; the message strings below are numbered 0 to 14 to match it.
    ''' </summary>
    Public strStatusCd As Double
    Public strStatusCd_0 As String = "No Error"
    Public strStatusCd_1 As String = "Signal is lower than sensor sensitivity"
    Public strStatusCd_2 As String = "Out of range due to T brightness minimum"
    Public strStatusCd_3 As String = "Big difference between brightness"
    Public strStatusCd_4 As String = "Amplifier in saturation"
    Public strStatusCd_5 As String = "Amplifier can’t setup stable gain"
    Public strStatusCd_6 As String = "Sharp brightness jump"
    Public strStatusCd_7 As String = "Non stable object measurement"
    Public strStatusCd_8 As String = "No model number"
    Public strStatusCd_9 As String = "Device not calibrated "
    Public strStatusCd_10 As String = "Gain factor test not done"
    Public strStatusCd_11 As String = "Internal temperature warning"
    Public strStatusCd_12 As String = "DMA overflow"
    Public strStatusCd_13 As String = "Thermopile ambient temperature too low"
    Public strStatusCd_14 As String = "Thermopile ambient temperature too high"

    Public T_Max_Dev1, T_Min_Dev1, TA_Max_Dev1, TA_Min_Dev1, TBr_Min_Dev1 As String
    Public Tau_Dev1 As Object, Celsius_Dev1 As String
    Public PeakOnOff_Dev1, PTotSampleNo_Dev1, PAvgNo_Dev1, PDelayNo_Dev1, PHolderValue_Dev1 As Object
    Public Emiss_Dev1 As String
    Public strVout, strTamb As String
    Public strStatusCode As String
    Public SWVer_Dev1 As String
    Public SensorType_Dev As String
    Public SensorSerialNo_Dev1, SensorSerialNo_Dev2, SensorSerialNo_Dev3 As String
    Public ModeNo As String
    '*******************************
    Public strData As String = ""
    Public strchksum As String = ""
    Public strcmd As String = ""
    Public strHex As String = ""
    Public ii As String = ""
    Public strItem1 As String = ""
    Public strItem2 As String = ""
    Public strItem3 As String = ""
    Public ErrString As String
    Public FindEtxPos As Integer
    Public strChkSum_RecdString As String = ""
    ''' <summary>
    ''' Created when the module is first used, set to COM2, 19200 baud, no parity, 8 data bits, 1
    ''' stop bit; the port is not opened here. WithEvents lets other code attach handlers with a
    ''' Handles clause.
    ''' </summary>
    Public WithEvents port As New SerialPort("COM2", 19200, Parity.None, 8, StopBits.One)
    Public strRecdValue As String = ""
    Public strSeprate As String = ""
    Public strPart1, strPart2, strPart3 As String
    Public SwithStatus As Boolean = False
    Public totstrvalue As String
    Public strSTX, strETX, strACK, strNAK As Integer


    Public EmissivitySlopeFilePath As String
    Public EmissivitySlopeFilePathSecDevice As String
    Public str, strValue As String

    Public FileNameSingleColour As String = "AlloyS.txt"
    Public FileNameTwoColour As String = "AlloyT.txt"

    Public FileNameSingleColourSecDevice As String = "AlloySS.txt"
    Public FileNameTwoColourSecDevice As String = "AlloyST.txt"

    ''' <summary>
    ''' These lists are created once and shared, so their contents stay between uses until code
    ''' clears them.
    ''' </summary>
    Public EmissivitySlopeArray As New ArrayList
    Public EmissivitySlopeArraySecDevice As New ArrayList
    Public Temperature As New ArrayList
    Public DeviceFileArray As New ArrayList
    Public DeviceFileName As String = "Device.txt"
    Public DeviceFilePath As String

    ''Variables for Reading the data
    Public sInputLine As String
    Public StTime1 As String
    Public StTime2 As String
    Public StTime3 As String
    Public StTime4 As String
    Public StTime5 As String
    Public StopTime As String

    '*******************************
    '***********************Memory Management********************************************
    Public Declare Function SetProcessWorkingSetSize Lib "kernel32.dll" (ByVal process As IntPtr, ByVal minimumWorkingSetSize As Int32, ByVal maximumWorkingSetSize As Int32) As Int32
    ''' <summary>
    ''' Forces a full garbage collection, then asks Windows to trim the process working set.
    ''' </summary>
    Public Sub FlushMemory()
        Dim MyProcess As Process = Process.GetCurrentProcess()
        GC.Collect()
        ' Waiting for finalizers here lets objects with finalizers release their memory before the
        ' working set is trimmed.
        GC.WaitForPendingFinalizers()
        ' The kernel32 call is made only on Windows NT-family systems. Passing -1 for both sizes
        ' asks Windows to trim the working set as far as it can.
        If (Environment.OSVersion.Platform = PlatformID.Win32NT) Then
            SetProcessWorkingSetSize(MyProcess.Handle, -1, -1)
        End If
    End Sub

    '***************************************************************************************
    ''' <summary>
    ''' A function to introduce certain Time delay in Processing
    ''' </summary>
    ''' <param name="num"></param>
    Public Sub Delay(ByVal num As Double)
        ' The loop body is empty, so the wait is num+1 passes of counting and no passes for a
        ' negative num; how long it takes depends on processor speed, not on a clock.
        Dim X As Double
        For X = 0 To num

        Next
    End Sub
    ''' <summary>
    ''' Reads the hex text from the rightmost character leftward, so i is the power of 16 for each
    ''' digit. Example "1A": i=0 gives A=10*1, i=1 gives 1*16, total 26, returned as "26". An empty
    ''' string skips the loop and returns "0", and any non-hex character counts as 0.
    ''' </summary>
    Public Function ConvertHexadecimalToDecimal(ByVal BinVal As String) As String
        Dim i As Integer
        Dim dTemp As Double
        Dim A_Decimal As Double
        Dim A_Length As Integer
        A_Length = Len(BinVal)
        For i = 0 To A_Length - 1
            dTemp = HexToNo(Mid(BinVal, A_Length - i, 1))
            A_Decimal = A_Decimal + (dTemp * (16 ^ i))
        Next
        ConvertHexadecimalToDecimal = CStr(A_Decimal)
        A_Decimal = Nothing
        dTemp = Nothing
        i = Nothing
        A_Length = Nothing
    End Function
    ''' <summary>
    ''' Function converts the given hexa decimal value to its Decimal value
    ''' </summary>
    ''' <param name="i"></param>
    ''' <returns></returns>
    Public Function HexToNo(ByVal i As String) As Integer
        ' v starts at 0, so a character matching no case, an empty string or a longer string
        ' returns 0.
        Dim v As Integer
        'Replace placeholder values with hex equivalent 
        Select Case i
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                ' CInt is safe here because this case only admits single decimal digits.
                v = CInt(i)          'Convert Numerical digits 0-9 
            Case "A", "a"
                v = 10             'Convert Alphabet "A" 
            Case "B", "b"
                v = 11             'Convert Alphabet "B" 
            Case "C", "c"
                v = 12             'Convert Alphabet "C" 
            Case "D", "d"
                v = 13             'Convert Alphabet "D" 
            Case "E", "e"
                v = 14             'Convert Alphabet "E" 
            Case "F", "f"
                v = 15             'Convert Alphabet "F" 
                'Otherwise do nothing 
        End Select

        Return v
    End Function
    ''' <summary>
    ''' Function converts the given decimal value to its hexa decimal value
    ''' </summary>
    ''' <param name="i"></param>
    ''' <returns></returns>
    Public Function NoToHex(ByVal i As Integer) As String
        ' For values outside 0 to 15 no case sets v, so the function returns Nothing.
        Dim v As String

        Select Case i
            Case 0 To 9
                v = CStr(i)
            Case 10
                v = "A"
            Case 11
                v = "B"
            Case 12
                v = "C"
            Case 13
                v = "D"
            Case 14
                v = "E"
            Case 15
                v = "F"
                'Otherwise do nothing
        End Select

        Return v

    End Function
    ''' <summary>
    ''' Function calculates the checksum of the data that was passed with the devige to calculate the validity of the data sent over serial interfacre
    ''' </summary>
    ''' <param name="strChkSum"></param>
    ''' <returns></returns>
    Public Function CheckSum(ByVal strChkSum) As Long
        Dim Val1 As String
        Dim Val2 As String
        Dim IntVal1 As Integer
        Dim IntVal2 As Integer

        'make the val in integer
        Val1 = Mid(strChkSum, 1, 1)
        Select Case Val1
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                ' The digit value is stored back into the String variable and turned back into a
                ' number on assignment further down.
                Val1 = CInt(Val1)          'Convert Numerical digits 0-9 
            Case "A", "a"
                Val1 = 10             'Convert Alphabet "A" 
            Case "B", "b"
                Val1 = 11             'Convert Alphabet "B" 
            Case "C", "c"
                Val1 = 12             'Convert Alphabet "C" 
            Case "D", "d"
                Val1 = 13             'Convert Alphabet "D" 
            Case "E", "e"
                Val1 = 14             'Convert Alphabet "E" 
            Case "F", "f"
                Val1 = 15             'Convert Alphabet "F" 
                'Otherwise do nothing 
        End Select

        Val2 = Mid(strChkSum, 2, 1)
        Select Case Val2
            Case "0", "1", "2", "3", "4", "5", "6", "7", "8", "9"
                Val2 = CInt(Val2)          'Convert Numerical digits 0-9 
            Case "A", "a"
                Val2 = 10             'Convert Alphabet "A" 
            Case "B", "b"
                Val2 = 11             'Convert Alphabet "B" 
            Case "C", "c"
                Val2 = 12             'Convert Alphabet "C" 
            Case "D", "d"
                Val2 = 13             'Convert Alphabet "D" 
            Case "E", "e"
                Val2 = 14             'Convert Alphabet "E" 
            Case "F", "f"
                Val2 = 15             'Convert Alphabet "F" 
                'Otherwise do nothing 
        End Select

        ' Implicit conversion of the digit text, for example "12" for C, back to Integer.
        IntVal1 = Val1
        IntVal2 = Val2
        ' Worked example for "3F": Val1=3 and Val2=15, so 15*1 + 3*16 = 63. The sum is done in
        ' Double and then converted with CLng.
        CheckSum = CLng(((IntVal2)) * 1.0 + (IntVal1) * 16.0)
        Return CheckSum
    End Function

End Module
