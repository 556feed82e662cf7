''' <summary>
''' Holds one controller's settings as 32 XML_Register objects, and below it Controllers bundles up
''' to six such Controller objects with a separate count. Both classes use the same get-or-create
''' properties: a read of a Nothing field constructs the object, stores it and returns it, so chains
''' like Controller_2.cpXpHeat never meet Nothing. Setters keep the passed reference as it is, and
''' the next read replaces an assigned Nothing with a fresh, empty object. Controllers does not tie
''' Count to its six slots, so deciding which slots carry real data is left to the callers.
''' </summary>
<Serializable()> _
Public Class Controller

    ''' <summary>
    ''' All 32 fields stay Nothing until their property is read or assigned. The class declares no
    ''' constructor, so the default one leaves them that way.
    ''' </summary>
    Private m_BaseSetpointReset As XML_Register
    Private m_LoweringStandby As XML_Register
    Private m_LoweringUnoccup As XML_Register
    Private m_DeadBand As XML_Register
    Private m_AntiFreeze As XML_Register
    Private m_ControllerMode As XML_Register
    Private m_OccupSelection As XML_Register
    Private m_ValueSelection As XML_Register
    Private m_SetpointSelection As XML_Register
    Private m_HoldOffSelection As XML_Register
    Private m_PWMCycle As XML_Register
    Private m_LoweringDelay As XML_Register
    Private m_MinOnTime As XML_Register
    Private m_MinMaxMode As XML_Register
    Private m_SymbolHeatCool As XML_Register
    Private m_ShowDewpoint As XML_Register
    Private m_FanStages As XML_Register
    Private m_FanIsMain As XML_Register
    ''' <summary>
    ''' The heating group (Xp, Tn, YMin, YMax and three fan-stage registers) is mirrored by the
    ''' cooling group starting at m_XpCool, with the same seven names in the same order. Code that
    ''' fills one side can follow the same sequence for the other.
    ''' </summary>
    Private m_XpHeat As XML_Register
    Private m_TnHeat As XML_Register
    Private m_YMinHeat As XML_Register
    Private m_YMaxHeat As XML_Register
    Private m_FanStage1Heat As XML_Register
    Private m_FanStage2Heat As XML_Register
    Private m_FanStage3Heat As XML_Register
    Private m_XpCool As XML_Register
    Private m_TnCool As XML_Register
    Private m_YMinCool As XML_Register
    Private m_YMaxCool As XML_Register
    Private m_FanStage1Cool As XML_Register
    Private m_FanStage2Cool As XML_Register
    Private m_FanStage3Cool As XML_Register

    ''' <summary>
    ''' Reading returns the stored register, creating and keeping an empty one on the first read. So
    ''' Controller_0.cpBaseSetpointReset works on a brand-new Controller, and later reads see the
    ''' same object.
    ''' </summary>
    Public Property cpBaseSetpointReset() As XML_Register
        Get
            ' Because the read itself fills the field, a formatter that writes fields after this
            ' property was only looked at stores an empty register instead of Nothing.
            If m_BaseSetpointReset Is Nothing Then
                m_BaseSetpointReset = New XML_Register
            End If
            Return m_BaseSetpointReset
        End Get
        Set(ByVal value As XML_Register)
            ' Keeps the caller's reference, so two Controllers given the same XML_Register share
            ' it, and an edit through one shows in the other.
            m_BaseSetpointReset = value
        End Set
    End Property
    Public Property cpLoweringStandby() As XML_Register
        Get
            If m_LoweringStandby Is Nothing Then
                m_LoweringStandby = New XML_Register
            End If
            Return m_LoweringStandby
        End Get
        Set(ByVal value As XML_Register)
            m_LoweringStandby = value
        End Set
    End Property
    Public Property cpLoweringUnoccup() As XML_Register
        Get
            If m_LoweringUnoccup Is Nothing Then
                m_LoweringUnoccup = New XML_Register
            End If
            Return m_LoweringUnoccup
        End Get
        Set(ByVal value As XML_Register)
            m_LoweringUnoccup = value
        End Set
    End Property
    Public Property cpDeadBand() As XML_Register
        Get
            If m_DeadBand Is Nothing Then
                m_DeadBand = New XML_Register
            End If
            Return m_DeadBand
        End Get
        Set(ByVal value As XML_Register)
            m_DeadBand = value
        End Set
    End Property
    Public Property cpAntiFreeze() As XML_Register
        Get
            If m_AntiFreeze Is Nothing Then
                m_AntiFreeze = New XML_Register
            End If
            Return m_AntiFreeze
        End Get
        Set(ByVal value As XML_Register)
            m_AntiFreeze = value
        End Set
    End Property
    ''' <summary>
    ''' As with every register here, no value check happens in this class; the setter accepts any
    ''' XML_Register, or Nothing.
    ''' </summary>
    Public Property cpControllerMode() As XML_Register
        Get
            If m_ControllerMode Is Nothing Then
                m_ControllerMode = New XML_Register
            End If
            Return m_ControllerMode
        End Get
        Set(ByVal value As XML_Register)
            m_ControllerMode = value
        End Set
    End Property
    Public Property cpOccupSelection() As XML_Register
        Get
            If m_OccupSelection Is Nothing Then
                m_OccupSelection = New XML_Register
            End If
            Return m_OccupSelection
        End Get
        Set(ByVal value As XML_Register)
            m_OccupSelection = value
        End Set
    End Property
    Public Property cpValueSelection() As XML_Register
        Get
            If m_ValueSelection Is Nothing Then
                m_ValueSelection = New XML_Register
            End If
            Return m_ValueSelection
        End Get
        Set(ByVal value As XML_Register)
            m_ValueSelection = value
        End Set
    End Property
    Public Property cpSetpointSelection() As XML_Register
        Get
            If m_SetpointSelection Is Nothing Then
                m_SetpointSelection = New XML_Register
            End If
            Return m_SetpointSelection
        End Get
        Set(ByVal value As XML_Register)
            m_SetpointSelection = value
        End Set
    End Property
    Public Property cpHoldOffSelection() As XML_Register
        Get
            If m_HoldOffSelection Is Nothing Then
                m_HoldOffSelection = New XML_Register
            End If
            Return m_HoldOffSelection
        End Get
        Set(ByVal value As XML_Register)
            m_HoldOffSelection = value
        End Set
    End Property
    Public Property cpPWMCycle() As XML_Register
        Get
            If m_PWMCycle Is Nothing Then
                m_PWMCycle = New XML_Register
            End If
            Return m_PWMCycle
        End Get
        Set(ByVal value As XML_Register)
            m_PWMCycle = value
        End Set
    End Property
    Public Property cpLoweringDelay() As XML_Register
        Get
            If m_LoweringDelay Is Nothing Then
                m_LoweringDelay = New XML_Register
            End If
            Return m_LoweringDelay
        End Get
        Set(ByVal value As XML_Register)
            m_LoweringDelay = value
        End Set
    End Property
    Public Property cpMinOnTime() As XML_Register
        Get
            If m_MinOnTime Is Nothing Then
                m_MinOnTime = New XML_Register
            End If
            Return m_MinOnTime
        End Get
        Set(ByVal value As XML_Register)
            m_MinOnTime = value
        End Set
    End Property
    Public Property cpMinMaxMode() As XML_Register
        Get
            If m_MinMaxMode Is Nothing Then
                m_MinMaxMode = New XML_Register
            End If
            Return m_MinMaxMode
        End Get
        Set(ByVal value As XML_Register)
            m_MinMaxMode = value
        End Set
    End Property
    Public Property cpSymbolHeatCool() As XML_Register
        Get
            If m_SymbolHeatCool Is Nothing Then
                m_SymbolHeatCool = New XML_Register
            End If
            Return m_SymbolHeatCool
        End Get
        Set(ByVal value As XML_Register)
            m_SymbolHeatCool = value
        End Set
    End Property
    Public Property cpShowDewpoint() As XML_Register
        Get
            If m_ShowDewpoint Is Nothing Then
                m_ShowDewpoint = New XML_Register
            End If
            Return m_ShowDewpoint
        End Get
        Set(ByVal value As XML_Register)
            m_ShowDewpoint = value
        End Set
    End Property
    ''' <summary>
    ''' This register is held separately from the six per-side fan-stage registers below. This class
    ''' does not link them, so keeping them consistent rests with the code that fills them.
    ''' </summary>
    Public Property cpFanStages() As XML_Register
        Get
            If m_FanStages Is Nothing Then
                m_FanStages = New XML_Register
            End If
            Return m_FanStages
        End Get
        Set(ByVal value As XML_Register)
            m_FanStages = value
        End Set
    End Property
    Public Property cpFanIsMain() As XML_Register
        Get
            If m_FanIsMain Is Nothing Then
                m_FanIsMain = New XML_Register
            End If
            Return m_FanIsMain
        End Get
        Set(ByVal value As XML_Register)
            m_FanIsMain = value
        End Set
    End Property
    ''' <summary>
    ''' Begins the heating group. Like every property here, it returns the same XML_Register on each
    ''' read until a setter replaces it.
    ''' </summary>
    Public Property cpXpHeat() As XML_Register
        Get
            If m_XpHeat Is Nothing Then
                m_XpHeat = New XML_Register
            End If
            Return m_XpHeat
        End Get
        Set(ByVal value As XML_Register)
            m_XpHeat = value
        End Set
    End Property
    Public Property cpTnHeat() As XML_Register
        Get
            If m_TnHeat Is Nothing Then
                m_TnHeat = New XML_Register
            End If
            Return m_TnHeat
        End Get
        Set(ByVal value As XML_Register)
            m_TnHeat = value
        End Set
    End Property
    Public Property cpYMinHeat() As XML_Register
        Get
            If m_YMinHeat Is Nothing Then
                m_YMinHeat = New XML_Register
            End If
            Return m_YMinHeat
        End Get
        Set(ByVal value As XML_Register)
            m_YMinHeat = value
        End Set
    End Property
    Public Property cpYMaxHeat() As XML_Register
        Get
            If m_YMaxHeat Is Nothing Then
                m_YMaxHeat = New XML_Register
            End If
            Return m_YMaxHeat
        End Get
        Set(ByVal value As XML_Register)
            m_YMaxHeat = value
        End Set
    End Property
    ''' <summary>
    ''' First of three heating fan-stage registers. Each has its own field and getter, so reading
    ''' cpFanStage3Heat alone creates only that one and leaves stages 1 and 2 as Nothing.
    ''' </summary>
    Public Property cpFanStage1Heat() As XML_Register
        Get
            If m_FanStage1Heat Is Nothing Then
                m_FanStage1Heat = New XML_Register
            End If
            Return m_FanStage1Heat
        End Get
        Set(ByVal value As XML_Register)
            m_FanStage1Heat = value
        End Set
    End Property
    Public Property cpFanStage2Heat() As XML_Register
        Get
            If m_FanStage2Heat Is Nothing Then
                m_FanStage2Heat = New XML_Register
            End If
            Return m_FanStage2Heat
        End Get
        Set(ByVal value As XML_Register)
            m_FanStage2Heat = value
        End Set
    End Property
    Public Property cpFanStage3Heat() As XML_Register
        Get
            If m_FanStage3Heat Is Nothing Then
                m_FanStage3Heat = New XML_Register
            End If
            Return m_FanStage3Heat
        End Get
        Set(ByVal value As XML_Register)
            m_FanStage3Heat = value
        End Set
    End Property
    ''' <summary>
    ''' Start of the cooling group. Assigning cpXpHeat leaves m_XpCool untouched, but passing one
    ''' XML_Register to both makes them share one object, so an edit through either shows in both.
    ''' </summary>
    Public Property cpXpCool() As XML_Register
        Get
            If m_XpCool Is Nothing Then
                m_XpCool = New XML_Register
            End If
            Return m_XpCool
        End Get
        Set(ByVal value As XML_Register)
            m_XpCool = value
        End Set
    End Property
    Public Property cpTnCool() As XML_Register
        Get
            If m_TnCool Is Nothing Then
                m_TnCool = New XML_Register
            End If
            Return m_TnCool
        End Get
        Set(ByVal value As XML_Register)
            m_TnCool = value
        End Set
    End Property
    Public Property cpYMinCool() As XML_Register
        Get
            If m_YMinCool Is Nothing Then
                m_YMinCool = New XML_Register
            End If
            Return m_YMinCool
        End Get
        Set(ByVal value As XML_Register)
            m_YMinCool = value
        End Set
    End Property
    Public Property cpYMaxCool() As XML_Register
        Get
            If m_YMaxCool Is Nothing Then
                m_YMaxCool = New XML_Register
            End If
            Return m_YMaxCool
        End Get
        Set(ByVal value As XML_Register)
            m_YMaxCool = value
        End Set
    End Property
    Public Property cpFanStage1Cool() As XML_Register
        Get
            If m_FanStage1Cool Is Nothing Then
                m_FanStage1Cool = New XML_Register
            End If
            Return m_FanStage1Cool
        End Get
        Set(ByVal value As XML_Register)
            m_FanStage1Cool = value
        End Set
    End Property
    Public Property cpFanStage2Cool() As XML_Register
        Get
            If m_FanStage2Cool Is Nothing Then
                m_FanStage2Cool = New XML_Register
            End If
            Return m_FanStage2Cool
        End Get
        Set(ByVal value As XML_Register)
            m_FanStage2Cool = value
        End Set
    End Property
    ''' <summary>
    ''' Last property of Controller. A new setting needs its own field and a property with this same
    ''' get-or-create body; otherwise it would read as Nothing on a new Controller.
    ''' </summary>
    Public Property cpFanStage3Cool() As XML_Register
        Get
            If m_FanStage3Cool Is Nothing Then
                m_FanStage3Cool = New XML_Register
            End If
            Return m_FanStage3Cool
        End Get
        Set(ByVal value As XML_Register)
            ' Replacing this register after it was handed out detaches the old reference: edits
            ' made through it no longer reach this Controller.
            m_FanStage3Cool = value
        End Set
    End Property

