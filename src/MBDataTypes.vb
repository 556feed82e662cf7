' Defines the data classes a parameter template is built from. MBParameterTemplate sits at the top
' and owns one instance each of Common, LCD, Setpoints, ExternalValues, Occupancy, FanCoils,
' Buttons, Messages, Inputs and Controllers. LCD, Occupancy, FanCoils, Messages and Inputs each
' group a fixed set of XML_Register slots, while ExternalValues groups six ExternalValue objects
' plus a free Count. Every object-typed property outside Layout hands out a lazily created object,
' so code can walk from a template down to any slot without null checks, but each read allocates
' whatever it finds empty. Layout stands apart, holding six counts behind plain properties with no
' lazy creation.
Imports System
Imports System.Xml.Serialization

''' <summary>
''' Layout is not marked Serializable, unlike the other classes here. Its getters return the stored
''' field as is, so a fresh Layout reports each count at its type's default until a setter runs.
''' </summary>
Public Class Layout
    Private m_ConfigRegisterCnt As ConfigRegisterCnt
    ''' <summary>
    ''' The property and its type share one name, which VB permits; the backing field carries the m_
    ''' prefix so it does not clash with either.
    ''' </summary>
    Public Property ConfigRegisterCnt() As ConfigRegisterCnt
        Get
            ' The getter returns the field directly, without the lazy creation used elsewhere in
            ' this file.
            Return Me.m_ConfigRegisterCnt
        End Get
        Set(ByVal value As ConfigRegisterCnt)
            Me.m_ConfigRegisterCnt = value
        End Set
    End Property

    Private m_HoldingRegisterCnt As HoldingRegisterCnt
    Public Property HoldingRegisterCnt() As HoldingRegisterCnt
        Get
            Return Me.m_HoldingRegisterCnt
        End Get
        Set(ByVal value As HoldingRegisterCnt)
            Me.m_HoldingRegisterCnt = value
        End Set
    End Property

    Private m_InputRegisterCnt As InputRegisterCnt
    Public Property InputRegisterCnt() As InputRegisterCnt
        Get
            Return Me.m_InputRegisterCnt
        End Get
        Set(ByVal value As InputRegisterCnt)
            Me.m_InputRegisterCnt = value
        End Set
    End Property

    Private m_MessageRegisterCnt As MessageRegisterCnt
    Public Property MessageRegisterCnt() As MessageRegisterCnt
        Get
            Return Me.m_MessageRegisterCnt
        End Get
        Set(ByVal value As MessageRegisterCnt)
            Me.m_MessageRegisterCnt = value
        End Set
    End Property

    ''' <summary>
    ''' ConfigCoilsCnt and CoilsCnt close the set; all six counts are independent and none is
    ''' derived from another.
    ''' </summary>
    Private m_ConfigCoilsCnt As ConfigCoilsCnt
    Public Property ConfigCoilsCnt() As ConfigCoilsCnt
        Get
            Return Me.m_ConfigCoilsCnt
        End Get
        Set(ByVal value As ConfigCoilsCnt)
            Me.m_ConfigCoilsCnt = value
        End Set
    End Property

    Private m_CoilsCnt As CoilsCnt
    Public Property CoilsCnt() As CoilsCnt
        Get
            Return Me.m_CoilsCnt
        End Get
        Set(ByVal value As CoilsCnt)
            Me.m_CoilsCnt = value
        End Set
    End Property
End Class

