' Declares the entry points of the native counter DLL and the structures that carry one channel's
' settings to it. Every function takes the device ID first and, except Device_Open and ReadCount,
' a channel number. Each returns an Int16 status, and the callers in mdlCounterCtrl treat it as
' success only when it is 0. The device is opened once with Device_Open, configured and run per
' channel, and released with Device_Close, which returns no status.
Option Strict On
Option Explicit On

Imports System.Runtime.InteropServices

Public Structure MEASSET
    Public resetNo As Byte
    Public modeflg As Byte
    Public multiNo As Byte
    ''' <summary>
    ''' The structure does not size this array. ReadCHSetting, SaveCHSetting and SetDeviceCHSetting
    ''' index elements 0 to 2, so it must be allocated with at least three elements before any of
    ''' them is called.
    ''' </summary>
    Public inPolaflg() As Byte
    ''' <summary>
    ''' The settings code indexes this at 0 and 1. Element 0 holds the first output's flags and the
    ''' range minimum, and element 1 holds the second output's flags and the range maximum.
    ''' </summary>
    Public outset() As OUTSET
End Structure

Public Structure OUTSET
    Public outPolaflg As Byte
    Public outTypeflg As Byte
    Public rangeV As Integer
End Structure

Public Structure RDCOUNTER
    Public rdflg As Byte
    Public data As Integer

End Structure

Module TUSBCNE1

#Region "TUSBCNE1系DLL関数宣言"

    '-----TUSBCNE1●関数宣言-----------------------------------
    Public Declare Function Tusbs03cne1_Device_Open Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_Device_Open" (ByVal id As Int16) As Int16

    Public Declare Sub Tusbs03cne1_Device_Close Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_Device_Close" (ByVal id As Int16)

    Public Declare Function Tusbs03cne1_InputInverter Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_InputInverter" (ByVal id As Int16, ByVal ch As Byte, ByVal A As Byte, ByVal B As Byte, ByVal Z As Byte) As Int16

    Public Declare Function Tusbs03cne1_OutputInverter Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_OutputInverter" (ByVal id As Int16, ByVal ch As Byte, ByVal OUT1 As Byte, ByVal OUT2 As Byte) As Int16

    Public Declare Function Tusbs03cne1_OutputMode Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_OutputMode" (ByVal id As Int16, ByVal ch As Byte, ByVal MODE1 As Byte, ByVal MODE2 As Byte) As Int16

    Public Declare Function Tusbs03cne1_SelClearEvent Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_SelClearEvent" (ByVal id As Int16, ByVal ch As Byte, ByVal eventtype As Byte) As Int16

    Public Declare Function Tusbs03cne1_SelMultiplier Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_SelMultiplier" (ByVal id As Int16, ByVal ch As Byte, ByVal multiple As Byte) As Int16

    Public Declare Function Tusbs03cne1_SetLimitter Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_SetLimitter" (ByVal id As Int16, ByVal ch As Byte, ByVal minlim As Byte, ByVal maxlim As Byte) As Int16

    ''' <summary>
    ''' The array is marked In and Out, so values the DLL writes into it are copied back.
    ''' SetPrisetData passes two elements, minimum first and maximum second.
    ''' </summary>
    Public Declare Function Tusbs03cne1_WritePresetData Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_WritePresetData" (ByVal id As Int16, ByVal ch As Byte, <[In](), Out()> ByVal data() As Int32) As Int16

    Public Declare Function Tusbs03cne1_ForcedClear Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_ForcedClear" (ByVal id As Int16, ByVal ch As Byte) As Int16

    Public Declare Function Tusbs03cne1_RunStop Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_RunStop" (ByVal id As Int16, ByVal ch As Byte, ByVal runstop As Byte) As Int16

    ''' <summary>
    ''' data and direction are ByRef, so the DLL fills the caller's own variables.
    ''' </summary>
    Public Declare Function Tusbs03cne1_ReadCount Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_ReadCount" (ByVal id As Int16, ByRef data As Int32, ByRef direction As Byte) As Int16

    Public Declare Function Tusbs03cne1_ReadCountCh Lib "TUSBCNE1.DLL" Alias "Tusbs03cne1_ReadCountCh" (ByVal id As Int16, ByVal ch As Byte, ByRef data As Int32, ByRef direction As Byte) As Int16

#End Region

End Module
