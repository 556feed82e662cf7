''' <summary>
''' Holds fifteen timetable entries. Entry n is the seven day registers cpTTMondayn to cpTTSundayn
''' plus cpTTHoursn, cpTTMinutesn, cpTTActionn and cpTTActionIndexn. That makes 15 × 7 = 105 day
''' registers and 15 × 4 = 60 time and action registers, 165 in all. Only the number suffix ties the
''' parts of an entry together.
''' </summary>
<Serializable()> _
Public Class TimeTable
    ' Store days and times for each action from tab Time Table
    Private m_TTMonday1 As XML_Register
    ''' <summary>
    ''' Every property in this class follows the same lazy pattern. The getter never returns
    ''' Nothing, and a new table allocates no register until one is read.
    ''' </summary>
    Public Property cpTTMonday1() As XML_Register
        Get
            ' Is Nothing only compiles for reference types, so XML_Register is a class. The
            ' returned object is shared, not copied.
            If (m_TTMonday1 Is Nothing) Then
                ' The new register is kept in the field before it is returned. Changes made
                ' through the returned object therefore stay in this table rather than landing on
                ' a throwaway instance.
                m_TTMonday1 = New XML_Register()
            End If
            ' Once this line has run, m_TTMonday1 holds an object until the setter puts Nothing
            ' back, so a read cannot be undone. Later code therefore cannot tell a register that
            ' was deliberately set apart from one that was only read.
            Return m_TTMonday1
        End Get
        Set(ByVal value As XML_Register)
            ' The setter stores the caller's reference as given, so this table and the caller
            ' share one object afterwards. Nothing is accepted; the field stays Nothing until the
            ' next read, which puts a fresh empty register in its place.
            m_TTMonday1 = value
        End Set
    End Property

    ''' <summary>
    ''' Counted in declaration order, Tuesday 1 is register 2 of 165. For any entry n the Monday
    ''' register sits at 7n − 6, so entry 1 spans registers 1 to 7.
    ''' </summary>
    Private m_TTTuesday1 As XML_Register
    ''' <summary>
    ''' Within each entry the day registers are declared Monday first and Sunday last. Any code that
    ''' walks the days by position has to follow that order.
    ''' </summary>
    Public Property cpTTTuesday1() As XML_Register
        Get
            ' The test looks only at whether the field holds an object, not at what the register
            ' contains. An existing register that carries no useful value is returned unchanged
            ' rather than replaced.
            If (m_TTTuesday1 Is Nothing) Then
                m_TTTuesday1 = New XML_Register()
            End If
            Return m_TTTuesday1
        End Get
        Set(ByVal value As XML_Register)
            ' After cpTTTuesday1 = r, a read of cpTTTuesday1 returns r itself, provided r is not
            ' Nothing and no other assignment comes in between.
            m_TTTuesday1 = value
        End Set
    End Property

    ''' <summary>
    ''' No constructor is declared, so Visual Basic supplies a parameterless one. This field, like
    ''' the other 164 backing fields, starts as Nothing.
    ''' </summary>
    Private m_TTWednesday1 As XML_Register
    Public Property cpTTWednesday1() As XML_Register
        Get
            If (m_TTWednesday1 Is Nothing) Then
                m_TTWednesday1 = New XML_Register()
            End If
            Return m_TTWednesday1
        End Get
        Set(ByVal value As XML_Register)
            ' The setter validates nothing, raises no event and touches only this one field.
            ' Monday 1, Tuesday 1 and the entry 1 time registers keep whatever they held.
            m_TTWednesday1 = value
        End Set
    End Property

    Private m_TTThursday1 As XML_Register
    Public Property cpTTThursday1() As XML_Register
        Get
            If (m_TTThursday1 Is Nothing) Then
                m_TTThursday1 = New XML_Register()
            End If
            Return m_TTThursday1
        End Get
        Set(ByVal value As XML_Register)
            ' Assigning one register to two properties, for example cpTTThursday1 = cpTTFriday1,
            ' leaves both names reading a single object. A change made through either name is then
            ' seen through both.
            m_TTThursday1 = value
        End Set
    End Property

    Private m_TTFriday1 As XML_Register
    Public Property cpTTFriday1() As XML_Register
        Get
            If (m_TTFriday1 Is Nothing) Then
                m_TTFriday1 = New XML_Register()
            End If
            Return m_TTFriday1
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday1 = value
        End Set
    End Property

    ''' <summary>
    ''' All fifteen Saturday fields and properties carry the spelling Satureday, as here. Any search
    ''' or lookup for them by name has to use that spelling.
    ''' </summary>
    Private m_TTSatureday1 As XML_Register
    Public Property cpTTSatureday1() As XML_Register
        Get
            If (m_TTSatureday1 Is Nothing) Then
                m_TTSatureday1 = New XML_Register()
            End If
            Return m_TTSatureday1
        End Get
        Set(ByVal value As XML_Register)
            ' Once a different object is assigned, the register held here before is no longer
            ' reachable through this table. A caller still holding the old reference changes only
            ' that detached object.
            m_TTSatureday1 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 1 is register 7 in declaration order. The time registers that complete entry 1 start
    ''' at register 106, 99 places further on.
    ''' </summary>
    Private m_TTSunday1 As XML_Register
    ''' <summary>
    ''' Sunday closes entry 1's day block. The time and action for this entry are cpTTHours1,
    ''' cpTTMinutes1, cpTTAction1 and cpTTActionIndex1, declared after all fifteen day blocks.
    ''' </summary>
    Public Property cpTTSunday1() As XML_Register
        Get
            ' Reading this getter before the table is serialized changes what gets written. The
            ' class is marked Serializable, so runtime serialization saves it field by field, and
            ' after a read this field holds an empty register instead of Nothing.
            If (m_TTSunday1 Is Nothing) Then
                m_TTSunday1 = New XML_Register()
            End If
            Return m_TTSunday1
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday1 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 2's day registers occupy positions 8 to 14 in declaration order, from 7 × 2 − 6 = 8
    ''' for Monday to 7 × 2 = 14 for Sunday.
    ''' </summary>
    Private m_TTMonday2 As XML_Register
    ''' <summary>
    ''' Entry 2 day registers. They pair with cpTTHours2, cpTTMinutes2, cpTTAction2 and
    ''' cpTTActionIndex2 by suffix only; nothing here checks that both halves of the entry are
    ''' filled.
    ''' </summary>
    Public Property cpTTMonday2() As XML_Register
        Get
            If (m_TTMonday2 Is Nothing) Then
                m_TTMonday2 = New XML_Register()
            End If
            ' On a fresh table the first read of cpTTMonday2 creates the register, and each later
            ' read returns that same object. Two callers that both read it end up working on one
            ' register.
            Return m_TTMonday2
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday2 = value
        End Set
    End Property

    Private m_TTTuesday2 As XML_Register
    Public Property cpTTTuesday2() As XML_Register
        Get
            If (m_TTTuesday2 Is Nothing) Then
                m_TTTuesday2 = New XML_Register()
            End If
            Return m_TTTuesday2
        End Get
        Set(ByVal value As XML_Register)
            ' Setting Tuesday 2 to Nothing clears only this field. Clearing all of entry 2 takes
            ' eleven assignments: the seven day properties plus cpTTHours2, cpTTMinutes2,
            ' cpTTAction2 and cpTTActionIndex2.
            m_TTTuesday2 = value
        End Set
    End Property

    Private m_TTWednesday2 As XML_Register
    Public Property cpTTWednesday2() As XML_Register
        Get
            If (m_TTWednesday2 Is Nothing) Then
                m_TTWednesday2 = New XML_Register()
            End If
            Return m_TTWednesday2
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday2 = value
        End Set
    End Property

    Private m_TTThursday2 As XML_Register
    Public Property cpTTThursday2() As XML_Register
        Get
            If (m_TTThursday2 Is Nothing) Then
                m_TTThursday2 = New XML_Register()
            End If
            Return m_TTThursday2
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday2 = value
        End Set
    End Property

    ''' <summary>
    ''' Friday 2 is register 12. The k-th day of entry n, counting Monday as k = 1, sits at 7n − 7 +
    ''' k, here 14 − 7 + 5 = 12.
    ''' </summary>
    Private m_TTFriday2 As XML_Register
    Public Property cpTTFriday2() As XML_Register
        Get
            If (m_TTFriday2 Is Nothing) Then
                m_TTFriday2 = New XML_Register()
            End If
            Return m_TTFriday2
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday2 = value
        End Set
    End Property

    Private m_TTSatureday2 As XML_Register
    Public Property cpTTSatureday2() As XML_Register
        Get
            If (m_TTSatureday2 Is Nothing) Then
                m_TTSatureday2 = New XML_Register()
            End If
            Return m_TTSatureday2
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday2 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 2 is register 14 and closes the second day block. The matching cpTTHours2 sits at
    ''' 110, which is 102 + 4 × 2.
    ''' </summary>
    Private m_TTSunday2 As XML_Register
    Public Property cpTTSunday2() As XML_Register
        Get
            If (m_TTSunday2 Is Nothing) Then
                m_TTSunday2 = New XML_Register()
            End If
            Return m_TTSunday2
        End Get
        Set(ByVal value As XML_Register)
            ' Assigning tableB.cpTTSunday2 = tableA.cpTTSunday2 makes two tables share one
            ' register. Copying entries between tables through these setters therefore links the
            ' tables instead of duplicating the registers.
            m_TTSunday2 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 3 covers day registers 15 to 21 (7 × 3 − 6 to 7 × 3) and time and action registers 114
    ''' to 117, which is 102 + 4 × 3 to 105 + 4 × 3.
    ''' </summary>
    Private m_TTMonday3 As XML_Register
    ''' <summary>
    ''' Entry 3 day registers. They pair with cpTTHours3, cpTTMinutes3, cpTTAction3 and
    ''' cpTTActionIndex3 further down.
    ''' </summary>
    Public Property cpTTMonday3() As XML_Register
        Get
            ' Inspecting this property in a debugger watch window also runs the getter. Merely
            ' looking at cpTTMonday3 while debugging therefore leaves a new register in the field.
            If (m_TTMonday3 Is Nothing) Then
                m_TTMonday3 = New XML_Register()
            End If
            Return m_TTMonday3
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday3 = value
        End Set
    End Property

    Private m_TTTuesday3 As XML_Register
    Public Property cpTTTuesday3() As XML_Register
        Get
            If (m_TTTuesday3 Is Nothing) Then
                m_TTTuesday3 = New XML_Register()
            End If
            Return m_TTTuesday3
        End Get
        Set(ByVal value As XML_Register)
            ' None of the backing fields is declared Shared, so each TimeTable keeps its own
            ' Tuesday 3. Two tables affect each other only if they are handed the same register
            ' object.
            m_TTTuesday3 = value
        End Set
    End Property

    Private m_TTWednesday3 As XML_Register
    Public Property cpTTWednesday3() As XML_Register
        Get
            If (m_TTWednesday3 Is Nothing) Then
                m_TTWednesday3 = New XML_Register()
            End If
            Return m_TTWednesday3
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday3 = value
        End Set
    End Property

    ''' <summary>
    ''' Thursday 3 is register 18 (21 − 7 + 4), three places before Sunday 3 at register 21.
    ''' </summary>
    Private m_TTThursday3 As XML_Register
    Public Property cpTTThursday3() As XML_Register
        Get
            If (m_TTThursday3 Is Nothing) Then
                m_TTThursday3 = New XML_Register()
            End If
            Return m_TTThursday3
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday3 = value
        End Set
    End Property

    Private m_TTFriday3 As XML_Register
    Public Property cpTTFriday3() As XML_Register
        Get
            If (m_TTFriday3 Is Nothing) Then
                m_TTFriday3 = New XML_Register()
            End If
            Return m_TTFriday3
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday3 = value
        End Set
    End Property

    ''' <summary>
    ''' Saturday 3 is register 20, from 7 × 3 − 1. In every day block Saturday sits directly before
    ''' the Sunday that ends the block.
    ''' </summary>
    Private m_TTSatureday3 As XML_Register
    Public Property cpTTSatureday3() As XML_Register
        Get
            If (m_TTSatureday3 Is Nothing) Then
                m_TTSatureday3 = New XML_Register()
            End If
            Return m_TTSatureday3
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday3 = value
        End Set
    End Property

    ''' <summary>
    ''' On a table that has never been read, reading all seven day registers of entry 3 creates
    ''' seven objects. Reading the whole entry, including its four time and action registers,
    ''' creates eleven.
    ''' </summary>
    Private m_TTSunday3 As XML_Register
    Public Property cpTTSunday3() As XML_Register
        Get
            If (m_TTSunday3 Is Nothing) Then
                m_TTSunday3 = New XML_Register()
            End If
            Return m_TTSunday3
        End Get
        Set(ByVal value As XML_Register)
            ' A new TimeTable and a table whose Sunday 3 was just set to Nothing behave alike from
            ' here. Both hold Nothing in this field until the first read creates a register.
            m_TTSunday3 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 4 covers day registers 22 to 28 and time and action registers 118 to 121, where 102 +
    ''' 4 × 4 = 118.
    ''' </summary>
    Private m_TTMonday4 As XML_Register
    ''' <summary>
    ''' Entry 4 day registers. They pair with cpTTHours4, cpTTMinutes4, cpTTAction4 and
    ''' cpTTActionIndex4 further down.
    ''' </summary>
    Public Property cpTTMonday4() As XML_Register
        Get
            If (m_TTMonday4 Is Nothing) Then
                m_TTMonday4 = New XML_Register()
            End If
            Return m_TTMonday4
        End Get
        Set(ByVal value As XML_Register)
            ' The parameter is ByVal, but XML_Register is a reference type, so ByVal copies only
            ' the reference. The register object itself is not duplicated by this call.
            m_TTMonday4 = value
        End Set
    End Property

    Private m_TTTuesday4 As XML_Register
    Public Property cpTTTuesday4() As XML_Register
        Get
            If (m_TTTuesday4 Is Nothing) Then
                m_TTTuesday4 = New XML_Register()
            End If
            Return m_TTTuesday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday4 = value
        End Set
    End Property

    ''' <summary>
    ''' Wednesday 4 is register 24, from 7 × 4 − 7 + 3. Code that walks the week by offset from
    ''' Monday 4 at 22 adds 2 to reach it.
    ''' </summary>
    Private m_TTWednesday4 As XML_Register
    Public Property cpTTWednesday4() As XML_Register
        Get
            If (m_TTWednesday4 Is Nothing) Then
                m_TTWednesday4 = New XML_Register()
            End If
            Return m_TTWednesday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday4 = value
        End Set
    End Property

    Private m_TTThursday4 As XML_Register
    Public Property cpTTThursday4() As XML_Register
        Get
            If (m_TTThursday4 Is Nothing) Then
                m_TTThursday4 = New XML_Register()
            End If
            Return m_TTThursday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday4 = value
        End Set
    End Property

    Private m_TTFriday4 As XML_Register
    Public Property cpTTFriday4() As XML_Register
        Get
            If (m_TTFriday4 Is Nothing) Then
                m_TTFriday4 = New XML_Register()
            End If
            Return m_TTFriday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday4 = value
        End Set
    End Property

    ''' <summary>
    ''' Comparing with Is, as in cpTTSatureday4 Is cpTTSunday4, gives True only after one object was
    ''' assigned to both. Registers created lazily by two getters are always separate New instances.
    ''' </summary>
    Private m_TTSatureday4 As XML_Register
    Public Property cpTTSatureday4() As XML_Register
        Get
            If (m_TTSatureday4 Is Nothing) Then
                m_TTSatureday4 = New XML_Register()
            End If
            Return m_TTSatureday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday4 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 4 is register 28 and Monday 5 follows at 29. Day blocks follow one another with no
    ''' gap, so the fifteen blocks fill registers 1 to 105 without holes.
    ''' </summary>
    Private m_TTSunday4 As XML_Register
    Public Property cpTTSunday4() As XML_Register
        Get
            If (m_TTSunday4 Is Nothing) Then
                m_TTSunday4 = New XML_Register()
            End If
            Return m_TTSunday4
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday4 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 5 covers day registers 29 to 35 and time and action registers 122 to 125.
    ''' </summary>
    Private m_TTMonday5 As XML_Register
    ''' <summary>
    ''' Entry 5 day registers. They pair with cpTTHours5, cpTTMinutes5, cpTTAction5 and
    ''' cpTTActionIndex5 further down.
    ''' </summary>
    Public Property cpTTMonday5() As XML_Register
        Get
            ' If a serializer walks the public properties instead of the fields, it runs every
            ' getter. All 165 registers then exist afterwards, even on a table that was fresh
            ' before.
            If (m_TTMonday5 Is Nothing) Then
                m_TTMonday5 = New XML_Register()
            End If
            Return m_TTMonday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday5 = value
        End Set
    End Property

    Private m_TTTuesday5 As XML_Register
    Public Property cpTTTuesday5() As XML_Register
        Get
            If (m_TTTuesday5 Is Nothing) Then
                m_TTTuesday5 = New XML_Register()
            End If
            Return m_TTTuesday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday5 = value
        End Set
    End Property

    ''' <summary>
    ''' Wednesday 5 is register 31, from 35 − 7 + 3, two places after Monday 5 at 29.
    ''' </summary>
    Private m_TTWednesday5 As XML_Register
    Public Property cpTTWednesday5() As XML_Register
        Get
            If (m_TTWednesday5 Is Nothing) Then
                m_TTWednesday5 = New XML_Register()
            End If
            Return m_TTWednesday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday5 = value
        End Set
    End Property

    Private m_TTThursday5 As XML_Register
    Public Property cpTTThursday5() As XML_Register
        Get
            If (m_TTThursday5 Is Nothing) Then
                m_TTThursday5 = New XML_Register()
            End If
            Return m_TTThursday5
        End Get
        Set(ByVal value As XML_Register)
            ' Replacing Thursday 5 affects no other entry, because each suffix has its own fields.
            ' Entries can only influence one another through a register object that two properties
            ' share.
            m_TTThursday5 = value
        End Set
    End Property

    Private m_TTFriday5 As XML_Register
    Public Property cpTTFriday5() As XML_Register
        Get
            If (m_TTFriday5 Is Nothing) Then
                m_TTFriday5 = New XML_Register()
            End If
            Return m_TTFriday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday5 = value
        End Set
    End Property

    Private m_TTSatureday5 As XML_Register
    Public Property cpTTSatureday5() As XML_Register
        Get
            If (m_TTSatureday5 Is Nothing) Then
                m_TTSatureday5 = New XML_Register()
            End If
            Return m_TTSatureday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday5 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 5 is register 35. Its entry's hours register, cpTTHours5, is at 122, so 87
    ''' declarations separate the last day flag of entry 5 from its time.
    ''' </summary>
    Private m_TTSunday5 As XML_Register
    Public Property cpTTSunday5() As XML_Register
        Get
            If (m_TTSunday5 Is Nothing) Then
                m_TTSunday5 = New XML_Register()
            End If
            Return m_TTSunday5
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday5 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 6 covers day registers 36 to 42 and time and action registers 126 to 129.
    ''' </summary>
    Private m_TTMonday6 As XML_Register
    ''' <summary>
    ''' Entry 6 day registers. They pair with cpTTHours6, cpTTMinutes6, cpTTAction6 and
    ''' cpTTActionIndex6 further down.
    ''' </summary>
    Public Property cpTTMonday6() As XML_Register
        Get
            ' Field-based serialization of this class also serializes every register that is not
            ' Nothing. The runtime requires XML_Register to be serializable for that to succeed,
            ' while Nothing fields are written as null references.
            If (m_TTMonday6 Is Nothing) Then
                m_TTMonday6 = New XML_Register()
            End If
            Return m_TTMonday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday6 = value
        End Set
    End Property

    Private m_TTTuesday6 As XML_Register
    Public Property cpTTTuesday6() As XML_Register
        Get
            If (m_TTTuesday6 Is Nothing) Then
                m_TTTuesday6 = New XML_Register()
            End If
            Return m_TTTuesday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday6 = value
        End Set
    End Property

    ''' <summary>
    ''' Code that keeps entries in a zero-based list maps index i to suffix i + 1, because the
    ''' suffixes start at 1. List index 5 is this entry 6, and index 14 is entry 15.
    ''' </summary>
    Private m_TTWednesday6 As XML_Register
    Public Property cpTTWednesday6() As XML_Register
        Get
            If (m_TTWednesday6 Is Nothing) Then
                m_TTWednesday6 = New XML_Register()
            End If
            Return m_TTWednesday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday6 = value
        End Set
    End Property

    Private m_TTThursday6 As XML_Register
    Public Property cpTTThursday6() As XML_Register
        Get
            If (m_TTThursday6 Is Nothing) Then
                m_TTThursday6 = New XML_Register()
            End If
            Return m_TTThursday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday6 = value
        End Set
    End Property

    Private m_TTFriday6 As XML_Register
    Public Property cpTTFriday6() As XML_Register
        Get
            If (m_TTFriday6 Is Nothing) Then
                m_TTFriday6 = New XML_Register()
            End If
            Return m_TTFriday6
        End Get
        Set(ByVal value As XML_Register)
            ' Friday 6 is register 40, from 42 − 7 + 5.
            m_TTFriday6 = value
        End Set
    End Property

    Private m_TTSatureday6 As XML_Register
    Public Property cpTTSatureday6() As XML_Register
        Get
            If (m_TTSatureday6 Is Nothing) Then
                m_TTSatureday6 = New XML_Register()
            End If
            Return m_TTSatureday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday6 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 6 is register 42, the end of the sixth day block; the next block starts at Monday 7,
    ''' register 43.
    ''' </summary>
    Private m_TTSunday6 As XML_Register
    Public Property cpTTSunday6() As XML_Register
        Get
            If (m_TTSunday6 Is Nothing) Then
                m_TTSunday6 = New XML_Register()
            End If
            Return m_TTSunday6
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday6 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 7 covers day registers 43 to 49 and time and action registers 130 to 133.
    ''' </summary>
    Private m_TTMonday7 As XML_Register
    ''' <summary>
    ''' Entry 7 day registers. They pair with cpTTHours7, cpTTMinutes7, cpTTAction7 and
    ''' cpTTActionIndex7 further down.
    ''' </summary>
    Public Property cpTTMonday7() As XML_Register
        Get
            ' Nothing in this class sorts or compares entries. Suffix 7 says where an entry is
            ' stored, not whether its action comes before or after those of entries 6 or 8.
            If (m_TTMonday7 Is Nothing) Then
                m_TTMonday7 = New XML_Register()
            End If
            Return m_TTMonday7
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday7 = value
        End Set
    End Property

    Private m_TTTuesday7 As XML_Register
    Public Property cpTTTuesday7() As XML_Register
        Get
            If (m_TTTuesday7 Is Nothing) Then
                m_TTTuesday7 = New XML_Register()
            End If
            Return m_TTTuesday7
        End Get
        Set(ByVal value As XML_Register)
            ' Tuesday 7 is register 44, one place after Monday 7; within a block each day advances
            ' the position by exactly one.
            m_TTTuesday7 = value
        End Set
    End Property

    Private m_TTWednesday7 As XML_Register
    Public Property cpTTWednesday7() As XML_Register
        Get
            If (m_TTWednesday7 Is Nothing) Then
                m_TTWednesday7 = New XML_Register()
            End If
            Return m_TTWednesday7
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday7 = value
        End Set
    End Property

    Private m_TTThursday7 As XML_Register
    Public Property cpTTThursday7() As XML_Register
        Get
            If (m_TTThursday7 Is Nothing) Then
                m_TTThursday7 = New XML_Register()
            End If
            Return m_TTThursday7
        End Get
        Set(ByVal value As XML_Register)
            ' Two entries may carry identical day flags, hours, minutes and action. The class
            ' stores both without comparing them, so any duplicate check belongs in the code that
            ' fills the table.
            m_TTThursday7 = value
        End Set
    End Property

    Private m_TTFriday7 As XML_Register
    Public Property cpTTFriday7() As XML_Register
        Get
            If (m_TTFriday7 Is Nothing) Then
                m_TTFriday7 = New XML_Register()
            End If
            Return m_TTFriday7
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday7 = value
        End Set
    End Property

    Private m_TTSatureday7 As XML_Register
    Public Property cpTTSatureday7() As XML_Register
        Get
            If (m_TTSatureday7 Is Nothing) Then
                m_TTSatureday7 = New XML_Register()
            End If
            Return m_TTSatureday7
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday7 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 7 is register 49. From Monday n to Hours n the distance is 108 − 3n declarations; for
    ''' entry 7 that is 108 − 21 = 87, from register 43 to register 130.
    ''' </summary>
    Private m_TTSunday7 As XML_Register
    Public Property cpTTSunday7() As XML_Register
        Get
            If (m_TTSunday7 Is Nothing) Then
                m_TTSunday7 = New XML_Register()
            End If
            Return m_TTSunday7
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday7 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 8 covers day registers 50 to 56 and time and action registers 134 to 137.
    ''' </summary>
    Private m_TTMonday8 As XML_Register
    ''' <summary>
    ''' Entry 8 day registers. They pair with cpTTHours8, cpTTMinutes8, cpTTAction8 and
    ''' cpTTActionIndex8 further down.
    ''' </summary>
    Public Property cpTTMonday8() As XML_Register
        Get
            ' A loop that reads Monday of all fifteen entries on a fresh table creates fifteen
            ' registers, one per entry, even when most of those entries are never filled.
            If (m_TTMonday8 Is Nothing) Then
                m_TTMonday8 = New XML_Register()
            End If
            Return m_TTMonday8
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday8 = value
        End Set
    End Property

    Private m_TTTuesday8 As XML_Register
    Public Property cpTTTuesday8() As XML_Register
        Get
            If (m_TTTuesday8 Is Nothing) Then
                m_TTTuesday8 = New XML_Register()
            End If
            Return m_TTTuesday8
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday8 = value
        End Set
    End Property

    Private m_TTWednesday8 As XML_Register
    Public Property cpTTWednesday8() As XML_Register
        Get
            If (m_TTWednesday8 Is Nothing) Then
                m_TTWednesday8 = New XML_Register()
            End If
            Return m_TTWednesday8
        End Get
        Set(ByVal value As XML_Register)
            ' Wednesday 8 is register 52, from 56 − 7 + 3.
            m_TTWednesday8 = value
        End Set
    End Property

    Private m_TTThursday8 As XML_Register
    Public Property cpTTThursday8() As XML_Register
        Get
            If (m_TTThursday8 Is Nothing) Then
                m_TTThursday8 = New XML_Register()
            End If
            Return m_TTThursday8
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday8 = value
        End Set
    End Property

    Private m_TTFriday8 As XML_Register
    Public Property cpTTFriday8() As XML_Register
        Get
            If (m_TTFriday8 Is Nothing) Then
                m_TTFriday8 = New XML_Register()
            End If
            Return m_TTFriday8
        End Get
        Set(ByVal value As XML_Register)
            ' Assigning Friday 8 a register that already belongs to another property, such as
            ' cpTTFriday7, makes the two entries share their Friday flag. They stay shared until
            ' one of the two is assigned a different object.
            m_TTFriday8 = value
        End Set
    End Property

    Private m_TTSatureday8 As XML_Register
    Public Property cpTTSatureday8() As XML_Register
        Get
            If (m_TTSatureday8 Is Nothing) Then
                m_TTSatureday8 = New XML_Register()
            End If
            Return m_TTSatureday8
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday8 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 8 is register 56. Hours 8 is at 134, so the entry's last day flag and its first time
    ''' register are 78 declarations apart.
    ''' </summary>
    Private m_TTSunday8 As XML_Register
    Public Property cpTTSunday8() As XML_Register
        Get
            If (m_TTSunday8 Is Nothing) Then
                m_TTSunday8 = New XML_Register()
            End If
            Return m_TTSunday8
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday8 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 9 covers day registers 57 to 63 and time and action registers 138 to 141.
    ''' </summary>
    Private m_TTMonday9 As XML_Register
    ''' <summary>
    ''' Entry 9 day registers. They pair with cpTTHours9, cpTTMinutes9, cpTTAction9 and
    ''' cpTTActionIndex9 further down.
    ''' </summary>
    Public Property cpTTMonday9() As XML_Register
        Get
            If (m_TTMonday9 Is Nothing) Then
                m_TTMonday9 = New XML_Register()
            End If
            Return m_TTMonday9
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday9 = value
        End Set
    End Property

    Private m_TTTuesday9 As XML_Register
    Public Property cpTTTuesday9() As XML_Register
        Get
            If (m_TTTuesday9 Is Nothing) Then
                m_TTTuesday9 = New XML_Register()
            End If
            Return m_TTTuesday9
        End Get
        Set(ByVal value As XML_Register)
            ' Tuesday 9 is register 58. Setting it replaces only that reference; the Monday 9 and
            ' Wednesday 9 registers next to it keep their objects.
            m_TTTuesday9 = value
        End Set
    End Property

    Private m_TTWednesday9 As XML_Register
    Public Property cpTTWednesday9() As XML_Register
        Get
            If (m_TTWednesday9 Is Nothing) Then
                m_TTWednesday9 = New XML_Register()
            End If
            Return m_TTWednesday9
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday9 = value
        End Set
    End Property

    Private m_TTThursday9 As XML_Register
    Public Property cpTTThursday9() As XML_Register
        Get
            If (m_TTThursday9 Is Nothing) Then
                m_TTThursday9 = New XML_Register()
            End If
            Return m_TTThursday9
        End Get
        Set(ByVal value As XML_Register)
            ' Thursday 9 is register 60, from 63 − 7 + 4.
            m_TTThursday9 = value
        End Set
    End Property

    Private m_TTFriday9 As XML_Register
    Public Property cpTTFriday9() As XML_Register
        Get
            If (m_TTFriday9 Is Nothing) Then
                m_TTFriday9 = New XML_Register()
            End If
            Return m_TTFriday9
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday9 = value
        End Set
    End Property

    Private m_TTSatureday9 As XML_Register
    Public Property cpTTSatureday9() As XML_Register
        Get
            If (m_TTSatureday9 Is Nothing) Then
                m_TTSatureday9 = New XML_Register()
            End If
            Return m_TTSatureday9
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday9 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 9 is register 63, and Hours 9 is at 138. From Monday 9 at 57 that is 108 − 3 × 9 = 81
    ''' declarations.
    ''' </summary>
    Private m_TTSunday9 As XML_Register
    Public Property cpTTSunday9() As XML_Register
        Get
            If (m_TTSunday9 Is Nothing) Then
                m_TTSunday9 = New XML_Register()
            End If
            Return m_TTSunday9
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday9 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 10 covers day registers 64 to 70 and time and action registers 142 to 145.
    ''' </summary>
    Private m_TTMonday10 As XML_Register
    ''' <summary>
    ''' Entry 10 day registers. They pair with cpTTHours10, cpTTMinutes10, cpTTAction10 and
    ''' cpTTActionIndex10 further down.
    ''' </summary>
    Public Property cpTTMonday10() As XML_Register
        Get
            ' Because this check runs on every read, only the first read after the field becomes
            ' Nothing allocates. Any number of later reads cost one reference test each and return
            ' the same object.
            If (m_TTMonday10 Is Nothing) Then
                m_TTMonday10 = New XML_Register()
            End If
            Return m_TTMonday10
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday10 = value
        End Set
    End Property

    Private m_TTTuesday10 As XML_Register
    Public Property cpTTTuesday10() As XML_Register
        Get
            If (m_TTTuesday10 Is Nothing) Then
                m_TTTuesday10 = New XML_Register()
            End If
            Return m_TTTuesday10
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday10 = value
        End Set
    End Property

    Private m_TTWednesday10 As XML_Register
    Public Property cpTTWednesday10() As XML_Register
        Get
            If (m_TTWednesday10 Is Nothing) Then
                m_TTWednesday10 = New XML_Register()
            End If
            Return m_TTWednesday10
        End Get
        Set(ByVal value As XML_Register)
            ' Wednesday 10 is register 66, from 70 − 7 + 3.
            m_TTWednesday10 = value
        End Set
    End Property

    Private m_TTThursday10 As XML_Register
    Public Property cpTTThursday10() As XML_Register
        Get
            If (m_TTThursday10 Is Nothing) Then
                m_TTThursday10 = New XML_Register()
            End If
            Return m_TTThursday10
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday10 = value
        End Set
    End Property

    Private m_TTFriday10 As XML_Register
    Public Property cpTTFriday10() As XML_Register
        Get
            If (m_TTFriday10 Is Nothing) Then
                m_TTFriday10 = New XML_Register()
            End If
            Return m_TTFriday10
        End Get
        Set(ByVal value As XML_Register)
            ' Friday 10 is register 68, from 70 − 7 + 5.
            m_TTFriday10 = value
        End Set
    End Property

    Private m_TTSatureday10 As XML_Register
    Public Property cpTTSatureday10() As XML_Register
        Get
            If (m_TTSatureday10 Is Nothing) Then
                m_TTSatureday10 = New XML_Register()
            End If
            Return m_TTSatureday10
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday10 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 10 is register 70, which closes the tenth of the fifteen day blocks. Five blocks of
    ''' seven, 35 day registers, follow.
    ''' </summary>
    Private m_TTSunday10 As XML_Register
    Public Property cpTTSunday10() As XML_Register
        Get
            If (m_TTSunday10 Is Nothing) Then
                m_TTSunday10 = New XML_Register()
            End If
            Return m_TTSunday10
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday10 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 11 covers day registers 71 to 77 and time and action registers 146 to 149.
    ''' </summary>
    Private m_TTMonday11 As XML_Register
    ''' <summary>
    ''' Entry 11 day registers. They pair with cpTTHours11, cpTTMinutes11, cpTTAction11 and
    ''' cpTTActionIndex11 further down.
    ''' </summary>
    Public Property cpTTMonday11() As XML_Register
        Get
            ' A statement such as cpTTMonday11 = cpTTMonday11 reads the register, creating it if
            ' needed, and then stores the same reference back. Apart from that possible creation
            ' it changes nothing.
            If (m_TTMonday11 Is Nothing) Then
                m_TTMonday11 = New XML_Register()
            End If
            Return m_TTMonday11
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday11 = value
        End Set
    End Property

    Private m_TTTuesday11 As XML_Register
    Public Property cpTTTuesday11() As XML_Register
        Get
            If (m_TTTuesday11 Is Nothing) Then
                m_TTTuesday11 = New XML_Register()
            End If
            Return m_TTTuesday11
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday11 = value
        End Set
    End Property

    Private m_TTWednesday11 As XML_Register
    Public Property cpTTWednesday11() As XML_Register
        Get
            If (m_TTWednesday11 Is Nothing) Then
                m_TTWednesday11 = New XML_Register()
            End If
            Return m_TTWednesday11
        End Get
        Set(ByVal value As XML_Register)
            ' Wednesday 11 is register 73, from 77 − 7 + 3.
            m_TTWednesday11 = value
        End Set
    End Property

    Private m_TTThursday11 As XML_Register
    Public Property cpTTThursday11() As XML_Register
        Get
            If (m_TTThursday11 Is Nothing) Then
                m_TTThursday11 = New XML_Register()
            End If
            Return m_TTThursday11
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday11 = value
        End Set
    End Property

    Private m_TTFriday11 As XML_Register
    Public Property cpTTFriday11() As XML_Register
        Get
            If (m_TTFriday11 Is Nothing) Then
                m_TTFriday11 = New XML_Register()
            End If
            Return m_TTFriday11
        End Get
        Set(ByVal value As XML_Register)
            ' Friday 11 is register 75, from 77 − 7 + 5.
            m_TTFriday11 = value
        End Set
    End Property

    Private m_TTSatureday11 As XML_Register
    Public Property cpTTSatureday11() As XML_Register
        Get
            If (m_TTSatureday11 Is Nothing) Then
                m_TTSatureday11 = New XML_Register()
            End If
            Return m_TTSatureday11
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday11 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 11 is register 77. Hours 11 at 146 is 69 declarations further on.
    ''' </summary>
    Private m_TTSunday11 As XML_Register
    Public Property cpTTSunday11() As XML_Register
        Get
            If (m_TTSunday11 Is Nothing) Then
                m_TTSunday11 = New XML_Register()
            End If
            Return m_TTSunday11
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday11 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 12 covers day registers 78 to 84 and time and action registers 150 to 153.
    ''' </summary>
    Private m_TTMonday12 As XML_Register
    ''' <summary>
    ''' Entry 12 day registers. They pair with cpTTHours12, cpTTMinutes12, cpTTAction12 and
    ''' cpTTActionIndex12 further down.
    ''' </summary>
    Public Property cpTTMonday12() As XML_Register
        Get
            If (m_TTMonday12 Is Nothing) Then
                m_TTMonday12 = New XML_Register()
            End If
            Return m_TTMonday12
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday12 = value
        End Set
    End Property

    Private m_TTTuesday12 As XML_Register
    Public Property cpTTTuesday12() As XML_Register
        Get
            If (m_TTTuesday12 Is Nothing) Then
                m_TTTuesday12 = New XML_Register()
            End If
            Return m_TTTuesday12
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday12 = value
        End Set
    End Property

    Private m_TTWednesday12 As XML_Register
    Public Property cpTTWednesday12() As XML_Register
        Get
            If (m_TTWednesday12 Is Nothing) Then
                m_TTWednesday12 = New XML_Register()
            End If
            Return m_TTWednesday12
        End Get
        Set(ByVal value As XML_Register)
            ' Wednesday 12 is register 80, from 84 − 7 + 3.
            m_TTWednesday12 = value
        End Set
    End Property

    Private m_TTThursday12 As XML_Register
    Public Property cpTTThursday12() As XML_Register
        Get
            If (m_TTThursday12 Is Nothing) Then
                m_TTThursday12 = New XML_Register()
            End If
            Return m_TTThursday12
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday12 = value
        End Set
    End Property

    Private m_TTFriday12 As XML_Register
    Public Property cpTTFriday12() As XML_Register
        Get
            If (m_TTFriday12 Is Nothing) Then
                m_TTFriday12 = New XML_Register()
            End If
            Return m_TTFriday12
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday12 = value
        End Set
    End Property

    Private m_TTSatureday12 As XML_Register
    Public Property cpTTSatureday12() As XML_Register
        Get
            If (m_TTSatureday12 Is Nothing) Then
                m_TTSatureday12 = New XML_Register()
            End If
            Return m_TTSatureday12
        End Get
        Set(ByVal value As XML_Register)
            ' Saturday 12 is register 83, one before Sunday 12. Assigning it leaves the Sunday 12
            ' register untouched even though the two sit next to each other.
            m_TTSatureday12 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 12 is register 84 and ends the twelfth day block; Monday 13 follows at 85.
    ''' </summary>
    Private m_TTSunday12 As XML_Register
    Public Property cpTTSunday12() As XML_Register
        Get
            If (m_TTSunday12 Is Nothing) Then
                m_TTSunday12 = New XML_Register()
            End If
            Return m_TTSunday12
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday12 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 13 covers day registers 85 to 91 and time and action registers 154 to 157.
    ''' </summary>
    Private m_TTMonday13 As XML_Register
    ''' <summary>
    ''' Entry 13 day registers. They pair with cpTTHours13, cpTTMinutes13, cpTTAction13 and
    ''' cpTTActionIndex13 further down.
    ''' </summary>
    Public Property cpTTMonday13() As XML_Register
        Get
            If (m_TTMonday13 Is Nothing) Then
                m_TTMonday13 = New XML_Register()
            End If
            Return m_TTMonday13
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday13 = value
        End Set
    End Property

    Private m_TTTuesday13 As XML_Register
    Public Property cpTTTuesday13() As XML_Register
        Get
            If (m_TTTuesday13 Is Nothing) Then
                m_TTTuesday13 = New XML_Register()
            End If
            Return m_TTTuesday13
        End Get
        Set(ByVal value As XML_Register)
            ' Tuesday 13 is register 86, from 91 − 7 + 2.
            m_TTTuesday13 = value
        End Set
    End Property

    Private m_TTWednesday13 As XML_Register
    Public Property cpTTWednesday13() As XML_Register
        Get
            If (m_TTWednesday13 Is Nothing) Then
                m_TTWednesday13 = New XML_Register()
            End If
            Return m_TTWednesday13
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday13 = value
        End Set
    End Property

    Private m_TTThursday13 As XML_Register
    Public Property cpTTThursday13() As XML_Register
        Get
            If (m_TTThursday13 Is Nothing) Then
                m_TTThursday13 = New XML_Register()
            End If
            Return m_TTThursday13
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday13 = value
        End Set
    End Property

    Private m_TTFriday13 As XML_Register
    Public Property cpTTFriday13() As XML_Register
        Get
            If (m_TTFriday13 Is Nothing) Then
                m_TTFriday13 = New XML_Register()
            End If
            Return m_TTFriday13
        End Get
        Set(ByVal value As XML_Register)
            ' Friday 13 is register 89, from 91 − 7 + 5.
            m_TTFriday13 = value
        End Set
    End Property

    Private m_TTSatureday13 As XML_Register
    Public Property cpTTSatureday13() As XML_Register
        Get
            If (m_TTSatureday13 Is Nothing) Then
                m_TTSatureday13 = New XML_Register()
            End If
            Return m_TTSatureday13
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday13 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 13 is register 91. Hours 13 at 154 is 108 − 3 × 13 = 69 declarations after Monday 13
    ''' at 85.
    ''' </summary>
    Private m_TTSunday13 As XML_Register
    Public Property cpTTSunday13() As XML_Register
        Get
            If (m_TTSunday13 Is Nothing) Then
                m_TTSunday13 = New XML_Register()
            End If
            Return m_TTSunday13
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday13 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 14 covers day registers 92 to 98 and time and action registers 158 to 161.
    ''' </summary>
    Private m_TTMonday14 As XML_Register
    ''' <summary>
    ''' Entry 14 day registers. They pair with cpTTHours14, cpTTMinutes14, cpTTAction14 and
    ''' cpTTActionIndex14 further down.
    ''' </summary>
    Public Property cpTTMonday14() As XML_Register
        Get
            If (m_TTMonday14 Is Nothing) Then
                m_TTMonday14 = New XML_Register()
            End If
            Return m_TTMonday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTMonday14 = value
        End Set
    End Property

    Private m_TTTuesday14 As XML_Register
    Public Property cpTTTuesday14() As XML_Register
        Get
            If (m_TTTuesday14 Is Nothing) Then
                m_TTTuesday14 = New XML_Register()
            End If
            Return m_TTTuesday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday14 = value
        End Set
    End Property

    Private m_TTWednesday14 As XML_Register
    Public Property cpTTWednesday14() As XML_Register
        Get
            If (m_TTWednesday14 Is Nothing) Then
                m_TTWednesday14 = New XML_Register()
            End If
            Return m_TTWednesday14
        End Get
        Set(ByVal value As XML_Register)
            ' Wednesday 14 is register 94, from 98 − 7 + 3.
            m_TTWednesday14 = value
        End Set
    End Property

    Private m_TTThursday14 As XML_Register
    Public Property cpTTThursday14() As XML_Register
        Get
            If (m_TTThursday14 Is Nothing) Then
                m_TTThursday14 = New XML_Register()
            End If
            Return m_TTThursday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday14 = value
        End Set
    End Property

    Private m_TTFriday14 As XML_Register
    Public Property cpTTFriday14() As XML_Register
        Get
            If (m_TTFriday14 Is Nothing) Then
                m_TTFriday14 = New XML_Register()
            End If
            Return m_TTFriday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday14 = value
        End Set
    End Property

    Private m_TTSatureday14 As XML_Register
    Public Property cpTTSatureday14() As XML_Register
        Get
            If (m_TTSatureday14 Is Nothing) Then
                m_TTSatureday14 = New XML_Register()
            End If
            Return m_TTSatureday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday14 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 14 is register 98, the last day register before entry 15's block begins at 99.
    ''' </summary>
    Private m_TTSunday14 As XML_Register
    Public Property cpTTSunday14() As XML_Register
        Get
            If (m_TTSunday14 Is Nothing) Then
                m_TTSunday14 = New XML_Register()
            End If
            Return m_TTSunday14
        End Get
        Set(ByVal value As XML_Register)
            m_TTSunday14 = value
        End Set
    End Property


    ''' <summary>
    ''' Entry 15 covers day registers 99 to 105, the end of the day section, and time and action
    ''' registers 162 to 165.
    ''' </summary>
    Private m_TTMonday15 As XML_Register
    ''' <summary>
    ''' Entry 15 day registers, the last day block. Adding an entry 16 means adding seven day
    ''' properties here and four time and action properties at the end, all with the same suffix.
    ''' </summary>
    Public Property cpTTMonday15() As XML_Register
        Get
            If (m_TTMonday15 Is Nothing) Then
                m_TTMonday15 = New XML_Register()
            End If
            Return m_TTMonday15
        End Get
        Set(ByVal value As XML_Register)
            ' Like the other day setters, this one stores whatever reference it is given. A
            ' register already used by another entry becomes shared with entry 15.
            m_TTMonday15 = value
        End Set
    End Property

    Private m_TTTuesday15 As XML_Register
    Public Property cpTTTuesday15() As XML_Register
        Get
            If (m_TTTuesday15 Is Nothing) Then
                m_TTTuesday15 = New XML_Register()
            End If
            Return m_TTTuesday15
        End Get
        Set(ByVal value As XML_Register)
            m_TTTuesday15 = value
        End Set
    End Property

    Private m_TTWednesday15 As XML_Register
    Public Property cpTTWednesday15() As XML_Register
        Get
            If (m_TTWednesday15 Is Nothing) Then
                m_TTWednesday15 = New XML_Register()
            End If
            Return m_TTWednesday15
        End Get
        Set(ByVal value As XML_Register)
            m_TTWednesday15 = value
        End Set
    End Property

    Private m_TTThursday15 As XML_Register
    Public Property cpTTThursday15() As XML_Register
        Get
            If (m_TTThursday15 Is Nothing) Then
                m_TTThursday15 = New XML_Register()
            End If
            Return m_TTThursday15
        End Get
        Set(ByVal value As XML_Register)
            m_TTThursday15 = value
        End Set
    End Property

    Private m_TTFriday15 As XML_Register
    Public Property cpTTFriday15() As XML_Register
        Get
            If (m_TTFriday15 Is Nothing) Then
                m_TTFriday15 = New XML_Register()
            End If
            Return m_TTFriday15
        End Get
        Set(ByVal value As XML_Register)
            m_TTFriday15 = value
        End Set
    End Property

    Private m_TTSatureday15 As XML_Register
    Public Property cpTTSatureday15() As XML_Register
        Get
            If (m_TTSatureday15 Is Nothing) Then
                m_TTSatureday15 = New XML_Register()
            End If
            Return m_TTSatureday15
        End Get
        Set(ByVal value As XML_Register)
            m_TTSatureday15 = value
        End Set
    End Property

    ''' <summary>
    ''' Sunday 15 is register 105, which is 15 × 7, the last of the day registers. Position 106
    ''' onward belongs to the time and action registers.
    ''' </summary>
    Private m_TTSunday15 As XML_Register
    Public Property cpTTSunday15() As XML_Register
        Get
            If (m_TTSunday15 Is Nothing) Then
                m_TTSunday15 = New XML_Register()
            End If
            Return m_TTSunday15
        End Get
        Set(ByVal value As XML_Register)
            ' Assigning Nothing here empties only Sunday 15. The entry's time and action registers
            ' from 162 to 165 keep their objects.
            m_TTSunday15 = value
        End Set
    End Property


    ''' <summary>
    ''' From here on each entry has four registers in the same order: hours, minutes, action, action
    ''' index. The day flags for entry n are in the nth day block above.
    ''' </summary>
    Private m_TTHours1 As XML_Register
    ''' <summary>
    ''' This class applies no range to hours or minutes. Whatever the register holds is kept and
    ''' written as is.
    ''' </summary>
    Public Property cpTTHours1() As XML_Register
        Get
            ' Hours 1 is register 106, from 102 + 4 × 1. Minutes, action and action index of entry
            ' 1 follow at 107, 108 and 109.
            If (m_TTHours1 Is Nothing) Then
                m_TTHours1 = New XML_Register()
            End If
            Return m_TTHours1
        End Get
        Set(ByVal value As XML_Register)
            ' Same rule as every setter here: the reference is stored unchanged and shared with
            ' the caller, and Nothing is replaced by a new empty register on the next read.
            m_TTHours1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours and minutes of one entry are two separate registers, so a time is only whole when both
    ''' come from the same suffix. Reading cpTTHours1 with cpTTMinutes2 mixes two entries without
    ''' any error from this class.
    ''' </summary>
    Private m_TTMinutes1 As XML_Register
    Public Property cpTTMinutes1() As XML_Register
        Get
            If (m_TTMinutes1 Is Nothing) Then
                m_TTMinutes1 = New XML_Register()
            End If
            Return m_TTMinutes1
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes1 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 1 is register 108, between Minutes 1 and ActionIndex 1. Assigning it leaves both
    ''' neighbours as they were.
    ''' </summary>
    Private m_TTAction1 As XML_Register
    Public Property cpTTAction1() As XML_Register
        Get
            If (m_TTAction1 Is Nothing) Then
                m_TTAction1 = New XML_Register()
            End If
            Return m_TTAction1
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction1 = value
        End Set
    End Property

    Private m_TTActionIndex1 As XML_Register
    ''' <summary>
    ''' The action index is its own register beside cpTTAction1. Nothing in this class keeps the two
    ''' consistent, so they must be set together by the code that fills them.
    ''' </summary>
    Public Property cpTTActionIndex1() As XML_Register
        Get
            If (m_TTActionIndex1 Is Nothing) Then
                m_TTActionIndex1 = New XML_Register()
            End If
            ' On a fresh table, cpTTAction1 and cpTTActionIndex1 return two separate new objects.
            ' They are the same object only if one register was assigned to both.
            Return m_TTActionIndex1
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex1 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 2 is register 110, four after Hours 1. Each time and action block is four registers
    ''' long, so Hours n is at 102 + 4n.
    ''' </summary>
    Private m_TTHours2 As XML_Register
    ''' <summary>
    ''' Entry 2 time and action, matching the cpTTMonday2 to cpTTSunday2 block.
    ''' </summary>
    Public Property cpTTHours2() As XML_Register
        Get
            If (m_TTHours2 Is Nothing) Then
                m_TTHours2 = New XML_Register()
            End If
            Return m_TTHours2
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours2 = value
        End Set
    End Property

    Private m_TTMinutes2 As XML_Register
    Public Property cpTTMinutes2() As XML_Register
        Get
            If (m_TTMinutes2 Is Nothing) Then
                m_TTMinutes2 = New XML_Register()
            End If
            Return m_TTMinutes2
        End Get
        Set(ByVal value As XML_Register)
            ' Setting Minutes 2 replaces only the minutes. The entry's hours register keeps its
            ' object, so a time changed through the setters needs both assignments.
            m_TTMinutes2 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 2 and ActionIndex 2 are adjacent, at registers 112 and 113, but they are stored
    ''' independently. Replacing one leaves the other's object in place.
    ''' </summary>
    Private m_TTAction2 As XML_Register
    Public Property cpTTAction2() As XML_Register
        Get
            If (m_TTAction2 Is Nothing) Then
                m_TTAction2 = New XML_Register()
            End If
            Return m_TTAction2
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction2 = value
        End Set
    End Property

    Private m_TTActionIndex2 As XML_Register
    Public Property cpTTActionIndex2() As XML_Register
        Get
            If (m_TTActionIndex2 Is Nothing) Then
                m_TTActionIndex2 = New XML_Register()
            End If
            Return m_TTActionIndex2
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex2 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 3 is register 114, from 102 + 4 × 3.
    ''' </summary>
    Private m_TTHours3 As XML_Register
    ''' <summary>
    ''' Entry 3 time and action, matching the cpTTMonday3 to cpTTSunday3 block.
    ''' </summary>
    Public Property cpTTHours3() As XML_Register
        Get
            If (m_TTHours3 Is Nothing) Then
                m_TTHours3 = New XML_Register()
            End If
            Return m_TTHours3
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours3 = value
        End Set
    End Property

    Private m_TTMinutes3 As XML_Register
    Public Property cpTTMinutes3() As XML_Register
        Get
            If (m_TTMinutes3 Is Nothing) Then
                m_TTMinutes3 = New XML_Register()
            End If
            Return m_TTMinutes3
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes3 = value
        End Set
    End Property

    Private m_TTAction3 As XML_Register
    Public Property cpTTAction3() As XML_Register
        Get
            If (m_TTAction3 Is Nothing) Then
                m_TTAction3 = New XML_Register()
            End If
            Return m_TTAction3
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction3 = value
        End Set
    End Property

    ''' <summary>
    ''' ActionIndex 3 is register 117, from 105 + 4 × 3, the last of entry 3's four time and action
    ''' registers.
    ''' </summary>
    Private m_TTActionIndex3 As XML_Register
    Public Property cpTTActionIndex3() As XML_Register
        Get
            If (m_TTActionIndex3 Is Nothing) Then
                m_TTActionIndex3 = New XML_Register()
            End If
            Return m_TTActionIndex3
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex3 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 4 is register 118, from 102 + 4 × 4.
    ''' </summary>
    Private m_TTHours4 As XML_Register
    ''' <summary>
    ''' Entry 4 time and action, matching the cpTTMonday4 to cpTTSunday4 block.
    ''' </summary>
    Public Property cpTTHours4() As XML_Register
        Get
            If (m_TTHours4 Is Nothing) Then
                m_TTHours4 = New XML_Register()
            End If
            Return m_TTHours4
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours4 = value
        End Set
    End Property

    Private m_TTMinutes4 As XML_Register
    Public Property cpTTMinutes4() As XML_Register
        Get
            If (m_TTMinutes4 Is Nothing) Then
                m_TTMinutes4 = New XML_Register()
            End If
            Return m_TTMinutes4
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes4 = value
        End Set
    End Property

    Private m_TTAction4 As XML_Register
    Public Property cpTTAction4() As XML_Register
        Get
            If (m_TTAction4 Is Nothing) Then
                m_TTAction4 = New XML_Register()
            End If
            Return m_TTAction4
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction4 = value
        End Set
    End Property

    Private m_TTActionIndex4 As XML_Register
    Public Property cpTTActionIndex4() As XML_Register
        Get
            If (m_TTActionIndex4 Is Nothing) Then
                m_TTActionIndex4 = New XML_Register()
            End If
            Return m_TTActionIndex4
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex4 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 5 is register 122, from 102 + 4 × 5.
    ''' </summary>
    Private m_TTHours5 As XML_Register
    ''' <summary>
    ''' Entry 5 time and action, matching the cpTTMonday5 to cpTTSunday5 block.
    ''' </summary>
    Public Property cpTTHours5() As XML_Register
        Get
            If (m_TTHours5 Is Nothing) Then
                m_TTHours5 = New XML_Register()
            End If
            Return m_TTHours5
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours5 = value
        End Set
    End Property

    ''' <summary>
    ''' Minutes 5 is register 123, from 103 + 4 × 5.
    ''' </summary>
    Private m_TTMinutes5 As XML_Register
    Public Property cpTTMinutes5() As XML_Register
        Get
            If (m_TTMinutes5 Is Nothing) Then
                m_TTMinutes5 = New XML_Register()
            End If
            Return m_TTMinutes5
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes5 = value
        End Set
    End Property

    Private m_TTAction5 As XML_Register
    Public Property cpTTAction5() As XML_Register
        Get
            If (m_TTAction5 Is Nothing) Then
                m_TTAction5 = New XML_Register()
            End If
            Return m_TTAction5
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction5 = value
        End Set
    End Property

    Private m_TTActionIndex5 As XML_Register
    Public Property cpTTActionIndex5() As XML_Register
        Get
            If (m_TTActionIndex5 Is Nothing) Then
                m_TTActionIndex5 = New XML_Register()
            End If
            Return m_TTActionIndex5
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex5 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 6 is register 126, from 102 + 4 × 6.
    ''' </summary>
    Private m_TTHours6 As XML_Register
    ''' <summary>
    ''' Entry 6 time and action, matching the cpTTMonday6 to cpTTSunday6 block.
    ''' </summary>
    Public Property cpTTHours6() As XML_Register
        Get
            If (m_TTHours6 Is Nothing) Then
                m_TTHours6 = New XML_Register()
            End If
            Return m_TTHours6
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours6 = value
        End Set
    End Property

    Private m_TTMinutes6 As XML_Register
    Public Property cpTTMinutes6() As XML_Register
        Get
            If (m_TTMinutes6 Is Nothing) Then
                m_TTMinutes6 = New XML_Register()
            End If
            Return m_TTMinutes6
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes6 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 6 is register 128, from 104 + 4 × 6.
    ''' </summary>
    Private m_TTAction6 As XML_Register
    Public Property cpTTAction6() As XML_Register
        Get
            If (m_TTAction6 Is Nothing) Then
                m_TTAction6 = New XML_Register()
            End If
            Return m_TTAction6
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction6 = value
        End Set
    End Property

    Private m_TTActionIndex6 As XML_Register
    Public Property cpTTActionIndex6() As XML_Register
        Get
            If (m_TTActionIndex6 Is Nothing) Then
                m_TTActionIndex6 = New XML_Register()
            End If
            Return m_TTActionIndex6
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex6 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 7 is register 130, from 102 + 4 × 7.
    ''' </summary>
    Private m_TTHours7 As XML_Register
    ''' <summary>
    ''' Entry 7 time and action, matching the cpTTMonday7 to cpTTSunday7 block.
    ''' </summary>
    Public Property cpTTHours7() As XML_Register
        Get
            If (m_TTHours7 Is Nothing) Then
                m_TTHours7 = New XML_Register()
            End If
            Return m_TTHours7
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours7 = value
        End Set
    End Property

    Private m_TTMinutes7 As XML_Register
    Public Property cpTTMinutes7() As XML_Register
        Get
            If (m_TTMinutes7 Is Nothing) Then
                m_TTMinutes7 = New XML_Register()
            End If
            Return m_TTMinutes7
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes7 = value
        End Set
    End Property

    Private m_TTAction7 As XML_Register
    Public Property cpTTAction7() As XML_Register
        Get
            If (m_TTAction7 Is Nothing) Then
                m_TTAction7 = New XML_Register()
            End If
            Return m_TTAction7
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction7 = value
        End Set
    End Property

    ''' <summary>
    ''' ActionIndex 7 is register 133, from 105 + 4 × 7.
    ''' </summary>
    Private m_TTActionIndex7 As XML_Register
    Public Property cpTTActionIndex7() As XML_Register
        Get
            If (m_TTActionIndex7 Is Nothing) Then
                m_TTActionIndex7 = New XML_Register()
            End If
            Return m_TTActionIndex7
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex7 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 8 is register 134, from 102 + 4 × 8.
    ''' </summary>
    Private m_TTHours8 As XML_Register
    ''' <summary>
    ''' Entry 8 time and action, matching the cpTTMonday8 to cpTTSunday8 block.
    ''' </summary>
    Public Property cpTTHours8() As XML_Register
        Get
            If (m_TTHours8 Is Nothing) Then
                m_TTHours8 = New XML_Register()
            End If
            Return m_TTHours8
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours8 = value
        End Set
    End Property

    Private m_TTMinutes8 As XML_Register
    Public Property cpTTMinutes8() As XML_Register
        Get
            If (m_TTMinutes8 Is Nothing) Then
                m_TTMinutes8 = New XML_Register()
            End If
            Return m_TTMinutes8
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes8 = value
        End Set
    End Property

    Private m_TTAction8 As XML_Register
    Public Property cpTTAction8() As XML_Register
        Get
            If (m_TTAction8 Is Nothing) Then
                m_TTAction8 = New XML_Register()
            End If
            Return m_TTAction8
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction8 = value
        End Set
    End Property

    Private m_TTActionIndex8 As XML_Register
    Public Property cpTTActionIndex8() As XML_Register
        Get
            If (m_TTActionIndex8 Is Nothing) Then
                m_TTActionIndex8 = New XML_Register()
            End If
            Return m_TTActionIndex8
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex8 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 9 is register 138, from 102 + 4 × 9.
    ''' </summary>
    Private m_TTHours9 As XML_Register
    ''' <summary>
    ''' Entry 9 time and action, matching the cpTTMonday9 to cpTTSunday9 block.
    ''' </summary>
    Public Property cpTTHours9() As XML_Register
        Get
            If (m_TTHours9 Is Nothing) Then
                m_TTHours9 = New XML_Register()
            End If
            Return m_TTHours9
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours9 = value
        End Set
    End Property

    Private m_TTMinutes9 As XML_Register
    Public Property cpTTMinutes9() As XML_Register
        Get
            If (m_TTMinutes9 Is Nothing) Then
                m_TTMinutes9 = New XML_Register()
            End If
            Return m_TTMinutes9
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes9 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 9 is register 140, from 104 + 4 × 9.
    ''' </summary>
    Private m_TTAction9 As XML_Register
    Public Property cpTTAction9() As XML_Register
        Get
            If (m_TTAction9 Is Nothing) Then
                m_TTAction9 = New XML_Register()
            End If
            Return m_TTAction9
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction9 = value
        End Set
    End Property

    Private m_TTActionIndex9 As XML_Register
    Public Property cpTTActionIndex9() As XML_Register
        Get
            If (m_TTActionIndex9 Is Nothing) Then
                m_TTActionIndex9 = New XML_Register()
            End If
            Return m_TTActionIndex9
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex9 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 10 is register 142, from 102 + 4 × 10.
    ''' </summary>
    Private m_TTHours10 As XML_Register
    ''' <summary>
    ''' Entry 10 time and action, matching the cpTTMonday10 to cpTTSunday10 block.
    ''' </summary>
    Public Property cpTTHours10() As XML_Register
        Get
            If (m_TTHours10 Is Nothing) Then
                m_TTHours10 = New XML_Register()
            End If
            Return m_TTHours10
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours10 = value
        End Set
    End Property

    Private m_TTMinutes10 As XML_Register
    Public Property cpTTMinutes10() As XML_Register
        Get
            If (m_TTMinutes10 Is Nothing) Then
                m_TTMinutes10 = New XML_Register()
            End If
            Return m_TTMinutes10
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes10 = value
        End Set
    End Property

    Private m_TTAction10 As XML_Register
    Public Property cpTTAction10() As XML_Register
        Get
            If (m_TTAction10 Is Nothing) Then
                m_TTAction10 = New XML_Register()
            End If
            Return m_TTAction10
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction10 = value
        End Set
    End Property

    Private m_TTActionIndex10 As XML_Register
    Public Property cpTTActionIndex10() As XML_Register
        Get
            If (m_TTActionIndex10 Is Nothing) Then
                m_TTActionIndex10 = New XML_Register()
            End If
            Return m_TTActionIndex10
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex10 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 11 is register 146, from 102 + 4 × 11.
    ''' </summary>
    Private m_TTHours11 As XML_Register
    ''' <summary>
    ''' Entry 11 time and action, matching the cpTTMonday11 to cpTTSunday11 block.
    ''' </summary>
    Public Property cpTTHours11() As XML_Register
        Get
            If (m_TTHours11 Is Nothing) Then
                m_TTHours11 = New XML_Register()
            End If
            Return m_TTHours11
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours11 = value
        End Set
    End Property

    Private m_TTMinutes11 As XML_Register
    Public Property cpTTMinutes11() As XML_Register
        Get
            If (m_TTMinutes11 Is Nothing) Then
                m_TTMinutes11 = New XML_Register()
            End If
            Return m_TTMinutes11
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes11 = value
        End Set
    End Property

    Private m_TTAction11 As XML_Register
    Public Property cpTTAction11() As XML_Register
        Get
            If (m_TTAction11 Is Nothing) Then
                m_TTAction11 = New XML_Register()
            End If
            Return m_TTAction11
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction11 = value
        End Set
    End Property

    ''' <summary>
    ''' ActionIndex 11 is register 149, from 105 + 4 × 11.
    ''' </summary>
    Private m_TTActionIndex11 As XML_Register
    Public Property cpTTActionIndex11() As XML_Register
        Get
            If (m_TTActionIndex11 Is Nothing) Then
                m_TTActionIndex11 = New XML_Register()
            End If
            Return m_TTActionIndex11
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex11 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 12 is register 150, from 102 + 4 × 12.
    ''' </summary>
    Private m_TTHours12 As XML_Register
    ''' <summary>
    ''' Entry 12 time and action, matching the cpTTMonday12 to cpTTSunday12 block.
    ''' </summary>
    Public Property cpTTHours12() As XML_Register
        Get
            If (m_TTHours12 Is Nothing) Then
                m_TTHours12 = New XML_Register()
            End If
            Return m_TTHours12
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours12 = value
        End Set
    End Property

    Private m_TTMinutes12 As XML_Register
    Public Property cpTTMinutes12() As XML_Register
        Get
            If (m_TTMinutes12 Is Nothing) Then
                m_TTMinutes12 = New XML_Register()
            End If
            Return m_TTMinutes12
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes12 = value
        End Set
    End Property

    Private m_TTAction12 As XML_Register
    Public Property cpTTAction12() As XML_Register
        Get
            If (m_TTAction12 Is Nothing) Then
                m_TTAction12 = New XML_Register()
            End If
            Return m_TTAction12
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction12 = value
        End Set
    End Property

    Private m_TTActionIndex12 As XML_Register
    Public Property cpTTActionIndex12() As XML_Register
        Get
            If (m_TTActionIndex12 Is Nothing) Then
                m_TTActionIndex12 = New XML_Register()
            End If
            Return m_TTActionIndex12
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex12 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 13 is register 154, from 102 + 4 × 13.
    ''' </summary>
    Private m_TTHours13 As XML_Register
    ''' <summary>
    ''' Entry 13 time and action, matching the cpTTMonday13 to cpTTSunday13 block.
    ''' </summary>
    Public Property cpTTHours13() As XML_Register
        Get
            If (m_TTHours13 Is Nothing) Then
                m_TTHours13 = New XML_Register()
            End If
            Return m_TTHours13
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours13 = value
        End Set
    End Property

    Private m_TTMinutes13 As XML_Register
    Public Property cpTTMinutes13() As XML_Register
        Get
            If (m_TTMinutes13 Is Nothing) Then
                m_TTMinutes13 = New XML_Register()
            End If
            Return m_TTMinutes13
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes13 = value
        End Set
    End Property

    Private m_TTAction13 As XML_Register
    Public Property cpTTAction13() As XML_Register
        Get
            If (m_TTAction13 Is Nothing) Then
                m_TTAction13 = New XML_Register()
            End If
            Return m_TTAction13
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction13 = value
        End Set
    End Property

    Private m_TTActionIndex13 As XML_Register
    Public Property cpTTActionIndex13() As XML_Register
        Get
            If (m_TTActionIndex13 Is Nothing) Then
                m_TTActionIndex13 = New XML_Register()
            End If
            Return m_TTActionIndex13
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex13 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 14 is register 158, from 102 + 4 × 14.
    ''' </summary>
    Private m_TTHours14 As XML_Register
    ''' <summary>
    ''' Entry 14 time and action, matching the cpTTMonday14 to cpTTSunday14 block.
    ''' </summary>
    Public Property cpTTHours14() As XML_Register
        Get
            If (m_TTHours14 Is Nothing) Then
                m_TTHours14 = New XML_Register()
            End If
            Return m_TTHours14
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours14 = value
        End Set
    End Property

    Private m_TTMinutes14 As XML_Register
    Public Property cpTTMinutes14() As XML_Register
        Get
            If (m_TTMinutes14 Is Nothing) Then
                m_TTMinutes14 = New XML_Register()
            End If
            Return m_TTMinutes14
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes14 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 14 is register 160, from 104 + 4 × 14.
    ''' </summary>
    Private m_TTAction14 As XML_Register
    Public Property cpTTAction14() As XML_Register
        Get
            If (m_TTAction14 Is Nothing) Then
                m_TTAction14 = New XML_Register()
            End If
            Return m_TTAction14
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction14 = value
        End Set
    End Property

    Private m_TTActionIndex14 As XML_Register
    Public Property cpTTActionIndex14() As XML_Register
        Get
            If (m_TTActionIndex14 Is Nothing) Then
                m_TTActionIndex14 = New XML_Register()
            End If
            Return m_TTActionIndex14
        End Get
        Set(ByVal value As XML_Register)
            m_TTActionIndex14 = value
        End Set
    End Property

    ''' <summary>
    ''' Hours 15 is register 162, from 102 + 4 × 15.
    ''' </summary>
    Private m_TTHours15 As XML_Register
    ''' <summary>
    ''' Entry 15 time and action, the last four of the 165 registers. They match the cpTTMonday15 to
    ''' cpTTSunday15 block.
    ''' </summary>
    Public Property cpTTHours15() As XML_Register
        Get
            If (m_TTHours15 Is Nothing) Then
                m_TTHours15 = New XML_Register()
            End If
            Return m_TTHours15
        End Get
        Set(ByVal value As XML_Register)
            m_TTHours15 = value
        End Set
    End Property

    ''' <summary>
    ''' Minutes 15 is register 163, from 103 + 4 × 15.
    ''' </summary>
    Private m_TTMinutes15 As XML_Register
    Public Property cpTTMinutes15() As XML_Register
        Get
            If (m_TTMinutes15 Is Nothing) Then
                m_TTMinutes15 = New XML_Register()
            End If
            Return m_TTMinutes15
        End Get
        Set(ByVal value As XML_Register)
            m_TTMinutes15 = value
        End Set
    End Property

    ''' <summary>
    ''' Action 15 is register 164, from 104 + 4 × 15. Its index partner at 165 is the final register
    ''' declared.
    ''' </summary>
    Private m_TTAction15 As XML_Register
    Public Property cpTTAction15() As XML_Register
        Get
            If (m_TTAction15 Is Nothing) Then
                m_TTAction15 = New XML_Register()
            End If
            Return m_TTAction15
        End Get
        Set(ByVal value As XML_Register)
            m_TTAction15 = value
        End Set
    End Property

    Private m_TTActionIndex15 As XML_Register
    ''' <summary>
    ''' Like every other getter, reading this property on a table that was deserialized with this
    ''' field as Nothing creates a fresh empty register rather than returning Nothing.
    ''' </summary>
    Public Property cpTTActionIndex15() As XML_Register
        Get
            If (m_TTActionIndex15 Is Nothing) Then
                m_TTActionIndex15 = New XML_Register()
            End If
            Return m_TTActionIndex15
        End Get
        Set(ByVal value As XML_Register)
            ' The setter keeps the last reference given, with no check against cpTTAction15.
            ' Assigning action and index in either order gives the same final state once both
            ' assignments have run.
            m_TTActionIndex15 = value
        End Set
    End Property

End Class