''' <summary>
''' One named template with an integer address and ten sub-objects. Because the class is
''' Serializable, field-based serialization stores whatever is in the m_ fields, so parts never read
''' or set are written as Nothing. Common, Setpoints and Buttons are filled from construction unless
''' a setter later stores Nothing in them.
''' </summary>
<System.Serializable()> Public Class MBParameterTemplate

    ''' <summary>
    ''' The constructor fills three of the ten parts up front, and the other seven rely solely on
    ''' their getters. Right after New, only m_Common, m_Setpoints and m_Buttons are non-null.
    ''' Field-based deserialization does not run this constructor, so those three can also be
    ''' Nothing afterwards if they were Nothing when written.
    ''' </summary>
    Public Sub New()
        m_Common = New Common
        m_Setpoints = New Setpoints
        m_Buttons = New Buttons
    End Sub

    ''' <summary>
    ''' Name is stored unchecked; Nothing and empty strings are accepted, and nothing in this class
    ''' checks it for uniqueness.
    ''' </summary>
    Private m_Name As String
    Public Property Name() As String
        Get
            Return Me.m_Name
        End Get
        Set(ByVal value As String)
            Me.m_Name = value
        End Set
    End Property

    ''' <summary>
    ''' Address is a plain Integer with default 0 and no range check; any negative or large value
    ''' set here is kept as given.
    ''' </summary>
    Private m_Address As Integer
    Public Property Address() As Integer
        Get
            Return Me.m_Address
        End Get
        Set(ByVal value As Integer)
            Me.m_Address = value
        End Set
    End Property


    ''' <summary>
    ''' Common is already created by the constructor, so this null check only matters after a setter
    ''' stored Nothing or after deserialization left the field empty.
    ''' </summary>
    Private m_Common As Common
    Public Property Common() As Common
        Get
            If m_Common Is Nothing Then
                m_Common = New Common
            End If
            Return Me.m_Common
        End Get
        Set(ByVal value As Common)
            Me.m_Common = value
        End Set
    End Property

    ''' <summary>
    ''' LCD is not created by the constructor. The first read of this property allocates it, so even
    ''' a read made only to inspect the template adds a new LCD whose slots are all empty.
    ''' </summary>
    Private m_LCD As LCD
    Public Property LCD() As LCD
        Get
            If m_LCD Is Nothing Then
                m_LCD = New LCD
            End If
            Return Me.m_LCD
        End Get
        Set(ByVal value As LCD)
            Me.m_LCD = value
        End Set
    End Property

    ''' <summary>
    ''' Setpoints, like Common, starts filled; its getter re-creates it only when the field has been
    ''' emptied.
    ''' </summary>
    Private m_Setpoints As Setpoints
    Public Property Setpoints() As Setpoints
        Get
            If m_Setpoints Is Nothing Then
                m_Setpoints = New Setpoints
            End If
            Return Me.m_Setpoints
        End Get
        Set(ByVal value As Setpoints)
            Me.m_Setpoints = value
        End Set
    End Property

    ''' <summary>
    ''' ExternalValues is created on first read; its Count starts at 0, and its six ExternalValue
    ''' slots are themselves created only when read.
    ''' </summary>
    Private m_ExternalValues As ExternalValues
    Public Property ExternalValues() As ExternalValues
        Get
            If m_ExternalValues Is Nothing Then
                m_ExternalValues = New ExternalValues
            End If
            Return Me.m_ExternalValues
        End Get
        Set(ByVal value As ExternalValues)
            Me.m_ExternalValues = value
        End Set
    End Property

    ''' <summary>
    ''' Occupancy, FanCoils, Messages and Inputs follow the LCD rule: absent until read or set, then
    ''' kept. Replacing one through its setter drops this template's reference to the whole previous
    ''' group of registers at once.
    ''' </summary>
    Private m_Occupancy As Occupancy
    Public Property Occupancy() As Occupancy
        Get
            If m_Occupancy Is Nothing Then
                m_Occupancy = New Occupancy
            End If
            Return Me.m_Occupancy
        End Get
        Set(ByVal value As Occupancy)
            Me.m_Occupancy = value
        End Set
    End Property

    Private m_FanCoils As FanCoils
    Public Property FanCoils() As FanCoils
        Get
            If m_FanCoils Is Nothing Then
                m_FanCoils = New FanCoils
            End If
            Return Me.m_FanCoils
        End Get
        Set(ByVal value As FanCoils)
            Me.m_FanCoils = value
        End Set
    End Property

    ''' <summary>
    ''' Buttons is the third part built in the constructor; assigning Nothing here lets the next
    ''' read substitute a new default Buttons.
    ''' </summary>
    Private m_Buttons As Buttons
    Public Property Buttons() As Buttons
        Get
            If m_Buttons Is Nothing Then
                m_Buttons = New Buttons
            End If
            Return Me.m_Buttons
        End Get
        Set(ByVal value As Buttons)
            Me.m_Buttons = value
        End Set
    End Property

    Private m_Messages As Messages
    Public Property Messages() As Messages
        Get
            If m_Messages Is Nothing Then
                m_Messages = New Messages
            End If
            Return Me.m_Messages
        End Get
        Set(ByVal value As Messages)
            Me.m_Messages = value
        End Set
    End Property

    Private m_Inputs As Inputs
    Public Property Inputs() As Inputs
        Get
            If m_Inputs Is Nothing Then
                m_Inputs = New Inputs
            End If
            Return Me.m_Inputs
        End Get
        Set(ByVal value As Inputs)
            Me.m_Inputs = value
        End Set
    End Property

    ''' <summary>
    ''' Controllers is the tenth part and, like the LCD-style parts, exists only after its first
    ''' read or an assignment.
    ''' </summary>
    Private m_Controllers As Controllers
    Public Property Controllers() As Controllers
        Get
            If m_Controllers Is Nothing Then
                m_Controllers = New Controllers
            End If
            Return Me.m_Controllers
        End Get
        Set(ByVal value As Controllers)
            Me.m_Controllers = value
        End Set
    End Property
End Class


#Region "Reading MBParameterTemplates: Common"

#Region "Reading MBParameterTemplates: LCD"
''' <summary>
''' Groups twenty-two XML_Register slots, each behind the same lazy property. The getter stores a
''' new empty register when its field is Nothing and returns the stored one otherwise.
''' </summary>
<System.Serializable()> Public Class LCD
    ''' <summary>
    ''' Fields keep the plain setting names while properties add a cp or cc prefix. Code that walks
    ''' properties therefore sees the prefixed names, and field-based serialization sees the plain
    ''' ones.
    ''' </summary>
    Private m_BgColor As XML_Register
    Public Property cpBgColor() As XML_Register
        Get
            If m_BgColor Is Nothing Then
                m_BgColor = New XML_Register
            End If
            Return Me.m_BgColor
        End Get
        Set(ByVal value As XML_Register)
            Me.m_BgColor = value
        End Set
    End Property

    Private m_Contrast As XML_Register
    Public Property cpContrast() As XML_Register
        Get
            If m_Contrast Is Nothing Then
                m_Contrast = New XML_Register
            End If
            Return Me.m_Contrast
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Contrast = value
        End Set
    End Property

    ''' <summary>
    ''' The three LcdBg slots and the three FontBg slots are separate fields; setting one state's
    ''' register does not copy into the others, so each is filled on its own.
    ''' </summary>
    Private m_LcdBgStandard As XML_Register
    Public Property cpLcdBgStandard() As XML_Register
        Get
            If m_LcdBgStandard Is Nothing Then
                m_LcdBgStandard = New XML_Register
            End If
            Return Me.m_LcdBgStandard
        End Get
        Set(ByVal value As XML_Register)
            Me.m_LcdBgStandard = value
        End Set
    End Property

    Private m_LcdBgIdle As XML_Register
    Public Property cpLcdBgIdle() As XML_Register
        Get
            If m_LcdBgIdle Is Nothing Then
                m_LcdBgIdle = New XML_Register
            End If
            Return Me.m_LcdBgIdle
        End Get
        Set(ByVal value As XML_Register)
            Me.m_LcdBgIdle = value
        End Set
    End Property

    Private m_LcdBgStandby As XML_Register
    Public Property cpLcdBgStandby() As XML_Register
        Get
            If m_LcdBgStandby Is Nothing Then
                m_LcdBgStandby = New XML_Register
            End If
            Return Me.m_LcdBgStandby
        End Get
        Set(ByVal value As XML_Register)
            Me.m_LcdBgStandby = value
        End Set
    End Property

    Private m_FontBgStandard As XML_Register
    Public Property cpFontBgStandard() As XML_Register
        Get
            If m_FontBgStandard Is Nothing Then
                m_FontBgStandard = New XML_Register
            End If
            Return Me.m_FontBgStandard
        End Get
        Set(ByVal value As XML_Register)
            Me.m_FontBgStandard = value
        End Set
    End Property

    Private m_FontBgIdle As XML_Register
    Public Property cpFontBgIdle() As XML_Register
        Get
            If m_FontBgIdle Is Nothing Then
                m_FontBgIdle = New XML_Register
            End If
            Return Me.m_FontBgIdle
        End Get
        Set(ByVal value As XML_Register)
            Me.m_FontBgIdle = value
        End Set
    End Property

    Private m_FontBgStandby As XML_Register
    Public Property cpFontBgStandby() As XML_Register
        Get
            If m_FontBgStandby Is Nothing Then
                m_FontBgStandby = New XML_Register
            End If
            Return Me.m_FontBgStandby
        End Get
        Set(ByVal value As XML_Register)
            Me.m_FontBgStandby = value
        End Set
    End Property

    ''' <summary>
    ''' cpNrSubMenu and cpTimeSubMenu are separate fields with no shared logic here; setting one
    ''' does not affect the other.
    ''' </summary>
    Private m_NrSubMenu As XML_Register
    Public Property cpNrSubMenu() As XML_Register
        Get
            If m_NrSubMenu Is Nothing Then
                m_NrSubMenu = New XML_Register
            End If
            Return Me.m_NrSubMenu
        End Get
        Set(ByVal value As XML_Register)
            Me.m_NrSubMenu = value
        End Set
    End Property

    ''' <summary>
    ''' Reading cpUpdateDisplay, like any slot, stores a new empty register when the field is empty,
    ''' so checking a slot for presence through its property always finds one.
    ''' </summary>
    Private m_UpdateDisplay As XML_Register
    Public Property cpUpdateDisplay() As XML_Register
        Get
            If m_UpdateDisplay Is Nothing Then
                m_UpdateDisplay = New XML_Register
            End If
            Return Me.m_UpdateDisplay
        End Get
        Set(ByVal value As XML_Register)
            Me.m_UpdateDisplay = value
        End Set
    End Property

    ''' <summary>
    ''' The time slots hold whatever XML_Register is assigned; no code here checks their values or
    ''' their order against one another.
    ''' </summary>
    Private m_CleanTime As XML_Register
    Public Property cpCleanTime() As XML_Register
        Get
            If m_CleanTime Is Nothing Then
                m_CleanTime = New XML_Register
            End If
            Return Me.m_CleanTime
        End Get
        Set(ByVal value As XML_Register)
            Me.m_CleanTime = value
        End Set
    End Property

    Private m_IdleTime As XML_Register
    Public Property cpIdleTime() As XML_Register
        Get
            If m_IdleTime Is Nothing Then
                m_IdleTime = New XML_Register
            End If
            Return Me.m_IdleTime
        End Get
        Set(ByVal value As XML_Register)
            Me.m_IdleTime = value
        End Set
    End Property

    Private m_StandbyTime As XML_Register
    Public Property cpStandbyTime() As XML_Register
        Get
            If m_StandbyTime Is Nothing Then
                m_StandbyTime = New XML_Register
            End If
            Return Me.m_StandbyTime
        End Get
        Set(ByVal value As XML_Register)
            Me.m_StandbyTime = value
        End Set
    End Property

    Private m_MenuModeTime As XML_Register
    Public Property cpMenuModeTime() As XML_Register
        Get
            If m_MenuModeTime Is Nothing Then
                m_MenuModeTime = New XML_Register
            End If
            Return Me.m_MenuModeTime
        End Get
        Set(ByVal value As XML_Register)
            Me.m_MenuModeTime = value
        End Set
    End Property

    Private m_DirectModeTime As XML_Register
    Public Property cpDirectModeTime() As XML_Register
        Get
            If m_DirectModeTime Is Nothing Then
                m_DirectModeTime = New XML_Register
            End If
            Return Me.m_DirectModeTime
        End Get
        Set(ByVal value As XML_Register)
            Me.m_DirectModeTime = value
        End Set
    End Property

    Private m_TimeSubMenu As XML_Register
    Public Property cpTimeSubMenu() As XML_Register
        Get
            If m_TimeSubMenu Is Nothing Then
                m_TimeSubMenu = New XML_Register
            End If
            Return Me.m_TimeSubMenu
        End Get
        Set(ByVal value As XML_Register)
            Me.m_TimeSubMenu = value
        End Set
    End Property

    ''' <summary>
    ''' The five ShowLine properties switch to the cc prefix while their fields keep the plain name;
    ''' the getter and setter pattern is otherwise identical to the cp slots.
    ''' </summary>
    Private m_ShowLineA As XML_Register
    Public Property ccShowLineA() As XML_Register
        Get
            If m_ShowLineA Is Nothing Then
                m_ShowLineA = New XML_Register
            End If
            Return Me.m_ShowLineA
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowLineA = value
        End Set
    End Property

    Private m_ShowLineB As XML_Register
    Public Property ccShowLineB() As XML_Register
        Get
            If m_ShowLineB Is Nothing Then
                m_ShowLineB = New XML_Register
            End If
            Return Me.m_ShowLineB
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowLineB = value
        End Set
    End Property

    Private m_ShowLineC As XML_Register
    Public Property ccShowLineC() As XML_Register
        Get
            If m_ShowLineC Is Nothing Then
                m_ShowLineC = New XML_Register
            End If
            Return Me.m_ShowLineC
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowLineC = value
        End Set
    End Property

    Private m_ShowLineD As XML_Register
    Public Property ccShowLineD() As XML_Register
        Get
            If m_ShowLineD Is Nothing Then
                m_ShowLineD = New XML_Register
            End If
            Return Me.m_ShowLineD
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowLineD = value
        End Set
    End Property

    Private m_ShowLineE As XML_Register
    Public Property ccShowLineE() As XML_Register
        Get
            If m_ShowLineE Is Nothing Then
                m_ShowLineE = New XML_Register
            End If
            Return Me.m_ShowLineE
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowLineE = value
        End Set
    End Property

    ''' <summary>
    ''' cpStandardScreen returns to the cp prefix and is the last of the twenty-two slots.
    ''' </summary>
    Private m_StandardScreen As XML_Register
    Public Property cpStandardScreen() As XML_Register
        Get
            If m_StandardScreen Is Nothing Then
                m_StandardScreen = New XML_Register
            End If
            Return Me.m_StandardScreen
        End Get
        Set(ByVal value As XML_Register)
            Me.m_StandardScreen = value
        End Set
    End Property
End Class
#End Region

#Region "Reading MBParameterTemplates: Setpoints"

#End Region

#Region "Reading MBParameterTemplates: ExternalValues"

''' <summary>
''' Holds a Count and six ExternalValue objects at fixed indexes 0 to 5. Count has no link to the
''' slots: setting it to 3 creates nothing and hides nothing, and reading ExternalValue_5 works
''' whatever Count says.
''' </summary>
<System.Serializable()> Public Class ExternalValues

    ''' <summary>
    ''' Count defaults to 0 and is stored as given, so negative numbers or numbers above 6 are kept.
    ''' A caller looping from 0 to Count - 1 would reach an index with no matching property once
    ''' Count exceeds 6.
    ''' </summary>
    Private m_Count As Integer
    Public Property Count() As Integer
        Get
            Return Me.m_Count
        End Get
        Set(ByVal value As Integer)
            Me.m_Count = value
        End Set
    End Property


    ''' <summary>
    ''' Slot 0 is the first of six. Property names carry an underscore before the index while fields
    ''' do not, so ExternalValue_0 is backed by m_ExternalValue0.
    ''' </summary>
    Private m_ExternalValue0 As ExternalValue
    Public Property ExternalValue_0() As ExternalValue
        Get
            ' The first read builds a whole ExternalValue, whose nineteen register slots stay
            ' Nothing until each is read in turn.
            If m_ExternalValue0 Is Nothing Then
                m_ExternalValue0 = New ExternalValue
            End If
            Return Me.m_ExternalValue0
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue0 = value
        End Set
    End Property

    ''' <summary>
    ''' Slots 1 to 4 repeat slot 0 with their own fields; reading one never creates a neighbour.
    ''' </summary>
    Private m_ExternalValue1 As ExternalValue
    Public Property ExternalValue_1() As ExternalValue
        Get
            If m_ExternalValue1 Is Nothing Then
                m_ExternalValue1 = New ExternalValue
            End If
            Return Me.m_ExternalValue1
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue1 = value
        End Set
    End Property

    Private m_ExternalValue2 As ExternalValue
    Public Property ExternalValue_2() As ExternalValue
        Get
            If m_ExternalValue2 Is Nothing Then
                m_ExternalValue2 = New ExternalValue
            End If
            Return Me.m_ExternalValue2
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue2 = value
        End Set
    End Property

    Private m_ExternalValue3 As ExternalValue
    Public Property ExternalValue_3() As ExternalValue
        Get
            If m_ExternalValue3 Is Nothing Then
                m_ExternalValue3 = New ExternalValue
            End If
            Return Me.m_ExternalValue3
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue3 = value
        End Set
    End Property

    Private m_ExternalValue4 As ExternalValue
    Public Property ExternalValue_4() As ExternalValue
        Get
            If m_ExternalValue4 Is Nothing Then
                m_ExternalValue4 = New ExternalValue
            End If
            Return Me.m_ExternalValue4
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue4 = value
        End Set
    End Property

    ''' <summary>
    ''' ExternalValue_5 is the last slot; a seventh value has no field here.
    ''' </summary>
    Private m_ExternalValue5 As ExternalValue
    Public Property ExternalValue_5() As ExternalValue
        Get
            If m_ExternalValue5 Is Nothing Then
                m_ExternalValue5 = New ExternalValue
            End If
            Return Me.m_ExternalValue5
        End Get
        Set(ByVal value As ExternalValue)
            Me.m_ExternalValue5 = value
        End Set
    End Property
End Class

#End Region

#Region "Reading MBParameterTemplates: Occupancy"
''' <summary>
''' Five XML_Register slots with the same lazy rule as LCD.
''' </summary>
<System.Serializable()> Public Class Occupancy
    ''' <summary>
    ''' The field keeps the Occup prefix but the property drops it, exposing m_OccupLoweringValue as
    ''' cpLoweringValue; the other four fields and properties share their base names.
    ''' </summary>
    Private m_OccupLoweringValue As XML_Register
    Public Property cpLoweringValue() As XML_Register
        Get
            If m_OccupLoweringValue Is Nothing Then
                m_OccupLoweringValue = New XML_Register
            End If
            Return Me.m_OccupLoweringValue
        End Get
        Set(ByVal value As XML_Register)
            Me.m_OccupLoweringValue = value
        End Set
    End Property

    Private m_OccupReset As XML_Register
    Public Property cpOccupReset() As XML_Register
        Get
            If m_OccupReset Is Nothing Then
                m_OccupReset = New XML_Register
            End If
            Return Me.m_OccupReset
        End Get
        Set(ByVal value As XML_Register)
            Me.m_OccupReset = value
        End Set
    End Property

    ''' <summary>
    ''' cpUseSetpOffsAtUnoccupiedMode is read and stored like the other slots; this class makes no
    ''' link to the Setpoints part of the template.
    ''' </summary>
    Private m_UseSetpOffsAtUnoccupiedMode As XML_Register
    Public Property cpUseSetpOffsAtUnoccupiedMode() As XML_Register
        Get
            If m_UseSetpOffsAtUnoccupiedMode Is Nothing Then
                m_UseSetpOffsAtUnoccupiedMode = New XML_Register
            End If
            Return Me.m_UseSetpOffsAtUnoccupiedMode
        End Get
        Set(ByVal value As XML_Register)
            Me.m_UseSetpOffsAtUnoccupiedMode = value
        End Set
    End Property

    Private m_OccupBypass As XML_Register
    Public Property cpOccupBypass() As XML_Register
        Get
            If m_OccupBypass Is Nothing Then
                m_OccupBypass = New XML_Register
            End If
            Return Me.m_OccupBypass
        End Get
        Set(ByVal value As XML_Register)
            Me.m_OccupBypass = value
        End Set
    End Property

    ''' <summary>
    ''' ccShowOccup uses the cc prefix, as the ShowLine slots of LCD do.
    ''' </summary>
    Private m_ShowOccup As XML_Register
    Public Property ccShowOccup() As XML_Register
        Get
            If m_ShowOccup Is Nothing Then
                m_ShowOccup = New XML_Register
            End If
            Return Me.m_ShowOccup
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowOccup = value
        End Set
    End Property
End Class
#End Region

#Region "Reading MBParameterTemplates: FanCoils "
''' <summary>
''' Six XML_Register slots, four with the cp prefix and two with cc, all created on first read.
''' </summary>
<System.Serializable()> Public Class FanCoils
    ''' <summary>
    ''' cpLowestFanStage and cpFanStages are independent slots; nothing here keeps the lowest stage
    ''' within the stage count.
    ''' </summary>
    Private m_LowestFanStage As XML_Register
    Public Property cpLowestFanStage() As XML_Register
        Get
            If m_LowestFanStage Is Nothing Then
                m_LowestFanStage = New XML_Register
            End If
            Return Me.m_LowestFanStage
        End Get
        Set(ByVal value As XML_Register)
            Me.m_LowestFanStage = value
        End Set
    End Property

    Private m_FanStages As XML_Register
    Public Property cpFanStages() As XML_Register
        Get
            If m_FanStages Is Nothing Then
                m_FanStages = New XML_Register
            End If
            Return Me.m_FanStages
        End Get
        Set(ByVal value As XML_Register)
            Me.m_FanStages = value
        End Set
    End Property

    Private m_StageReset As XML_Register
    Public Property cpStageReset() As XML_Register
        Get
            If m_StageReset Is Nothing Then
                m_StageReset = New XML_Register
            End If
            Return Me.m_StageReset
        End Get
        Set(ByVal value As XML_Register)
            Me.m_StageReset = value
        End Set
    End Property

    ''' <summary>
    ''' cpFanOffAutoOnly and cpStageReset hold registers as given; nothing here ties them to the
    ''' stage slots.
    ''' </summary>
    Private m_FanOffAutoOnly As XML_Register
    Public Property cpFanOffAutoOnly() As XML_Register
        Get
            If m_FanOffAutoOnly Is Nothing Then
                m_FanOffAutoOnly = New XML_Register
            End If
            Return Me.m_FanOffAutoOnly
        End Get
        Set(ByVal value As XML_Register)
            Me.m_FanOffAutoOnly = value
        End Set
    End Property

    Private m_ShowFan As XML_Register
    Public Property ccShowFan() As XML_Register
        Get
            If m_ShowFan Is Nothing Then
                m_ShowFan = New XML_Register
            End If
            Return Me.m_ShowFan
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowFan = value
        End Set
    End Property

    Private m_ShowStageAuto As XML_Register
    Public Property ccShowStageAuto() As XML_Register
        Get
            If m_ShowStageAuto Is Nothing Then
                m_ShowStageAuto = New XML_Register
            End If
            Return Me.m_ShowStageAuto
        End Get
        Set(ByVal value As XML_Register)
            Me.m_ShowStageAuto = value
        End Set
    End Property
