' Defines two serializable data holders: Setpoint groups an index, a name and a fixed set of
' XML_Register objects, and Setpoints holds a count plus six fixed Setpoint slots. Neither class
' computes anything; callers read and write through properties. Every register getter except
' cLockModify, and every Setpoint_n getter, stores and returns a new empty object when its field
' is Nothing, so those getters never return Nothing. Reading therefore changes state: a slot never
' read or set stays Nothing when serialized, while one that was read is written as an empty
' object. Setpoints.Count is stored on its own and is never derived from or checked against the
' six slots.
Option Explicit On 
Option Strict On

'--------------------------------------------------------------------------------------
'   Class Setpoint
'--------------------------------------------------------------------------------------
<Serializable()> _
Public Class Setpoint

    ''' <summary>
    ''' Plain stored value with no range check; the Index setter accepts any Integer, including
    ''' negatives, and neither class compares it with the Setpoint_n slot the object sits in.
    ''' </summary>
    Private m_Index As Integer
    ''' <summary>
    ''' Starts as Nothing and Name returns it unchanged, unlike the register fields, so callers
    ''' reading Name must allow for Nothing.
    ''' </summary>
    Private m_Name As String
    ''' <summary>
    ''' Backs cpUpperRange even though its own name has no cp prefix; the pairing comes from the
    ''' property body, so a search by field name must use this spelling.
    ''' </summary>
    Private m_UpperRange As XML_Register
    Private m_cpLowerRange As XML_Register
    Private m_cpStepSize As XML_Register
    Private m_cpBase As XML_Register
    ''' <summary>
    ''' Three separate unit registers, one field each, with no array or indexed access; code that
    ''' walks them has to name each property in turn.
    ''' </summary>
    Private m_cpUnitChar1 As XML_Register
    Private m_cpUnitChar2 As XML_Register
    Private m_cpUnitChar3 As XML_Register
    ''' <summary>
    ''' Fourteen numbered title registers held as separate fields, so adding or removing one means
    ''' adding or removing a field and a property and updating every caller that names it.
    ''' </summary>
    Private m_cpSetpointTitle1 As XML_Register
    Private m_cpSetpointTitle2 As XML_Register
    Private m_cpSetpointTitle3 As XML_Register
    Private m_cpSetpointTitle4 As XML_Register
    Private m_cpSetpointTitle5 As XML_Register
    Private m_cpSetpointTitle6 As XML_Register
    Private m_cpSetpointTitle7 As XML_Register
    Private m_cpSetpointTitle8 As XML_Register
    Private m_cpSetpointTitle9 As XML_Register
    Private m_cpSetpointTitle10 As XML_Register
    Private m_cpSetpointTitle11 As XML_Register
    Private m_cpSetpointTitle12 As XML_Register
    Private m_cpSetpointTitle13 As XML_Register
    Private m_cpSetpointTitle14 As XML_Register
    ''' <summary>
    ''' The four cc registers follow the same lazy pattern as the cp ones; each is independent, and
    ''' setting one never touches another.
    ''' </summary>
    Private m_ccResolution As XML_Register
    Private m_ccRepresentByModification As XML_Register
    Private m_ccShowEffective As XML_Register
    Private m_ccShowOffset As XML_Register
    ''' <summary>
    ''' hrOffset, hrBase, irOffset and irEffective are four independent fields; none is computed
    ''' from another, and none is linked to cpBase, so keeping related values consistent is up to
    ''' the caller.
    ''' </summary>
    Private m_hrOffset As XML_Register
    Private m_hrBase As XML_Register
    Private m_irOffset As XML_Register
    Private m_irEffective As XML_Register
    ''' <summary>
    ''' Unlike every other register field in this class, this one is never created by its getter, so
    ''' it stays Nothing until something assigns it.
    ''' </summary>
    Private m_cLockModify As XML_Register

    ''' <summary>
    ''' Pass-through property; the setter stores the value with no validation and raises no
    ''' notification.
    ''' </summary>
    Public Property Index() As Integer
        Get
            Return m_Index
        End Get
        Set(ByVal Value As Integer)
            m_Index = Value
        End Set
    End Property


    Public Property Name() As String
        Get
            Return m_Name
        End Get
        Set(ByVal Value As String)
            m_Name = Value
        End Set
    End Property


    ''' <summary>
    ''' On the first read the field is Nothing, so a new empty XML_Register is stored and then
    ''' returned; later reads return that same instance, which means changes made through the
    ''' returned reference stay in this Setpoint without a call to the setter.
    ''' </summary>
    Public Property cpUpperRange() As XML_Register
        Get
            If m_UpperRange Is Nothing Then m_UpperRange = New XML_Register
            Return m_UpperRange
        End Get
        Set(ByVal Value As XML_Register)
            ' The setter accepts Nothing; the next read then replaces it with a fresh empty
            ' register, so Nothing can never be seen through this getter, and earlier changes are
            ' lost.
            m_UpperRange = Value
        End Set
    End Property


    Public Property cpLowerRange() As XML_Register
        Get
            If m_cpLowerRange Is Nothing Then m_cpLowerRange = New XML_Register
            Return m_cpLowerRange
        End Get
        Set(ByVal Value As XML_Register)
            m_cpLowerRange = Value
        End Set
    End Property


    Public Property cpStepSize() As XML_Register
        Get
            If m_cpStepSize Is Nothing Then m_cpStepSize = New XML_Register
            Return m_cpStepSize
        End Get
        Set(ByVal Value As XML_Register)
            m_cpStepSize = Value
        End Set
    End Property


    ''' <summary>
    ''' cpBase and hrBase live in separate fields; writing one leaves the other unchanged.
    ''' </summary>
    Public Property cpBase() As XML_Register
        Get
            If m_cpBase Is Nothing Then m_cpBase = New XML_Register
            Return m_cpBase
        End Get
        Set(ByVal Value As XML_Register)
            m_cpBase = Value
        End Set
    End Property


    Public Property cpUnitChar1() As XML_Register
        Get
            If m_cpUnitChar1 Is Nothing Then m_cpUnitChar1 = New XML_Register
            Return m_cpUnitChar1
        End Get
        Set(ByVal Value As XML_Register)
            m_cpUnitChar1 = Value
        End Set
    End Property


    Public Property cpUnitChar2() As XML_Register
        Get
            If m_cpUnitChar2 Is Nothing Then m_cpUnitChar2 = New XML_Register
            Return m_cpUnitChar2
        End Get
        Set(ByVal Value As XML_Register)
            m_cpUnitChar2 = Value
        End Set
    End Property


    Public Property cpUnitChar3() As XML_Register
        Get
            If m_cpUnitChar3 Is Nothing Then m_cpUnitChar3 = New XML_Register
            Return m_cpUnitChar3
        End Get
        Set(ByVal Value As XML_Register)
            m_cpUnitChar3 = Value
        End Set
    End Property


    ''' <summary>
    ''' Example of the shared pattern: reading cpSetpointTitle1 twice returns one object, but
    ''' assigning a new register in between makes the second read return the new one, while the
    ''' caller's earlier reference still points to the old one.
    ''' </summary>
    Public Property cpSetpointTitle1() As XML_Register
        Get
            If m_cpSetpointTitle1 Is Nothing Then m_cpSetpointTitle1 = New XML_Register
            Return m_cpSetpointTitle1
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle1 = Value
        End Set
    End Property


    Public Property cpSetpointTitle2() As XML_Register
        Get
            If m_cpSetpointTitle2 Is Nothing Then m_cpSetpointTitle2 = New XML_Register
            Return m_cpSetpointTitle2
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle2 = Value
        End Set
    End Property


    Public Property cpSetpointTitle3() As XML_Register
        Get
            If m_cpSetpointTitle3 Is Nothing Then m_cpSetpointTitle3 = New XML_Register
            Return m_cpSetpointTitle3
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle3 = Value
        End Set
    End Property


    Public Property cpSetpointTitle4() As XML_Register
        Get
            If m_cpSetpointTitle4 Is Nothing Then m_cpSetpointTitle4 = New XML_Register
            Return m_cpSetpointTitle4
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle4 = Value
        End Set
    End Property


    Public Property cpSetpointTitle5() As XML_Register
        Get
            If m_cpSetpointTitle5 Is Nothing Then m_cpSetpointTitle5 = New XML_Register
            Return m_cpSetpointTitle5
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle5 = Value
        End Set
    End Property


    Public Property cpSetpointTitle6() As XML_Register
        Get
            If m_cpSetpointTitle6 Is Nothing Then m_cpSetpointTitle6 = New XML_Register
            Return m_cpSetpointTitle6
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle6 = Value
        End Set
    End Property


    Public Property cpSetpointTitle7() As XML_Register
        Get
            If m_cpSetpointTitle7 Is Nothing Then m_cpSetpointTitle7 = New XML_Register
            Return m_cpSetpointTitle7
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle7 = Value
        End Set
    End Property


    Public Property cpSetpointTitle8() As XML_Register
        Get
            If m_cpSetpointTitle8 Is Nothing Then m_cpSetpointTitle8 = New XML_Register
            Return m_cpSetpointTitle8
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle8 = Value
        End Set
    End Property


    Public Property cpSetpointTitle9() As XML_Register
        Get
            If m_cpSetpointTitle9 Is Nothing Then m_cpSetpointTitle9 = New XML_Register
            Return m_cpSetpointTitle9
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle9 = Value
        End Set
    End Property


    Public Property cpSetpointTitle10() As XML_Register
        Get
            If m_cpSetpointTitle10 Is Nothing Then m_cpSetpointTitle10 = New XML_Register
            Return m_cpSetpointTitle10
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle10 = Value
        End Set
    End Property


    Public Property cpSetpointTitle11() As XML_Register
        Get
            If m_cpSetpointTitle11 Is Nothing Then m_cpSetpointTitle11 = New XML_Register
            Return m_cpSetpointTitle11
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle11 = Value
        End Set
    End Property


    Public Property cpSetpointTitle12() As XML_Register
        Get
            If m_cpSetpointTitle12 Is Nothing Then m_cpSetpointTitle12 = New XML_Register
            Return m_cpSetpointTitle12
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle12 = Value
        End Set
    End Property


    Public Property cpSetpointTitle13() As XML_Register
        Get
            If m_cpSetpointTitle13 Is Nothing Then m_cpSetpointTitle13 = New XML_Register
            Return m_cpSetpointTitle13
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle13 = Value
        End Set
    End Property


    Public Property cpSetpointTitle14() As XML_Register
        Get
            If m_cpSetpointTitle14 Is Nothing Then m_cpSetpointTitle14 = New XML_Register
            Return m_cpSetpointTitle14
        End Get
        Set(ByVal Value As XML_Register)
            m_cpSetpointTitle14 = Value
        End Set
    End Property


    ''' <summary>
    ''' Same lazy creation as the cp registers; reading this property only to test a value still
    ''' leaves a created register behind for serialization.
    ''' </summary>
    Public Property ccResolution() As XML_Register
        Get
            If m_ccResolution Is Nothing Then m_ccResolution = New XML_Register
            Return m_ccResolution
        End Get
        Set(ByVal Value As XML_Register)
            m_ccResolution = Value
        End Set
    End Property


    Public Property ccRepresentByModification() As XML_Register
        Get
            If m_ccRepresentByModification Is Nothing Then m_ccRepresentByModification = New XML_Register
            Return m_ccRepresentByModification
        End Get
        Set(ByVal Value As XML_Register)
            m_ccRepresentByModification = Value
        End Set
    End Property


    Public Property ccShowEffective() As XML_Register
        Get
            If m_ccShowEffective Is Nothing Then m_ccShowEffective = New XML_Register
            Return m_ccShowEffective
        End Get
        Set(ByVal Value As XML_Register)
            m_ccShowEffective = Value
        End Set
    End Property


    Public Property ccShowOffset() As XML_Register
        Get
            If m_ccShowOffset Is Nothing Then m_ccShowOffset = New XML_Register
            Return m_ccShowOffset
        End Get
        Set(ByVal Value As XML_Register)
            m_ccShowOffset = Value
        End Set
    End Property


    Public Property hrOffset() As XML_Register
        Get
            If m_hrOffset Is Nothing Then m_hrOffset = New XML_Register
            Return m_hrOffset
        End Get
        Set(ByVal Value As XML_Register)
            m_hrOffset = Value
        End Set
    End Property


    Public Property hrBase() As XML_Register
        Get
            If m_hrBase Is Nothing Then m_hrBase = New XML_Register
            Return m_hrBase
        End Get
        Set(ByVal Value As XML_Register)
            m_hrBase = Value
        End Set
    End Property


    Public Property irOffset() As XML_Register
        Get
            If m_irOffset Is Nothing Then m_irOffset = New XML_Register
            Return m_irOffset
        End Get
        Set(ByVal Value As XML_Register)
            m_irOffset = Value
        End Set
    End Property


    ''' <summary>
    ''' Last of the lazily created registers; the property after it does not follow this pattern.
    ''' </summary>
    Public Property irEffective() As XML_Register
        Get
            If m_irEffective Is Nothing Then m_irEffective = New XML_Register
            Return m_irEffective
        End Get
        Set(ByVal Value As XML_Register)
            m_irEffective = Value
        End Set
    End Property


    ''' <summary>
    ''' Returns the field as stored, so a caller that reads it before any assignment gets Nothing
    ''' and must check for it before use.
    ''' </summary>
    Public Property cLockModify() As XML_Register
        Get
            Return m_cLockModify
        End Get
        Set(ByVal Value As XML_Register)
            ' Assigning Nothing puts the property back to its unset state, which serialization
            ' then writes as null.
            m_cLockModify = Value
        End Set
    End Property

End Class


'--------------------------------------------------------------------------------------
'   Class Setpoints
'--------------------------------------------------------------------------------------
<Serializable()> _
Public Class Setpoints

    ''' <summary>
    ''' Changed only through Count; filling or clearing a Setpoint_n slot does not update it, so a
    ''' caller that relies on Count must keep it in step with the slots itself.
    ''' </summary>
    Private m_Count As Integer
    ''' <summary>
    ''' Capacity is fixed at six separate fields, numbered 0 to 5; there is no seventh slot and no
    ''' indexed access across them.
    ''' </summary>
    Private m_Setpoint0 As Setpoint
    Private m_Setpoint1 As Setpoint
    Private m_Setpoint2 As Setpoint
    Private m_Setpoint3 As Setpoint
    Private m_Setpoint4 As Setpoint
    Private m_Setpoint5 As Setpoint

    ''' <summary>
    ''' Stores any Integer, including values above six or below zero; nothing here limits it to the
    ''' number of slots.
    ''' </summary>
    Public Property Count() As Integer
        Get
            Return m_Count
        End Get
        Set(ByVal Value As Integer)
            m_Count = Value
        End Set
    End Property

    ''' <summary>
    ''' On first read an empty Setpoint is created and kept, so a chained read such as
    ''' Setpoint_0.cpBase creates both the Setpoint and its register in one call.
    ''' </summary>
    Public Property Setpoint_0() As Setpoint
        Get
            If m_Setpoint0 Is Nothing Then m_Setpoint0 = New Setpoint
            Return m_Setpoint0
        End Get
        Set(ByVal Value As Setpoint)
            ' Assigning the same Setpoint object to two slots makes both refer to one instance, so
            ' an edit through Setpoint_0 is also seen through the other slot.
            m_Setpoint0 = Value
        End Set
    End Property

    Public Property Setpoint_1() As Setpoint
        Get
            If m_Setpoint1 Is Nothing Then m_Setpoint1 = New Setpoint
            Return m_Setpoint1
        End Get
        Set(ByVal Value As Setpoint)
            m_Setpoint1 = Value
        End Set
    End Property

    Public Property Setpoint_2() As Setpoint
        Get
            If m_Setpoint2 Is Nothing Then m_Setpoint2 = New Setpoint
            Return m_Setpoint2
        End Get
        Set(ByVal Value As Setpoint)
            m_Setpoint2 = Value
        End Set
    End Property

    ''' <summary>
    ''' Reading a higher slot such as Setpoint_3 does not create the lower slots; each slot is
    ''' created only by its own getter.
    ''' </summary>
    Public Property Setpoint_3() As Setpoint
        Get
            If m_Setpoint3 Is Nothing Then m_Setpoint3 = New Setpoint
            Return m_Setpoint3
        End Get
        Set(ByVal Value As Setpoint)
            m_Setpoint3 = Value
        End Set
    End Property

    Public Property Setpoint_4() As Setpoint
        Get
            If m_Setpoint4 Is Nothing Then m_Setpoint4 = New Setpoint
            Return m_Setpoint4
        End Get
        Set(ByVal Value As Setpoint)
            m_Setpoint4 = Value
        End Set
    End Property

    ''' <summary>
    ''' The slot number is not written into the Setpoint's Index, so a Setpoint stored here keeps
    ''' whatever Index it was given before.
    ''' </summary>
    Public Property Setpoint_5() As Setpoint
        Get
            If m_Setpoint5 Is Nothing Then m_Setpoint5 = New Setpoint
            Return m_Setpoint5
        End Get
        Set(ByVal Value As Setpoint)
            ' Assigning Nothing clears the slot until the next read recreates an empty Setpoint.
            m_Setpoint5 = Value
        End Set
    End Property

End Class
