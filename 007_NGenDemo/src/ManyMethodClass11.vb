''' <summary>
''' Every one of the hundred properties below, shared or instance, reads and writes the single
''' shared field s_num, so they all expose one value. Until something assigns it, every getter
''' returns 0, the default for Int32.
''' </summary>
Public Class ManyMethodClass11
    'メンバーの定義
    Private Shared s_num As Int32


    'プロパティの定義
    Public Shared Property sProp01() As Int32
        Get
            ' Returns the shared value no matter which of the hundred properties last set it.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Overwrites the one shared value, so sProp02 to sProp50 and iProp01 to iProp50 all
            ' return this value afterwards. Any Int32 is stored as given, with no range check.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sProp02 to sProp50 repeat sProp01 exactly. They are separate members over the same storage,
    ''' so writing one is visible through all the others.
    ''' </summary>
    Public Shared Property sProp02() As Int32
        Get
            ' Reads the same field as sProp01, not a value of its own.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Writing here replaces the value read through sProp01 and every other property.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' This property is shared, so callers reach it as ManyMethodClass11.sProp03 without creating
    ''' an object. Constructing instances never resets the value it exposes, because no constructor
    ''' touches s_num.
    ''' </summary>
    Public Shared Property sProp03() As Int32
        Get
            ' A read here after sProp01 = 8 yields 8, because this getter has no storage of its
            ' own to fall back on.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The assignment replaces the earlier value outright rather than adding to it. Setting
            ' 3 through sProp07 and then 4 through iProp12 leaves 4 for every reader.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp04() As Int32
        Get
            ' The stored Int32 comes back unchanged, including negative values and Int32.MinValue.
            ' No conversion or clamping happens on the way out.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Value is already an Int32 by its parameter type. Any narrowing from Long or Double
            ' happens at the call site, where VB's conversion rules, not this setter, decide
            ' whether the call throws.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp05() As Int32
        Get
            ' Reading Int32.MaxValue here is fine. Only arithmetic a caller performs on the
            ' result, such as adding 1 under VB's default overflow checking, can raise
            ' OverflowException.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A compound statement such as sProp05 += 1 runs this property's getter and then this
            ' setter. With s_num at 9, the statement stores 10.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp06() As Int32
        Get
            ' The getter and setter take no lock. Each Int32 read or write is atomic in .NET, but
            ' a read-then-write sequence from one caller can interleave with another caller's
            ' write.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Two threads writing different values through sProp06 and sProp40 leave whichever
            ' store happened last. Nothing records which property made the write.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp07() As Int32
        Get
            ' The getter has no side effects, so reading it any number of times never changes what
            ' the other ninety-nine properties return.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Writing the value that is already stored, for example 0 over the initial 0, is a
            ' no-op in effect. No change notification or event is raised either way.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp08() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A data binding or reflection client that treats sProp08 and sProp09 as independent
            ' will see both change together, since each setter targets s_num.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp09() As Int32
        Get
            ' The property returns an Int32 value type, so callers receive a copy of the number.
            ' Changing their copy never alters s_num.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' VB rejects passing a property ByRef at compile time only for ReadOnly properties.
            ' Passing sProp09 to a ByRef Int32 parameter copies the value in and writes it back
            ' through this setter when the call returns.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp10() As Int32
        Get
            ' Read order among the properties is irrelevant. Reading sProp10 before or after
            ' iProp10 returns the same number as long as no write happens in between.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' After sProp10 = -250, every shared property reads -250, and so does every instance
            ' property on any object.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp11() As Int32
        Get
            ' The getter is declared with no parameters, so VB allows calls written as sProp11 or
            ' sProp11(). Both reach this same body.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' No validation means values outside any range a caller expects are stored as given. A
            ' caller needing limits must check before assigning.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp12() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Since every setter targets the same field, a sequence of assignments across
            ' different properties behaves exactly like repeated assignments to one property.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp13() As Int32
        Get
            ' On first access the shared field holds 0, because .NET zero-initializes static
            ' fields and no initializer for s_num appears in the class.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Assigning through a shared property also changes what existing objects report
            ' through iProp01 to iProp50. There is no per-object snapshot.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp14() As Int32
        Get
            ' Reading sProp14 inside an expression such as sProp14 * 2 evaluates the getter once
            ' for that occurrence. With s_num at 21, the expression gives 42.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter returns nothing and raises nothing. Callers that must see the change
            ' confirm it by reading any of the properties afterwards.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp15() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Because s_num is Private, these properties are the only public route to the value.
            ' The sMethod and iMethod procedures never read or write it.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp16() As Int32
        Get
            ' Access through an instance variable, as in obj.sProp16, compiles with a warning in
            ' VB but still reaches this shared getter. The value does not depend on obj.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' With the instance-qualified form obj.sProp16 = 5, obj is not used to store anything.
            ' The write still lands in the one shared field.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp17() As Int32
        Get
            ' The getter does nothing beyond returning the field, so its cost is the same
            ' whichever of the hundred properties is used.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Storing Int32.MinValue, -2147483648, is accepted. A later sProp17 = -sProp17 by a
            ' caller would overflow, because the positive counterpart does not fit in Int32.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp18() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp19() As Int32
        Get
            ' The shared value is per application domain in .NET Framework. Separate domains or
            ' processes each start again from 0.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' This line is the single effect of the setter. Removing it would leave sProp19 writes
            ' silently discarded while reads continued to show the shared value.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp20() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp21() As Int32
        Get
            ' A getter call made between two writes returns the first written value. For example,
            ' after sProp21 = 1, a read gives 1, and after sProp21 = 2, a read gives 2.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter accepts 0 like any other value. Writing 0 restores the same value the
            ' field held before the first assignment.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp22() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp23() As Int32
        Get
            ' A caller cannot tell from the return value which property last wrote it. Only the
            ' number itself is kept.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Value is passed ByVal, so the setter works on its own copy of the argument. The
            ' caller's variable is not affected by the assignment.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp24() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp25() As Int32
        Get
            ' Getter results can be used in arithmetic directly. With s_num at 1000, sProp25 - 1
            ' gives 999 and leaves s_num unchanged.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A chain such as sProp25 = iProp25 is legal but leaves the value as it was, since
            ' both sides address s_num.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp26() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp27() As Int32
        Get
            ' Reading this property is equivalent to reading sProp01, so one can be swapped for
            ' the other in calling code without any change in behaviour.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Deleting this property alone would break only callers that name sProp27. The value
            ' stays reachable through all the others.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp28() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp29() As Int32
        Get
            ' The getter needs no instance and no prior setup call. It is valid at any point once
            ' the class is loaded.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Assigning a Short or Byte variable here widens implicitly to Int32 without any
            ' check. For example, a Byte 200 is stored as 200.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp30() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp31() As Int32
        Get
            ' In a loop that does sProp31 += 2 five times from 0, the getter and setter together
            ' leave s_num at 10.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Swapping this write with a read of iProp31 in calling code changes what that read
            ' sees. The order of statements, not the property names, decides the observed value.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp32() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp33() As Int32
        Get
            ' Because every shared getter returns s_num, a test comparing sProp33 with sProp34
            ' always finds them equal when run without interleaved writes.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Any Int32 bit pattern is stored. The setter neither normalizes sign nor masks bits.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp34() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp35() As Int32
        Get
            ' Comparing the result with Int32 constants behaves normally. If sProp08 = 7 was set
            ' earlier, sProp35 = 7 evaluates to True in an expression context.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' In a VB statement, sProp35 = 7 is an assignment that calls this setter. In a
            ' condition such as If sProp35 = 7 Then, the same text calls the getter and compares.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp36() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp37() As Int32
        Get
            ' Reading the property through reflection with PropertyInfo.GetValue(Nothing, Nothing)
            ' also reaches this getter, since the property is shared.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A reflection SetValue with a boxed Int32 lands here as well. A boxed value of
            ' another type fails the conversion before this line runs.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp38() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp39() As Int32
        Get
            ' Like the other getters, this one reads the current value at call time. Nothing is
            ' cached between calls.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Resetting the class-wide value is simply an assignment of the desired number through
            ' any one of the hundred setters.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp40() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp41() As Int32
        Get
            ' The returned number is the most recent assignment anywhere in the class. A stale
            ' read is only possible under concurrent writes.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' After iProp41 = 15 on an instance, reading sProp41 here returns 15 as well.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp42() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp43() As Int32
        Get
            ' Getters of this class never throw: they do no arithmetic, allocation or lookup.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter cannot throw for any Int32 argument, since it performs only a field
            ' store.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp44() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp45() As Int32
        Get
            ' An expression evaluated later than a write sees the write. A copy taken earlier into
            ' a local keeps its old value.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Any caller holding a different expectation for sProp45 than for the other properties
            ' will be surprised. The two names refer to one cell.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp46() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp47() As Int32
        Get
            ' Like every shared getter here, it runs without an object. Code can call it from a
            ' shared context such as Sub Main.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The write has no effect on the sMethod procedures' results, since those depend only
            ' on their local constants.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp48() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp49() As Int32
        Get
            ' The value read here equals the one returned by iProp49 on any instance at the same
            ' moment.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' This is one of one hundred setters that all write the same field; each contributes
            ' the same single store.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sProp50 is the last shared property. Adding or removing shared properties changes only the
    ''' member count, not the stored state.
    ''' </summary>
    Public Shared Property sProp50() As Int32
        Get
            ' Reads return the same value as sProp01 at any moment without a write in between.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Values stored here are seen immediately by iProp01 through iProp50 on every object.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Although this is an instance property, it is backed by the shared field. Every instance
    ''' therefore reports the same value, and setting it on one object changes it for all objects
    ''' and for the shared properties.
    ''' </summary>
    Public Property iProp01() As Int32
        Get
            ' Returns the class-wide value, not anything held by this instance.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Assigning through any instance overwrites the value that every other instance and
            ' every shared property returns.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp02 to iProp50 repeat iProp01. Each is an instance member reading and writing the same
    ''' shared field.
    ''' </summary>
    Public Property iProp02() As Int32
        Get
            ' The instance getter uses no Me member, so calling it on any object of the class
            ' gives an identical result.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Writing through one object overwrites what a second, separately constructed object
            ' reports. For example, a.iProp02 = 4 makes b.iProp02 read 4.
            s_num = Value
        End Set
    End Property

    Public Property iProp03() As Int32
        Get
            ' Calling an instance property on a variable that is Nothing throws
            ' NullReferenceException before this body runs, even though the body never uses the
            ' object.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Because the setter ignores the object, collections of many instances still share one
            ' value. Changing one element changes all.
            s_num = Value
        End Set
    End Property

    Public Property iProp04() As Int32
        Get
            ' A freshly constructed object reads whatever value earlier code stored, not 0, unless
            ' nothing has been assigned yet.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Creating or discarding instances never alters s_num. The value outlives every object
            ' that wrote it.
            s_num = Value
        End Set
    End Property

    Public Property iProp05() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp06() As Int32
        Get
            ' An instance getter is reachable only through an object reference. Shared code must
            ' create or hold an instance to use iProp06, although the value is the same as
            ' sProp06.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Assigning through an instance property and then reading a shared property in the
            ' next statement returns the same number.
            s_num = Value
        End Set
    End Property

    Public Property iProp07() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp08() As Int32
        Get
            ' Equality tests of two instances by their properties alone cannot tell them apart,
            ' because every property yields s_num.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Per-object bookkeeping built on these setters would collapse to one value. For
            ' example, three objects set to 1, 2 and 3 in turn all read 3.
            s_num = Value
        End Set
    End Property

    Public Property iProp09() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp10() As Int32
        Get
            ' Reading the property through an interface or base reference is not possible here:
            ' the class declares no interface and the property is not Overridable.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter is not Overridable, so a subclass cannot redirect this write elsewhere.
            ' It can only declare a Shadows member.
            s_num = Value
        End Set
    End Property

    Public Property iProp11() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp12() As Int32
        Get
            ' The result does not depend on object identity. Two references to the same object and
            ' two different objects behave alike.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp13() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp14() As Int32
        Get
            ' Serializing an instance with a field-based serializer captures no value from this
            ' property, since the class holds no instance fields and s_num is shared.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' After deserializing or cloning an object, this setter still writes the single shared
            ' field.
            s_num = Value
        End Set
    End Property

    Public Property iProp15() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp16() As Int32
        Get
            ' With s_num at 12, the expression obj.iProp16 + sProp16 evaluates both getters and
            ' yields 24.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp17() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp18() As Int32
        Get
            ' Like every getter in the class, it performs only a field read and cannot raise an
            ' exception of its own.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Repeated writes with the same value leave state unchanged. There is no counter of
            ' how many writes occurred.
            s_num = Value
        End Set
    End Property

    Public Property iProp19() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp20() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp21() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp22() As Int32
        Get
            ' Reading the property inside a With block on an instance still returns the class-wide
            ' value.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A caller looping over objects and setting iProp22 to each object's index ends with
            ' s_num equal to the last index only.
            s_num = Value
        End Set
    End Property

    Public Property iProp23() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp24() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp25() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp26() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp27() As Int32
        Get
            ' The getter is independent of which constructor, if any, created the object. Only the
            ' default constructor applies, since none is declared.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Writing Int32.MaxValue, 2147483647, is stored without issue. Overflow can arise only
            ' in arithmetic that callers perform on it.
            s_num = Value
        End Set
    End Property

    Public Property iProp28() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp29() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp30() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp31() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp32() As Int32
        Get
            ' The value read may have been written by shared code with no instance at all, for
            ' example through sProp32.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' In a compound instance assignment such as obj.iProp32 -= 5, the getter and this
            ' setter run in turn. With s_num at 20, the result is 15.
            s_num = Value
        End Set
    End Property

    Public Property iProp33() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp34() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp35() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp36() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp37() As Int32
        Get
            ' The property behaves identically whether obj is the most recently created object or
            ' the oldest one.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' No event or callback follows the store, so other objects learn of the change only by
            ' reading.
            s_num = Value
        End Set
    End Property

    Public Property iProp38() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp39() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp40() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp41() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp42() As Int32
        Get
            ' The getter returns the number stored most recently by any of the hundred setters.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Int32 arguments of any sign are stored as given. A value of -1 reads back as -1 from
            ' every property.
            s_num = Value
        End Set
    End Property

    Public Property iProp43() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp44() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp45() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp46() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp47() As Int32
        Get
            ' The result is the same as that of iProp01 on the same or any other object.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' This single store is the entire effect of the setter.
            s_num = Value
        End Set
    End Property

    Public Property iProp48() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp49() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp50 is the last instance property. All fifty instance properties and all fifty shared
    ''' properties still resolve to one Int32.
    ''' </summary>
    Public Property iProp50() As Int32
        Get
            ' Even for the last instance property, the object it is called on plays no part in the
            ' result.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' After obj.iProp50 = 99, sProp01 reads 99, so code mixing shared and instance access
            ' sees one consistent number.
            s_num = Value
        End Set
    End Property


    'メソッドの定義
    Public Shared Sub sMethod01()
        ' sMethod01 to sMethod50 are identical. Each takes no input, touches no field and returns
        ' nothing, so calling one leaves the class state unchanged.
        Dim num01 As Integer = 123
        ' Both operands are fixed, so the result never varies between calls.
        Dim num02 As Integer = 654
        ' The sum is 123 + 654 = 777, formatted as the text "777". With these fixed operands the
        ' addition is far below Int32.MaxValue, so no OverflowException can arise. Changing the
        ' operands to values whose sum leaves the Int32 range would make the addition throw.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    ''' <summary>
    ''' Same body as sMethod01. The result is always "777".
    ''' </summary>
    Public Shared Sub sMethod02()
        ' Integer is the VB keyword for System.Int32, the same type as s_num, yet this method
        ' never reads or writes that field.
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The string is held only in the local sum. A Sub returns no value, so the "777" text is
        ' gone when the method ends.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Int32.ToString with no format gives the general form. For the positive 777 it has no
        ' sign and no group separator, so the text is the same across cultures.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Because the operands are locals, concurrent calls from several threads each get their
        ' own copies and do not interfere.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calling this method between property writes cannot change what the properties read next,
        ' since no field appears in its body.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The method needs no instance and no setup, so it can be called at any point after the
        ' class is loaded.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Reordering the three statements is limited by their dependencies: both operands must be
        ' declared before the sum line that reads them.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Each call repeats the addition and the formatting from scratch. Nothing computed in one
        ' call is kept for the next.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Changing num02 to 655 here would make this method's text "778" while the other methods
        ' stay at "777", since each has its own literals.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The addition is Integer + Integer, so it is evaluated in Int32 with VB's overflow
        ' checking. 777 is nowhere near the limit.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' A caller observes no effect from this method beyond the time and allocation it spends,
        ' because it returns nothing and touches no field.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Like every shared method here, it can be called repeatedly in any order without any
        ' change to class state.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The locals are initialized fresh on each call, so a previous call's values never carry
        ' over.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The ToString call produces a new String that only sum refers to. The method hands that
        ' string to no other code.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Operands and result stay inside this method. Code that needs the text "777" from it has
        ' no way to obtain it as written.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calling sMethod40 through an instance variable compiles with a warning in VB, and the
        ' object plays no part in the call.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The sequence of declare, declare, then add is the same as in every other method of the
        ' class.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Replacing either literal with a value near Int32.MaxValue would make this addition raise
        ' OverflowException under the default checking.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Shared Sub sMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    ''' <summary>
    ''' sMethod50 is the last shared method. Like the others, it depends only on its two local
    ''' constants.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' As in every other method of the class, the text "777" is kept only in a local that
        ' disappears at End Sub.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    ''' <summary>
    ''' iMethod01 to iMethod50 are instance methods, but they use no instance or shared state. Their
    ''' result does not depend on which object they are called on.
    ''' </summary>
    Public Sub iMethod01()
        ' These operands match the shared methods, so every method in the class computes the same
        ' value.
        Dim num01 As Integer = 123
        ' Both locals are per call. Two objects calling iMethod01 at once each get their own num01
        ' and num02.
        Dim num02 As Integer = 654
        ' The result is 123 + 654 = 777, giving "777". As in the shared methods, the constant
        ' operands keep the sum within Int32.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    ''' <summary>
    ''' Same body as iMethod01. The result is always "777".
    ''' </summary>
    Public Sub iMethod02()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The object the method runs on is never read, so calling it has no effect on s_num or on
        ' what the properties return.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calling an instance method through a Nothing reference throws NullReferenceException
        ' before this line, even though the body never uses Me.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The "777" result is the same whichever object runs the method and however the properties
        ' have been set.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The sum is formatted with Int32.ToString, so the text carries no leading zeros or
        ' padding. It is exactly three characters for 777.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Nothing in the body depends on call order. iMethod14 can be called before or after any
        ' other member with the same outcome.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The method is not Overridable, so a subclass cannot replace this body. Calls through a
        ' base-typed reference always run it.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Swapping num01 and num02 would not change the result, since Int32 addition is
        ' commutative: 654 + 123 is still 777.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Each call allocates its string afresh. The method keeps no reference to it afterwards.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Class state before and after this call is identical, so it can be dropped from a
        ' sequence of calls without changing any property value.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Like all the iMethod procedures, it works the same on a freshly created object and on
        ' one whose properties were set many times.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Locals declared with initializers are assigned on every call. Their values are not
        ' retained between calls as Static locals would be.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The addition reads both locals only after both are assigned, so the order of the two
        ' declarations relative to each other does not matter.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Changing the result type of sum to Integer would keep 777 as a number instead of text.
        ' No other member would notice, because the value is not returned.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim sum As String = (num01 + num02).ToString
    End Sub

    Public Sub iMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calls from many threads at once are independent, since the method shares no data with
        ' them.
        Dim sum As String = (num01 + num02).ToString
    End Sub

    ''' <summary>
    ''' iMethod50 is the last instance method. Like the others, it reads no field and changes
    ''' nothing outside its own locals.
    ''' </summary>
    Public Sub iMethod50()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The object, the shared field and all other members are left exactly as they were when
        ' this last instance method returns.
        Dim sum As String = (num01 + num02).ToString
    End Sub
End Class
