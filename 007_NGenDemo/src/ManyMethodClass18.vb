''' <summary>
''' Every property in this class, shared or instance, reads and writes the single shared field
''' s_num, so the hundred properties together hold one Integer value. Setting any one of them
''' changes what all the others return. For example, after sProp03 = 5 the getters of sProp50 and of
''' iProp12 on any object both return 5.
''' </summary>
Public Class ManyMethodClass18
    ''' <summary>
    ''' This is the only storage in the class. It starts at 0, so every getter returns 0 until some
    ''' setter runs. It is Shared, so one copy serves every instance and every caller in the
    ''' AppDomain. Nothing orders writes made from different threads, so the last write wins.
    ''' </summary>
    Shared s_num As Integer
#Region "Property Test01."
    ''' <summary>
    ''' The setters of sProp01 through sProp50 store value exactly as given. They have no range
    ''' check and no conversion, so any Integer is kept, including negative numbers, 0,
    ''' Integer.MinValue and Integer.MaxValue. No property has its own value. If one of them needs
    ''' separate storage, it needs its own field, or it will keep aliasing the other ninety-nine.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' The getter returns the shared value as last written through any of the hundred
            ' setters, not through this property alone.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' This write replaces the value seen by sProp01 through sProp50 and by iProp01 through
            ' iProp50 on every object. It does not only change sProp01.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Any two names can carry data between each other. After sProp02 = 10, the statement sProp02 =
    ''' sProp33 + 1 reads 10 through sProp33 and writes 11, so sProp02 and sProp33 both read 11
    ''' afterwards. Code that keeps a running total in one property must expect a write to any other
    ''' property to disturb it.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' The getter does one plain read of a 32-bit Integer field, and the runtime reads such
            ' a field as a whole. A concurrent writer therefore never makes it return a mix of old
            ' and new bytes: it returns either the value before that write or the value after it.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter stores one whole Integer, so the write itself cannot be torn. Any
            ' get-then-set built from these properties is still two separate steps. If two threads
            ' each run sProp02 = sProp02 + 1 starting from 4, both can read 4 and both can write
            ' 5, and one increment is lost.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' In Visual Basic, sProp03 += 1 calls this getter, adds 1 and then calls this setter, so it
    ''' splits into two steps just like the addition written out by hand. With the value at 41 it
    ''' reads 41 and stores 42, and every other property then returns 42 too.
    ''' </summary>
    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' At Integer.MaxValue, sProp03 = sProp03 + 1 throws OverflowException during the
            ' addition, before this setter is called, so s_num keeps 2147483647. The setter itself
            ' can never overflow, because it only stores an Integer that has already been
            ' computed.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Integer is a value type, so no getter here can return Nothing. Visual Basic converts sProp04
    ''' = Nothing to the default Integer, 0, before the setter runs. The statement therefore resets
    ''' every property to 0 rather than clearing just this one.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter writes even when value equals what is already stored, and it raises no
            ' event. Nothing is notified when the shared value changes, so an observer or binding
            ' that watches sProp04 does not learn of a change made through sProp05 or iProp20.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' With Option Strict On, assigning a Double or a Long to sProp05 does not compile. With it
    ''' Off, Visual Basic narrows the value at the call site using banker's rounding, which rounds
    ''' halves to the even neighbour: sProp05 = 2.5 stores 2, and sProp05 = 3.5 stores 4.
    ''' </summary>
    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' That narrowing happens in the caller, before this setter receives value. A Long such
            ' as 3000000000 assigned under Option Strict Off therefore throws OverflowException at
            ' the call site, and s_num keeps its previous value.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' An expression that reads two of these properties reads s_num twice. On a single thread,
    ''' sProp06 + sProp07 is always twice the stored value, so 5 gives 10. Once the stored value is
    ''' above 1073741823, that doubled sum passes Integer.MaxValue and throws OverflowException.
    ''' </summary>
    Public Shared Property sProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' value arrives ByVal, so this setter cannot change a variable the caller passed in.
            ' Only s_num is affected.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Swapping two properties through a temporary, as in t = sProp07 : sProp07 = sProp08 : sProp08
    ''' = t, changes nothing. Both properties hold the same number before the swap and after it.
    ''' </summary>
    Public Shared Property sProp07() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' When a property is passed to a ByRef parameter, Visual Basic copies the getter's result into
    ''' a temporary and passes the temporary. It calls the setter with that temporary when the
    ''' callee returns, so nothing the callee does to the parameter reaches s_num until that
    ''' copy-back.
    ''' </summary>
    Public Shared Property sProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The copy-back runs last, so it overwrites any writes the callee made through other
            ' names. If a Sub with a ByRef x parameter sets sProp09 = 9 and then x = 4, calling it
            ' with sProp08 leaves every property at 4, not 9.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' A shared property can also be reached through an instance variable, as in obj.sProp09.
    ''' Visual Basic accepts this with a warning and evaluates the shared member without using the
    ''' object, so the call still reads and writes this one field.
    ''' </summary>
    Public Shared Property sProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' As a statement, sProp10 = sProp11 is an assignment that writes s_num back to itself and
    ''' changes nothing. Inside an If condition the same text is an equality test, and on a single
    ''' thread it is always True.
    ''' </summary>
    Public Shared Property sProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A stored value carries no trace of which property set it. After a read of 12 there
            ' is no way to tell whether sProp10, sProp47 or iProp03 wrote it.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp11() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp12() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Passing sProp13 ByVal to a method hands the method a snapshot. If the value is 7 when the
    ''' call is made and the method then sets sProp13 = 8, its parameter still holds 7 while every
    ''' property now reads 8.
    ''' </summary>
    Public Shared Property sProp13() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Reflection gives the same result as direct calls. PropertyInfo.GetValue with Nothing as the
    ''' target, applied to any of sProp01 through sProp50, returns the same Integer whenever no
    ''' other thread is writing.
    ''' </summary>
    Public Shared Property sProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp16() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp17() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp18() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp19() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' sProp20 = -1 stores -1, and a following sProp20 = sProp20 * -1 reads -1 and stores 1.
    ''' Integer.MinValue is the one value that cannot be negated this way: its negation is out of
    ''' range and throws OverflowException before the setter runs.
    ''' </summary>
    Public Shared Property sProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writes made through different names are not queued or merged. Writing 3 and then 8
            ' leaves 8, and there is no record that 3 was ever stored.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp21() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp22() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp23() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp24() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Code that runs in sequence in one process shares this value, so a step that sets sProp26
    ''' changes what a later, unrelated step reads through sProp01. Any setter, for example sProp26
    ''' = 0, puts the value back to its starting 0.
    ''' </summary>
    Public Shared Property sProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp27() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp28() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp29() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The getter takes no lock, so reading sProp30 while another thread runs a setter never blocks
    ''' or waits.
    ''' </summary>
    Public Shared Property sProp30() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A caller that stores a value and reads it back later gets that same value back only
            ' if no other property write happened in between, anywhere in the process. Otherwise
            ' the read returns the newer value.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp31() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp32() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp33() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp34() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp35() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' However many property names exist, there is one storage location. Removing or renaming any
    ''' one of them leaves the rest working on the same field, with the same value.
    ''' </summary>
    Public Shared Property sProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp37() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp38() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp39() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' A Short or Byte assigned to sProp40 widens to Integer implicitly, even under Option Strict
    ''' On, and the value is kept exactly. For example, a Byte holding 255 stores 255.
    ''' </summary>
    Public Shared Property sProp40() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Under Option Strict Off, a Boolean assigned here is converted by the Visual Basic
            ' rule before the setter runs, so True stores -1 and False stores 0.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp41() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp42() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp43() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Under Option Strict Off, a String assigned to sProp44 is parsed at the call site. sProp44 =
    ''' "12" stores 12, while "abc" throws InvalidCastException before the setter runs, which leaves
    ''' s_num unchanged.
    ''' </summary>
    Public Shared Property sProp44() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp45() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp46() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp47() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp48() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' A shared property needs no object, so it can be read before any ManyMethodClass18 object
    ''' exists. It then returns 0 or whatever some shared or instance setter has already stored.
    ''' </summary>
    Public Shared Property sProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' sProp50 closes the shared group. It behaves the same as sProp01: it reads and writes s_num
    ''' with no checks.
    ''' </summary>
    Public Shared Property sProp50() As Integer
        Get
            ' Reading all fifty shared getters in a loop on one thread, with no writes in between,
            ' yields fifty copies of one number. Their sum is 50 times that value, and it
            ' overflows Integer once the value exceeds 42949672.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The order of writes decides the result. sProp50 = 1 followed by iProp50 = 2 on any
            ' object leaves every property at 2, and the reverse order leaves every property at 1.
            s_num = value
        End Set
    End Property
#End Region
#Region "Property Test02."
    ''' <summary>
    ''' The iProp properties are instance members, but they touch only the shared field s_num. Two
    ''' objects therefore never hold different values. After a.iProp01 = 7, b.iProp01 returns 7, and
    ''' so does ManyMethodClass18.sProp01. They still need an object reference to be called. Calling
    ''' one through a variable that is Nothing throws NullReferenceException even though no instance
    ''' data is read.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' This reads the shared field, not a per-object field, so a newly created object
            ' reports whatever value was last set anywhere, or 0 if no setter has run yet.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing through one object changes the value every other object and every shared
            ' property returns. The setter accepts any Integer without checks.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The object used to reach iProp02 is needed only for the call; it does not have to stay alive
    ''' for the value to persist. After With New ManyMethodClass18 : .iProp02 = 6 : End With, the
    ''' value stays 6 after that object is gone.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Equality built on these properties cannot tell objects apart. a.iProp04 = b.iProp04 is True
    ''' for any two objects when both reads happen on one thread with no write between them.
    ''' </summary>
    Public Property iProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp07() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Writes from the shared side reach the instance side too. ManyMethodClass18.sProp10 = 31
    ''' makes obj.iProp10 return 31 for every object, including objects created after that write.
    ''' </summary>
    Public Property iProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp11() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp12() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp13() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' SyncLock on one object does not cover a read-modify-write through a.iProp16. A write through
    ''' b.iProp16 or through a shared property reaches the same field without taking that lock, so
    ''' only a lock that every writer takes protects such a sequence.
    ''' </summary>
    Public Property iProp16() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp17() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp18() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp19() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' A collection of objects shows one number for every element. After a loop that sets
    ''' item.iProp20 = index for items 0 through 9, every item reports 9, the last index written.
    ''' </summary>
    Public Property iProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp21() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp22() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp23() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp24() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Sorting objects by iProp26 gives the sort nothing to order them by, because every key
    ''' compares equal.
    ''' </summary>
    Public Property iProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp27() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp28() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp29() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp30() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Object initializers run their setters in order during construction. New ManyMethodClass18
    ''' With {.iProp31 = 4, .iProp32 = 5} first stores 4 and then 5, so the new object, and every
    ''' other object, reads 5.
    ''' </summary>
    Public Property iProp31() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp32() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp33() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp34() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp35() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Under Option Strict Off, reading iProp36 through a variable of type Object is resolved by
    ''' name at run time. The call still ends in this getter and returns the shared value, and a
    ''' misspelled name throws MissingMemberException.
    ''' </summary>
    Public Property iProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp37() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp38() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp39() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Passing obj.iProp40 to a ByRef parameter uses the same copy-in and copy-out as the shared
    ''' properties. The copy-back goes through this setter into the shared field.
    ''' </summary>
    Public Property iProp40() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp41() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp42() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp43() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp44() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp45() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp46() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp47() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp48() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The getter returns Integer, so assigning it to a narrower type can fail. With the shared
    ''' value at 40000, Dim s As Short = obj.iProp49 throws OverflowException under Option Strict
    ''' Off and does not compile under Option Strict On.
    ''' </summary>
    Public Property iProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' iProp50 closes the instance group. Like iProp01, it stores into the shared field, not into
    ''' the object.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            ' Reading iProp01 through iProp50 on one object in sequence gives fifty equal results
            ' when no write happens in between.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter checks no object state and has no required call order. It can run any
            ' number of times, before or after any other member of the object.
            s_num = value
        End Set
    End Property
