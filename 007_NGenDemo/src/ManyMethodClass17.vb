''' <summary>
''' Fifty shared and fifty instance properties, plus fifty shared and fifty instance methods, all
''' built to the same pattern. Adding or renaming a member here does not change what the others do,
''' because none of them calls another.
''' </summary>
Public Class ManyMethodClass17

    ''' <summary>
    ''' Every one of the hundred properties below reads and writes this one field, so there is one
    ''' value for the whole class, not one per property or per instance. It starts at 0 until any
    ''' setter runs.
    ''' </summary>
    Shared Private s_num As Integer

    ''' <summary>
    ''' Same storage as every other sPropNN and iPropNN. After sProp01 = 7, sProp02 and any
    ''' instance's iProp01 also return 7.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' Returns whatever the most recent setter of any of the hundred properties stored; if
            ' nothing has been written yet it yields 0, as any unassigned Shared Integer does.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Stores the value with no range check, so negatives, zero, Integer.MinValue and
            ' Integer.MaxValue are all kept exactly, and every getter in the class reports this
            ' value next.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Interchangeable with sProp01: after sProp02 = 12, sProp01 also returns 12, and a later
    ''' sProp01 = 13 makes sProp02 return 13.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' Reads the shared field directly, so the result does not depend on which property
            ' name was used for the last write.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Replaces the old value outright, so no trace of the previous write remains for any
            ' property to report.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Reached through the class name, as ManyMethodClass17.sProp03, with no object needed; the
    ''' value seen is the same one every instance property exposes.
    ''' </summary>
    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Last write wins: sProp03 = 4 followed by sProp04 = 9 leaves sProp03 returning 9,
            ' because both setters assign the same field.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Shares its getter and setter pattern with every other sPropNN, so renaming it or removing it
    ''' leaves what the remaining properties return unchanged.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Overwrites rather than accumulates: setting 9 when s_num already holds 4 leaves 9,
            ' not 13.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' A value set through this property stays in place for as long as the type is loaded, since it
    ''' lives in a Shared field rather than in any object.
    ''' </summary>
    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing the value s_num already holds is allowed and leaves the state exactly as it
            ' was.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp06() As Integer
        Get
            ' Reading has no side effect, so calling this getter any number of times, or between
            ' other getters, never changes the value seen.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Callers that treat the shared properties as separate settings will find them all changing
    ''' together, because each maps onto s_num.
    ''' </summary>
    Public Shared Property sProp07() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Example: sProp07 = -3 makes iProp30 on any instance return -3; the value passes
            ' straight through with no conversion or sign handling.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp08() As Integer
        Get
            ' Same read as sProp07, so if sProp07 returns -3 this getter also returns -3.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The value parameter is passed ByVal, so the setter cannot change the caller's
            ' variable; it only copies the Integer into s_num.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Midway through the shared properties; its getter and setter bodies are identical to
    ''' sProp01's.
    ''' </summary>
    Public Shared Property sProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Sequence sProp10 = 1 then iProp20 = 2 leaves sProp10 returning 2, so a reader cannot
            ' tell which of the hundred setters produced the current value.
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
            ' Returns an Integer with no rounding or scaling, so the value read equals the last
            ' value written bit for bit.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp13() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Like every sPropNN, it declares no backing field of its own, so it adds no storage to the
    ''' type.
    ''' </summary>
    Public Shared Property sProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' To restore the starting state, assign 0 through this or any other property; there is
            ' no separate reset member.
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
            ' After sProp18 = 100 and sProp18 = 200, this getter returns 200; earlier writes are
            ' lost rather than queued.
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

    Public Shared Property sProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Since its storage is shared, tests that set this property should not assume another test
    ''' left it at 0.
    ''' </summary>
    Public Shared Property sProp21() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Whatever is stored here is immediately what iProp01 through iProp50 return on every
            ' object, including objects created afterward.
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
            ' Same value as the sProp24 getter of any other name; comparing two different sPropNN
            ' reads taken with no write between them always finds them equal.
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

    Public Shared Property sProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Follows the same shared-storage rule as the rest, so it is redundant with sProp01 in what it
    ''' holds.
    ''' </summary>
    Public Shared Property sProp27() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Example: sProp27 = 42, then new ManyMethodClass17().iProp05 returns 42 because the
            ' new object brings no storage of its own.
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

    Public Shared Property sProp30() As Integer
        Get
            ' Reads the one field all properties share, so after sProp30 = 0 it returns 0 exactly
            ' as an untouched class does.
            Return s_num
        End Get
        Set(ByVal value As Integer)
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

    ''' <summary>
    ''' Same pattern again: Shared, read and write, Integer, stored in s_num.
    ''' </summary>
    Public Shared Property sProp32() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Any Integer is accepted; there is no event, notification or second field updated
            ' alongside s_num.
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
            ' Gives the same answer as every other getter at the same moment, because there is
            ' only one value to read.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Declared Public Shared, so it is visible to all callers and never needs an instance.
    ''' </summary>
    Public Shared Property sProp37() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' After sProp37 = 2147483647, every property returns 2147483647; storing the maximum
            ' Integer does not overflow because nothing is added to it.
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

    Public Shared Property sProp40() As Integer
        Get
            ' Returns the stored Integer unchanged; there is no lazy computation or default other
            ' than the field's own initial 0.
            Return s_num
        End Get
        Set(ByVal value As Integer)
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

    ''' <summary>
    ''' Changing this property's type would break the one-field pattern, since s_num is an Integer
    ''' shared by all hundred properties.
    ''' </summary>
    Public Shared Property sProp42() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Assigning here also changes what sProp01 through sProp50 and iProp01 through iProp50
            ' return, all at once.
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
            ' If sProp45 = -1, this getter returns -1, and so does every iPropNN on every
            ' instance.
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

    ''' <summary>
    ''' Near the end of the shared properties; like all of them, it reads and writes only s_num.
    ''' </summary>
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
    ''' Same storage as sProp50, so after sProp49 = 6 the next property also returns 6.
    ''' </summary>
    Public Shared Property sProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writes only s_num; no other field exists for it to touch, so there is nothing else
            ' to keep in step.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the shared properties. Like the others, it has no storage of its own.
    ''' </summary>
    Public Shared Property sProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Although this is an instance property, it stores into the shared s_num. Setting iProp01 on
    ''' one object changes what iProp01 returns on every other object, and what every sPropNN
    ''' returns. For example, after a.iProp01 = 5, both b.iProp02 and sProp50 return 5.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' Ignores Me entirely: the value returned is the same whichever instance is used, and
            ' even an instance created after the write sees it.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Assigning through any instance updates the one shared value, so a.iProp01 = 3 makes
            ' b.iProp01 and sProp01 both return 3.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Calling it through a variable that is Nothing still throws NullReferenceException when the
    ''' instance call is made, even though the getter never reads Me.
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
            ' Returns s_num, the same field the shared getters read, so an instance and the class
            ' report one value.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Each object exposes all fifty instance properties, yet together they hold only the one
    ''' shared Integer.
    ''' </summary>
    Public Property iProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Example: x.iProp05 = 10 followed by y.iProp06 = 20 leaves x.iProp05 returning 20.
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
    ''' Instance property whose getter and setter match iProp01 exactly, apart from the name.
    ''' </summary>
    Public Property iProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' No per-object copy is kept, so two objects can never disagree about this property's
            ' value.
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

    ''' <summary>
    ''' Reading it needs an object, but any object gives the same answer as sProp15.
    ''' </summary>
    Public Property iProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Stores any Integer as given; writing 0 here returns every property in the class to
            ' reading 0.
            s_num = value
        End Set
    End Property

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
    ''' Same shared-storage behaviour as the other iPropNN; nothing is initialised when an object is
    ''' constructed.
    ''' </summary>
    Public Property iProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' After iProp20 = 77 on one object, sProp20 and sProp01 both return 77.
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

    ''' <summary>
    ''' Identical in effect to sProp25: the two differ only in whether an object is needed to call
    ''' them.
    ''' </summary>
    Public Property iProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Overwrites s_num, so the value set by the previous writer, shared or instance, is
            ' gone.
            s_num = value
        End Set
    End Property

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

    ''' <summary>
    ''' Thirtieth instance property; its value equals the one every other property returns.
    ''' </summary>
    Public Property iProp30() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Example: iProp30 = -3 then sProp07 returns -3; setting through the instance and
            ' reading through the class name sees the same field.
            s_num = value
        End Set
    End Property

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

    ''' <summary>
    ''' Two objects created at different times still return the same value here, because neither
    ''' holds storage of its own.
    ''' </summary>
    Public Property iProp35() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Accepts negative values such as -50 unchanged; no clamping to a range takes place.
            s_num = value
        End Set
    End Property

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
    ''' Same pattern as iProp01, reading and writing s_num only.
    ''' </summary>
    Public Property iProp40() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Because the write is shared, a change made here through one object shows up at once
            ' through every other object's iProp40.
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

    ''' <summary>
    ''' The getter performs a single field read and no calculation, so it always returns exactly
    ''' what was stored.
    ''' </summary>
    Public Property iProp45() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting 1 here and then 2 through sProp45 leaves this property returning 2.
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
    ''' Like iProp50, it exposes the shared value, so objects appear to share state even though each
    ''' is a distinct instance.
    ''' </summary>
    Public Property iProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writes s_num, so the next read of iProp50 on any instance returns this same value.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Last of the instance properties. Like the others, it has no per-object storage, so new
    ''' instances start with whatever value s_num already holds.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Final setter for the shared field; the last of the hundred properties, but with no
            ' special role among them.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Takes no arguments, returns nothing and touches neither s_num nor any other field, so calls
    ''' can be made in any order and any number of times with the same result.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' Int32 is the same type as Integer, so these locals have the same type the properties
        ' use.
        Dim iNum1 As Int32 = 123
        ' Both locals are created fresh on each call, so no value carries over between calls or
        ' between methods.
        Dim iNum2 As Int32 = 654

        ' 123 + 654 = 777, so sValue is "777". Both operands are constants far below
        ' Int32.MaxValue, so the addition cannot overflow. A positive Integer's default ToString
        ' has no group separators, so the text stays "777" under any culture.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same body as sMethod01: it builds the text "777" from two local constants and reads or
    ''' writes no field.
    ''' </summary>
    Public Shared Sub sMethod02()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' The sum is computed as Integer, then converted; ToString without parentheses is still a
        ' call in Visual Basic.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod03()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod04()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod05()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod06()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod07()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod08()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Calling this between sProp09 = 8 and a read of sProp09 still gives 8, because the method
    ''' never touches s_num.
    ''' </summary>
    Public Shared Sub sMethod09()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' No parameters and no return value, so its result cannot vary from call to call.
    ''' </summary>
    Public Shared Sub sMethod10()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' 123 + 654 = 777 here as in every sMethodNN, and the string produced has three
        ' characters.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod11()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod12()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod13()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod14()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod15()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod16()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Shared, so it is called as ManyMethodClass17.sMethod17() without creating an object.
    ''' </summary>
    Public Shared Sub sMethod17()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod18()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod19()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod20()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod21()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod22()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod23()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Independent of every other member, so calls from several places in any order leave the class
    ''' state unchanged.
    ''' </summary>
    Public Shared Sub sMethod24()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' sValue is local to this call, so each call gets its own "777" and none of them sees
        ' another's.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod25()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod26()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod27()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod28()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod29()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod30()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same fixed arithmetic as the other shared methods, with no branch and no loop.
    ''' </summary>
    Public Shared Sub sMethod31()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod32()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod33()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod34()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod35()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod36()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod37()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Neither reads nor writes s_num, so the properties return the same value before and after a
    ''' call.
    ''' </summary>
    Public Shared Sub sMethod38()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod39()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod40()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod41()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod42()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod43()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod44()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same 123 and 654 constants as its neighbours; changing them here affects only this method.
    ''' </summary>
    Public Shared Sub sMethod45()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' With the constants fixed, the sum cannot be anything but 777, so this conversion gives
        ' "777" on every call.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod46()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod47()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod48()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Shared Sub sMethod49()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Last shared method; its body matches sMethod01 line for line.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same body as the shared sMethodNN. It does not use Me or any field, so it behaves the same
    ''' on every instance.
    ''' </summary>
    Public Sub iMethod01()
        ' These locals are separate from any instance state, so two objects running this at once
        ' do not share them.
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' Same sum as the shared methods: 123 + 654 = 777, giving "777".
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Instance method with the same body as iMethod01: it needs an object to be called, though it
    ''' never uses that object.
    ''' </summary>
    Public Sub iMethod02()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' Produces "777" from 123 + 654, exactly as the shared methods do, regardless of which
        ' object it is called on.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod03()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod04()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod05()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod06()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod07()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod08()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Calling it on one instance changes nothing that another instance or the shared properties
    ''' can see.
    ''' </summary>
    Public Sub iMethod09()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod10()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod11()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod12()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod13()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod14()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod15()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same constants as every other method, so every iMethodNN call produces "777".
    ''' </summary>
    Public Sub iMethod16()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod17()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod18()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod19()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod20()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod21()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod22()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Like iProp01, it does not read Me, but the call is still made on a specific object
    ''' reference.
    ''' </summary>
    Public Sub iMethod23()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod24()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod25()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod26()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod27()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod28()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod29()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Does not touch s_num, so interleaving it with property writes never changes what those
    ''' properties return.
    ''' </summary>
    Public Sub iMethod30()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod31()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod32()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod33()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod34()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod35()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod36()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Independent of iMethod36 and iMethod38, so editing any one of them leaves the others'
    ''' behaviour as it was.
    ''' </summary>
    Public Sub iMethod37()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod38()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod39()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod40()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod41()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod42()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod43()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Same fixed body: two Int32 locals, one addition, one conversion to String.
    ''' </summary>
    Public Sub iMethod44()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod45()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod46()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod47()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod48()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    Public Sub iMethod49()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

    ''' <summary>
    ''' Last instance method; like all fifty, it takes no arguments and returns nothing.
    ''' </summary>
    Public Sub iMethod50()
        Dim iNum1 As Int32 = 123
        Dim iNum2 As Int32 = 654

        ' Ends the pattern with the same result, 123 + 654 giving "777", and nothing is written
        ' outside this call.
        Dim sValue As String = (iNum1 + iNum2).ToString
    End Sub

End Class