End Class
#End Region

#Region "Reading MBParameterTemplates: Buttons"

#End Region

#Region "Reading MBParameterTemplates: Messages"
''' <summary>
''' Eight numbered message slots, 1 to 8, each its own lazily created XML_Register. There is no
''' Count field here, so every slot is always reachable.
''' </summary>
<System.Serializable()> Public Class Messages
    ''' <summary>
    ''' Numbering starts at 1 here, unlike the zero-based ExternalValue_0 to ExternalValue_5 slots
    ''' in ExternalValues.
    ''' </summary>
    Private m_Message1 As XML_Register
    Public Property cpMessage1() As XML_Register
        Get
            If m_Message1 Is Nothing Then
                m_Message1 = New XML_Register
            End If
            Return Me.m_Message1
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message1 = value
        End Set
    End Property

    Private m_Message2 As XML_Register
    Public Property cpMessage2() As XML_Register
        Get
            If m_Message2 Is Nothing Then
                m_Message2 = New XML_Register
            End If
            Return Me.m_Message2
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message2 = value
        End Set
    End Property

    Private m_Message3 As XML_Register
    Public Property cpMessage3() As XML_Register
        Get
            If m_Message3 Is Nothing Then
                m_Message3 = New XML_Register
            End If
            Return Me.m_Message3
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message3 = value
        End Set
    End Property

    Private m_Message4 As XML_Register
    Public Property cpMessage4() As XML_Register
        Get
            If m_Message4 Is Nothing Then
                m_Message4 = New XML_Register
            End If
            Return Me.m_Message4
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message4 = value
        End Set
    End Property

    Private m_Message5 As XML_Register
    Public Property cpMessage5() As XML_Register
        Get
            If m_Message5 Is Nothing Then
                m_Message5 = New XML_Register
            End If
            Return Me.m_Message5
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message5 = value
        End Set
    End Property

    Private m_Message6 As XML_Register
    Public Property cpMessage6() As XML_Register
        Get
            If m_Message6 Is Nothing Then
                m_Message6 = New XML_Register
            End If
            Return Me.m_Message6
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message6 = value
        End Set
    End Property

    Private m_Message7 As XML_Register
    Public Property cpMessage7() As XML_Register
        Get
            If m_Message7 Is Nothing Then
                m_Message7 = New XML_Register
            End If
            Return Me.m_Message7
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message7 = value
        End Set
    End Property

    ''' <summary>
    ''' cpMessage8 closes the set; a ninth message has no slot.
    ''' </summary>
    Private m_Message8 As XML_Register
    Public Property cpMessage8() As XML_Register
        Get
            If m_Message8 Is Nothing Then
                m_Message8 = New XML_Register
            End If
            Return Me.m_Message8
        End Get
        Set(ByVal value As XML_Register)
            Me.m_Message8 = value
        End Set
    End Property
End Class
#End Region

#Region "Reading MBParameterTemplates: Inputs"
''' <summary>
''' Four inputs, each described by a mode slot and a function slot. The pairs are matched only by
''' the digit in the name, with all four modes declared before all four functions.
''' </summary>
<System.Serializable()> Public Class Inputs
    Private m_InputMode1 As XML_Register
    Public Property cpInputMode1() As XML_Register
        Get
            If m_InputMode1 Is Nothing Then
                m_InputMode1 = New XML_Register
            End If
            Return Me.m_InputMode1
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputMode1 = value
        End Set
    End Property

    Private m_InputMode2 As XML_Register
    Public Property cpInputMode2() As XML_Register
        Get
            If m_InputMode2 Is Nothing Then
                m_InputMode2 = New XML_Register
            End If
            Return Me.m_InputMode2
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputMode2 = value
        End Set
    End Property

    Private m_InputMode3 As XML_Register
    Public Property cpInputMode3() As XML_Register
        Get
            If m_InputMode3 Is Nothing Then
                m_InputMode3 = New XML_Register
            End If
            Return Me.m_InputMode3
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputMode3 = value
        End Set
    End Property

    Private m_InputMode4 As XML_Register
    Public Property cpInputMode4() As XML_Register
        Get
            If m_InputMode4 Is Nothing Then
                m_InputMode4 = New XML_Register
            End If
            Return Me.m_InputMode4
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputMode4 = value
        End Set
    End Property

    ''' <summary>
    ''' cpInputFunction1 pairs with cpInputMode1 by number only; no code links the two, so updating
    ''' a mode leaves its function untouched.
    ''' </summary>
    Private m_InputFunction1 As XML_Register
    Public Property cpInputFunction1() As XML_Register
        Get
            If m_InputFunction1 Is Nothing Then
                m_InputFunction1 = New XML_Register
            End If
            Return Me.m_InputFunction1
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputFunction1 = value
        End Set
    End Property

    Private m_InputFunction2 As XML_Register
    Public Property cpInputFunction2() As XML_Register
        Get
            If m_InputFunction2 Is Nothing Then
                m_InputFunction2 = New XML_Register
            End If
            Return Me.m_InputFunction2
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputFunction2 = value
        End Set
    End Property

    Private m_InputFunction3 As XML_Register
    Public Property cpInputFunction3() As XML_Register
        Get
            If m_InputFunction3 Is Nothing Then
                m_InputFunction3 = New XML_Register
            End If
            Return Me.m_InputFunction3
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputFunction3 = value
        End Set
    End Property

    ''' <summary>
    ''' cpInputFunction4 is the last member; all eight Inputs slots use the identical
    ''' null-check-then-create getter.
    ''' </summary>
    Private m_InputFunction4 As XML_Register
    Public Property cpInputFunction4() As XML_Register
        Get
            If m_InputFunction4 Is Nothing Then
                m_InputFunction4 = New XML_Register
            End If
            Return Me.m_InputFunction4
        End Get
        Set(ByVal value As XML_Register)
            Me.m_InputFunction4 = value
        End Set
    End Property
End Class
#End Region

#Region "Reading MBParameterTemplates: Controllers"
#End Region

#Region "Sequence of reading the MBParameterTemplates"


#End Region

#End Region