End Class

''' <summary>
''' Bundles a count and six fixed controller slots. The slots are separate properties, not an array,
''' so they cannot be looped over by index without naming each one.
''' </summary>
<Serializable()> _
Public Class Controllers
    ''' <summary>
    ''' A plain integer with a default of 0; nothing here updates it when a slot is read or
    ''' assigned.
    ''' </summary>
    Private m_Count As Integer
    Private m_Controller0 As Controller
    Private m_Controller1 As Controller
    Private m_Controller2 As Controller
    Private m_Controller3 As Controller
    Private m_Controller4 As Controller
    Private m_Controller5 As Controller
    ''' <summary>
    ''' Count is stored exactly as given, with no range check. Count = 3 neither creates slots 0 to
    ''' 2 nor clears slots 3 to 5, and Count = 7 is accepted even though only six slots exist.
    ''' </summary>
    Public Property Count() As Integer
        Get
            Return m_Count
        End Get
        Set(ByVal value As Integer)
            m_Count = value
        End Set
    End Property
    ''' <summary>
    ''' Reading any slot builds a new Controller if the slot is empty, whatever Count says. With
    ''' Count = 2, a read of Controller_4 still returns an instance and leaves it stored.
    ''' </summary>
    Public Property Controller_0() As Controller
        Get
            ' Creating a Controller here allocates only the Controller itself; its registers are
            ' still built one by one by their own getters.
            If m_Controller0 Is Nothing Then
                m_Controller0 = New Controller
            End If
            Return m_Controller0
        End Get
        Set(ByVal value As Controller)
            ' Assigning Nothing empties the slot; the next read then returns a fresh Controller
            ' whose 32 registers are all Nothing.
            m_Controller0 = value
        End Set
    End Property
    Public Property Controller_1() As Controller
        Get
            If m_Controller1 Is Nothing Then
                m_Controller1 = New Controller
            End If
            Return m_Controller1
        End Get
        Set(ByVal value As Controller)
            m_Controller1 = value
        End Set
    End Property
    ''' <summary>
    ''' Slots do not shift: clearing Controller_1 by assigning Nothing leaves Controller_2 where it
    ''' is, unlike removing an item from a list.
    ''' </summary>
    Public Property Controller_2() As Controller
        Get
            If m_Controller2 Is Nothing Then
                m_Controller2 = New Controller
            End If
            Return m_Controller2
        End Get
        Set(ByVal value As Controller)
            m_Controller2 = value
        End Set
    End Property
    Public Property Controller_3() As Controller
        Get
            If m_Controller3 Is Nothing Then
                m_Controller3 = New Controller
            End If
            Return m_Controller3
        End Get
        Set(ByVal value As Controller)
            m_Controller3 = value
        End Set
    End Property
    Public Property Controller_4() As Controller
        Get
            If m_Controller4 Is Nothing Then
                m_Controller4 = New Controller
            End If
            Return m_Controller4
        End Get
        Set(ByVal value As Controller)
            m_Controller4 = value
        End Set
    End Property
    ''' <summary>
    ''' Sixth and last slot. Indexes run from 0 to 5, so a seventh controller needs a new field and
    ''' property here.
    ''' </summary>
    Public Property Controller_5() As Controller
        Get
            If m_Controller5 Is Nothing Then
                m_Controller5 = New Controller
            End If
            Return m_Controller5
        End Get
        Set(ByVal value As Controller)
            ' Stores the given Controller as it is. The same instance may sit in several slots,
            ' and a change made through one slot then shows in the others.
            m_Controller5 = value
        End Set
    End Property
End Class
