' Holds the program-wide state that forms and routines read and write directly, with no accessor
' methods in between. Among this state are serial receive storage, connection settings, per-form
' "open" flags, debug switches, central-unit options and fixed-size arrays of function, speed,
' direction and status values. Being module fields, the numbers and Booleans start at 0 or False
' and the Strings at Nothing until some code assigns them.
#Region "Imports"

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.VisualBasic.FileIO
Imports System
Imports System.Windows.Forms
Imports System.IO.FileMode

Imports System.Deployment.Application


#End Region

Friend Module Module1

#Region "Modulevariables"


    ''' <summary>
    ''' SerBuffer is used as an upper bound, not as a count. holdarray(SerBuffer) therefore holds
    ''' 3001 bytes, indices 0 through 3000.
    ''' </summary>
    Public Const SerBuffer As Short = 3000

    ''' <summary>
    ''' A VB array declared with (16) has indices 0 to 16, which gives RX8adr, RX8inp and
    ''' Testbutton2Modus 17 entries each.
    ''' </summary>
    Public RX8adr(16) As Short
    Public RX8inp(16) As Short

    Public holdarray(SerBuffer) As Byte
    Public PubliSV As Byte
    Public PubliSVCount As Byte
    Public Temp As String
    Public dir_name As String
    Public Initialisation As Boolean
    Public Calculation As Boolean
    Public Opcode As String
    Public Com_Interface As Byte
    Public ReadBroadcast As Boolean
    ''' <summary>
    ''' FrmLocoBuffer_Load sets Counter to 0 just before sending its bytes and calling
    ''' FrmMain.CounterCheck.
    ''' </summary>
    Public Counter As Int16
    Public LBV As Int16

    Public WriteAllSpeed As Boolean
    Public ReadAllSpeed As Boolean

    Public Testbutton2Modus(16) As Boolean
    Public GPStatus As Byte
    Public BreakCounter As Short
    Public BadFrameCounter As Short
    Public ListDataOld As String
    Public ComPortNr As Byte
    Public ComOpen As Boolean
    Public ComSettings As String
    Public ComPortSettings As Byte
    Public Int_Pol As Byte
    Public Mode As Byte
    Public CVaddr As Int16
    Public CVdir As Byte
    Public CheckCentral As Boolean
    Public CentralVersion As Byte
    Public CentralVersionSlots As Byte
    Public StatusSlotCheck As Byte

    ''' <summary>
    ''' CheckF0 through CheckF28 make up 29 arrays. Each has 33 entries, indices 0 to 32, the same
    ''' upper bound as SpeedActueel, Direction, SpeedStep and SlotStatus below.
    ''' </summary>
    Public CheckF0(32) As Boolean
    Public CheckF1(32) As Boolean
    Public CheckF2(32) As Boolean
    Public CheckF3(32) As Boolean
    Public CheckF4(32) As Boolean
    Public CheckF5(32) As Boolean
    Public CheckF6(32) As Boolean
    Public CheckF7(32) As Boolean
    Public CheckF8(32) As Boolean
    Public CheckF9(32) As Boolean
    Public CheckF10(32) As Boolean
    Public CheckF11(32) As Boolean
    Public CheckF12(32) As Boolean
    Public CheckF13(32) As Boolean
    Public CheckF14(32) As Boolean
    Public CheckF15(32) As Boolean
    Public CheckF16(32) As Boolean
    Public CheckF17(32) As Boolean
    Public CheckF18(32) As Boolean
    Public CheckF19(32) As Boolean
    Public CheckF20(32) As Boolean
    Public CheckF21(32) As Boolean
    Public CheckF22(32) As Boolean
    Public CheckF23(32) As Boolean
    Public CheckF24(32) As Boolean
    Public CheckF25(32) As Boolean
    Public CheckF26(32) As Boolean
    Public CheckF27(32) As Boolean
    Public CheckF28(32) As Boolean

    Public SpeedActueel(32) As Byte
    Public Direction(32) As Boolean
    Public SpeedStep(32) As Boolean
    Public SlotStatus(32) As Byte

    Public ServiceMode As Boolean

    Public frmDebug_open As Boolean
    Public DebugAccept As Boolean
    Public DebugAcceptAlways As Boolean
    Public DebugTest As Boolean

    Public frmList_open As Boolean

    ''' <summary>
    ''' FrmLocoBuffer sets this True in its Load handler and False both in CmdOK_Click and in
    ''' FormClosed.
    ''' </summary>
    Public frmLocoBuffer_open As Boolean

    Public CentralType As Byte
    Public CentralSpeed As Boolean
    Public CentralStart As Boolean
    Public CentralBrightness As Byte
    Public CentralSSB As Boolean
    Public CentralRsB As Boolean
    Public CentralAMB As Boolean
    Public CentralHIDB As Boolean
    Public CentralRcB As Boolean
    Public CentralSSI As Boolean
    Public CentralBDA As Boolean

    ''' <summary>
    ''' These single-byte fields hold no value of their own until assigned, so each reads as 0 until
    ''' some routine stores into it.
    ''' </summary>
    Public CheckByte As Byte
    Public srcl As Byte
    Public desth As Byte
    Public destl As Byte
    Public cmd As Byte
    Public Data2 As Byte
    Public Data3 As Byte
    Public Data4 As Byte
    Public Data5 As Byte
    Public Data6 As Byte
    Public Data7 As Byte
    Public Data8 As Byte

    Public pxct1 As Byte
    Public pxct2 As Byte

#End Region


End Module
