' Stand-in for the Modbus library's master interface: only the members LorraBex calls.
Namespace Modbus.Device
    ''' <summary>
    ''' Declares only these five calls, while the library's master interface also has others, such
    ''' as ReadInputs and WriteSingleRegister, which this stub lacks.
    ''' </summary>
    Public Interface IModbusSerialMaster
        Inherits IDisposable
        Function ReadHoldingRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort()
        Function ReadInputRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As UShort()
        Function ReadCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal numberOfPoints As UShort) As Boolean()
        Sub WriteMultipleRegisters(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As UShort())
        Sub WriteMultipleCoils(ByVal slaveAddress As Byte, ByVal startAddress As UShort, ByVal data As Boolean())
    End Interface
End Namespace

Namespace Modbus
    ' Stand-in for the library's exception for an exception reply from the slave.
    Public Class SlaveException
        Inherits Exception
        Public Sub New(ByVal functionCode As Byte, ByVal exceptionCode As Byte)
            MyBase.New("Slave answered function " & (functionCode And &H7F) & " with exception code " & exceptionCode & ".")
        End Sub
    End Class
End Namespace

Namespace Modbus.Data
End Namespace
Namespace Modbus.Message
End Namespace
