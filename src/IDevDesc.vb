' Declares a contract for a form that builds and navigates a topic tree and switches all its
' controls on or off together.
Option Strict On
Option Explicit On 


#Region "Interfaces"

Public Interface IDevDesc
    Function AssembleTreeView(ByVal id As Integer) As Boolean
    Function AddUserControls() As Boolean
    Function SelectTopic(ByVal t As TreeView) As Boolean
    Sub DisableAllControls()
    Sub EnableAllControls()

End Interface

#End Region


#Region "Xml Settings"

#End Region
