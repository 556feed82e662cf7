' Sets out what a device description must provide: tree view and control setup, topic selection,
' enabling or disabling controls, and register response analysis.
Imports Microsoft.Win32.SafeHandles
Imports System
Imports System.Windows.Forms
Imports System.IO.Ports
Imports System.Windows
Imports System.Runtime.InteropServices.Marshal
Public Interface IModBusDevDesc
    Function AssembleTreeView() As Boolean
    Function AddUserControls() As Boolean
    Function SelectTopic(ByVal t As TreeView) As Boolean
    Sub DisableAllControls()
    Sub EnableAllControls()
    ''' <summary>
    ''' ByRef lets an implementation replace the caller's rcvBuf array itself, not just its
    ''' contents.
    ''' </summary>
    Function AnalyzeResponse(ByVal startAddress As Integer, ByVal numRegisters As Integer, ByVal mode As Integer, ByRef rcvBuf() As UInt16) As Boolean
End Interface