#End Region
#Region "Shared Method Test01."
    ''' <summary>
    ''' sMethod01 through sMethod50 take no arguments and return nothing. Each builds the same
    ''' string from the same two constants, so every call produces the same result. None of them
    ''' read or write s_num, so calling them never changes what the properties return.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' The inputs are fixed local constants, so the sum is always 123 + 654 = 777.
        Dim num01 As Integer = 123
        ' num01 and num02 are both declared As Integer, so + performs Integer addition and gives
        ' an Integer result. If either were declared Long, the sum would widen to Long and could
        ' not overflow at these sizes.
        Dim num02 As Integer = 654
        ' Integer.ToString() with no format uses the general format, which adds no group
        ' separators, so tmp is "777". Integer addition in Visual Basic is checked for overflow
        ' unless the project turns that off. If these constants are changed so the sum passes
        ' Integer.MaxValue (2147483647), the addition throws OverflowException before ToString
        ' runs.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' Each call gets its own num01, num02 and tmp. Concurrent calls from several threads cannot
    ''' see each other's locals and need no locking.
    ''' </summary>
    Public Shared Sub sMethod02()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' ToString with no arguments formats with the current culture's number settings. A
        ' positive sum such as 777 contains no culture-specific character. If the constants were
        ' changed to give a negative sum, for example 123 + -654 = -531, the minus sign would come
        ' from the current culture.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' tmp goes out of scope at End Sub, and nothing is returned or stored. A caller can observe
    ''' nothing from a call that completes; the only outcome it could ever see is an exception.
    ''' </summary>
    Public Shared Sub sMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' With num01 at 123, the largest num02 that still adds without overflow is 2147483647 -
        ' 123 = 2147483524. With num02 = 2147483525, this line would throw OverflowException.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' These Subs take no parameters, so they have no preconditions and no input to check. A call
    ''' behaves the same at any point, including before any object exists or any property is set.
    ''' </summary>
    Public Shared Sub sMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' The two values are locals assigned at run time, not Const declarations. If both were Const,
    ''' the sum would be a constant expression, and an overflowing choice of constants would be
    ''' reported at compile time instead of throwing at run time.
    ''' </summary>
    Public Shared Sub sMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Shared Sub sMethod50()
        Dim num01 As Integer = 123
        ' 123 plus 654 is 777, which has three characters, so tmp ends as a three-character string
        ' in each of these shared Subs.
        Dim num02 As Integer = 654
        ' sMethod50 has the same body as sMethod01. Changing one method does not change the
        ' others, because each holds its own copy of the constants.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
#End Region
#Region "Method Test02."
    ''' <summary>
    ''' iMethod01 through iMethod50 are instance Subs with the same body as the shared sMethod ones.
    ''' They use no instance state and do not touch s_num, so calling them on different objects
    ''' gives the same result as calling them on one object.
    ''' </summary>
    Public Sub iMethod01()
        ' These are the same fixed inputs as in the shared methods, so the sum is again 123 + 654
        ' = 777.
        Dim num01 As Integer = 123
        ' Calling iMethod01 on one object from several threads at once needs no locking, because
        ' each call has its own locals and the body touches no field.
        Dim num02 As Integer = 654
        ' tmp becomes "777". The same overflow rule applies here: sums beyond the Integer range
        ' throw OverflowException under the default checked arithmetic.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' The body uses no instance data, yet calling iMethod02 through a variable that is Nothing
    ''' throws NullReferenceException. Visual Basic checks the reference before it makes an instance
    ''' call.
    ''' </summary>
    Public Sub iMethod02()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The addition is evaluated before ToString. If the constants were changed so the sum
        ' overflowed, the Sub would stop at the addition, no string would be made, and tmp would
        ' never be assigned.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' An instance Sub cannot be called through the class name. Code that has no object can use
    ''' sMethod12, which does the same work.
    ''' </summary>
    Public Sub iMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' The object used for the call is not changed. Reading any iProp on it before and after
    ''' iMethod22 gives the same number.
    ''' </summary>
    Public Sub iMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' ToString with no format writes a non-negative Integer as decimal digits only, with no
    ''' leading zeros and no plus sign. The result for 777 is therefore exactly those three digits.
    ''' </summary>
    Public Sub iMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' Visual Basic checks Integer addition for overflow only while the project's option to remove
    ''' integer overflow checks is off. With that option on, a sum past the range wraps instead of
    ''' throwing, so 2147483647 + 1 gives -2147483648.
    ''' </summary>
    Public Sub iMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    ''' <summary>
    ''' These Subs are not declared Overridable, so a derived class cannot override them. A member
    ''' with the same name in a derived class shadows the base member instead of replacing it.
    ''' </summary>
    Public Sub iMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
    Public Sub iMethod50()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' iMethod50 closes the instance method group. Like iMethod01, it computes "777" from local
        ' constants and leaves the shared field unchanged.
        Dim tmp As String = (num01 + num02).ToString()
    End Sub
#End Region
End Class
