''' <summary>
''' Holds the global state shared by the Modbus tool: device and user-rights enums, timing limits,
''' the last request sent, polling and write counters, CRC error tracking and the serial master.
''' InitMBVariables puts the request, counters, CRC fields and tool state back into their idle and
''' offline starting values.
''' </summary>
Module base

    Public XML_SL_Type As Integer
    Public EOGateSetLRNChannel As Integer
    Public SLType = 0

    Public Enum T_DEVICE
        MODBUS
        ENOCEAN
        BACNET
    End Enum

    Public g_device As T_DEVICE

    Public g_intLanguageLCID As Integer = 0

    Enum T_USERRIGHTS
        VIEW
        LIMITED
        ADMIN
    End Enum

    ''' <summary>
    ''' TxtRead sets these two fields after a user lookup.
    ''' </summary>
    Public g_by_URights As T_USERRIGHTS
    Public g_b_UFind As Boolean

    Public Const MAX_TIMEOUT As Integer = 50
    Public Const MAX_TELEGRAM_SIZE As Integer = 26
    Public Const MAX_REPEAT As Integer = 5

    Public Const WAIT_INTERVALL As Integer = 35
    Public Const POLL_INTERVALL As Integer = 55

    Public Const USE_ACTUATOR As Boolean = False

    Public g_slaveId As Byte = 1
    Public g_startAddress As UInt16 = 2

    Public g_state As T_TOOLSTATE = T_TOOLSTATE.OFFLINE

    Public Enum T_TOOLSTATE
        OFFLINE
        ONLINE
        POLL
    End Enum

    Public g_sensorLrnIndex As Integer = 0

    Public Enum T_STATE
        REQ_READ_CONFIG_REGS
        REQ_READ_MSG_REGS
        REQ_READ_HOLDING_REGS
        REQ_READ_INPUT_REGS
        REQ_READ_CONFIG_COILS
        REQ_READ_COILS
        REQ_WRITE_CONFIG_REGS
        REQ_WRITE_MSG_REGS
        REQ_WRITE_HOLDING_REGS
        REQ_WRITE_EOGATE_RX_REGS
        REQ_WRITE_CONFIG_COILS
        REQ_WRITE_COILS
        REQ_READ_EOGATE_RX_REGS
        ''' <summary>
        ''' 256 keeps the idle state clear of the request codes, which count up from 0.
        ''' </summary>
        REQ_IDLE = 256
    End Enum

    Public Enum T_REGISTER_ENUM
        CONFIGREGS
        MESSAGES
        CONFIGCOILS
        HOLDINGREGS
        INPUTREGS
        COILS
        EOGATERXREGS
    End Enum


    ''' <summary>
    ''' Records the request in flight, meaning its kind and the address and count it reads or
    ''' writes.
    ''' </summary>
    Public Structure LAST_MSG
        Public sendState As base.T_STATE
        Public nextAddrToRead As Integer
        Public cntCharsToRead As Integer
        Public nextAddrToWrite As Integer
        Public cntCharsToWrite As Integer
    End Structure

    Public g_lastReq As LAST_MSG


    ''' <summary>
    ''' One set of counters each for polling and for value writes; InitMBVariables clears errorCntr,
    ''' repeated and flgPoll for both.
    ''' </summary>
    Public Structure TM_CNTRL
        Public errorCntr As Integer
        Public repeated As Integer
        Public flgPoll As Boolean
    End Structure

    Public g_cntrlTmPoll As TM_CNTRL
    Public g_cntrlTmWriteValues As TM_CNTRL

    Public g_waitTimer As Integer

    ''' <summary>
    ''' Only the read fields of g_lastReq are reset here; nextAddrToWrite and cntCharsToWrite keep
    ''' the values they had.
    ''' </summary>
    Public Sub InitMBVariables()
        g_lastReq.cntCharsToRead = 0
        g_lastReq.nextAddrToRead = 0
        g_lastReq.sendState = T_STATE.REQ_IDLE
        g_cntrlTmPoll.errorCntr = 0
        g_cntrlTmPoll.repeated = 0
        g_cntrlTmPoll.flgPoll = False
        g_cntrlTmWriteValues.errorCntr = 0
        g_cntrlTmWriteValues.repeated = 0
        g_cntrlTmWriteValues.flgPoll = False
        g_waitTimer = 0
        g_state = T_TOOLSTATE.OFFLINE

        g_crcError = 0
        g_crcErrorFlag = False


        g_sensorLrnIndex = 0
    End Sub

    Public g_crcError As Integer = 0
    Public g_crcErrorFlag As Boolean = False

    ''' <summary>
    ''' The NModbus serial master through which the tool sends Modbus requests.
    ''' </summary>
    Public master As Modbus.Device.IModbusSerialMaster


End Module
