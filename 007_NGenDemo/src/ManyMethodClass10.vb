''' <summary>
''' Every property here is a plain read or write of s_num, and every method computes the same
''' constant text. Members of one kind behave identically and differ only by name and by whether
''' they are Shared.
''' </summary>
Public Class ManyMethodClass10

    ''' <summary>
    ''' Backing store for all hundred properties in this class. It starts at zero and keeps the last
    ''' value written through any of them. No property keeps a value of its own.
    ''' </summary>
    Private Shared s_num As Integer

    ''' <summary>
    ''' Each sProp getter returns s_num as it is at that moment, and each setter overwrites it with
    ''' no range check. Any Integer value, including negative ones, is accepted, and the latest
    ''' write through any property wins.
    ''' </summary>
    Shared Property sProp01() As Integer
        Get
            ' Qualified by the class name because s_num is Shared. The instance getters and
            ' setters below use the same form for the same field.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The assignment replaces s_num outright and does not add to it. Writing 5 and then 3
            ' through sProp01 leaves 3, not 8, and the earlier 5 is gone for every reader.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Shares its storage with sProp01. After sProp01 = 10, reading sProp02 gives 10, and after
    ''' sProp02 = -4, reading sProp01 gives -4.
    ''' </summary>
    Shared Property sProp02() As Integer
        Get
            ' Nothing is cached between calls, and each read fetches s_num afresh. Two reads of
            ' sProp02 with a write through any other property between them return different
            ' values.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The value arrives ByVal as an Integer, so the setter stores the number itself. Later
            ' changes to the caller's variable do not reach s_num until another assignment is
            ' made.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp03() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Integer.MinValue and Integer.MaxValue are stored unchanged, because the setter does
            ' no arithmetic that could overflow and applies no bounds.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp04() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Order matters only between writes. If sProp05 = 1 runs and then sProp06 = 2, every getter in
    ''' the class returns 2, whichever name the caller uses.
    ''' </summary>
    Shared Property sProp05() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Assigning through sProp05 also overwrites any value written earlier through an
            ' instance property, because the iProp setters write this same field.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp06() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting the same value twice only stores the number already held. The setter records
            ' nothing else, so there is no change count or notification to observe.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp07() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp08() As Integer
        Get
            ' The getter has no side effects. Reading any property any number of times leaves
            ' s_num, and so every other property, unchanged.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp09() As Integer
        Get
            ' The caller receives the Integer value, not a link to the field. Adding to the
            ' received number leaves s_num unchanged until the sum is passed back through a
            ' setter.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp10() As Integer
        Get
            ' Because s_num is reached through the class name, the shared properties never need an
            ' object. ManyMethodClass10.sProp10 can be read before any instance has been created.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp11() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp12() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' A write through this setter is visible to the instance properties too. After sProp12
            ' = 99, New ManyMethodClass10().iProp01 returns 99.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp13() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Whichever property made the last write, reading sProp13 reports that value. The
            ' property name carries no record of where the value came from.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp14() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp15() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter neither echoes the assigned value back nor checks it afterwards. The only
            ' way to observe it is to read a getter of the class later.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp16() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp17() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' A write takes effect at once for every reader. After sProp17 = 250, the next read of
            ' any property returns 250.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp18() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp19() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Any of the shared setters can put the class-wide value back to 0. For example, after
            ' sProp19 = 0 every getter returns 0.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp20() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Each property reaches s_num directly and none calls another property, so their
            ' behavior does not depend on declaration order or on each other.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp21() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp22() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp23() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' If this line wrote a separate field instead, sProp23 would stop tracking the other
            ' properties. Code that writes through one name and reads through another would then
            ' see stale values.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp24() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp25() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp26() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp27() As Integer
        Get
            ' Reading sProp27 and then sProp28 yields the same number unless a write through some
            ' property happens between the two reads.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Getter and setter are symmetric. Writing a value x through sProp27 and reading
            ' sProp27 right away returns x, provided no other write comes between.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp28() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp29() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp30() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' A negative value such as -1 is stored and returned as -1. Neither accessor handles
            ' the sign or converts the value.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp31() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp32() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp33() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp34() As Integer
        Get
            ' The getter only reads, so an expression such as sProp34 + 1 leaves the stored value
            ' as it was. To keep the increment, the sum must be assigned back through some setter.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp35() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp36() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Increments made through two different names build on the same field. Starting from
            ' 0, sProp36 = sProp36 + 1 followed by sProp37 = sProp37 + 1 leaves 2 in s_num.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp37() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp38() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter raises no event and notifies no other code of the change. Code that
            ' depends on the value must read a getter again to see it.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp39() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp40() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp41() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp42() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp43() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter keeps no history. Nothing in this class can recover the value that an
            ' assignment overwrote.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp44() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp45() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp46() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp47() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' sProp47 through sProp50 follow the same read-and-replace pattern. A write through
            ' any of them is what the iProp getters return afterwards.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp48() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp49() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Shared Property sProp50() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' This is the last shared setter. The instance properties that follow repeat the same
            ' assignment but are called through an object reference.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Although declared per instance, this property and every other iProp read and write the one
    ''' shared s_num, so two instances never hold different values. Setting iProp01 on one object
    ''' changes what sProp01 and every iProp on every object return.
    ''' </summary>
    Property iProp01() As Integer
        Get
            ' The getter does not read through Me. It reads the class-wide field and never
            ' per-object data, so two different objects asked for iProp01 give the same answer.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing through one object affects all others. After a.iProp01 = 7, b.iProp01,
            ' b.iProp50 and sProp01 all read 7.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp02() As Integer
        Get
            ' Creating a new object does not reset the value. Only the setters in this class
            ' assign s_num, so a fresh instance reports whatever was written last.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp03() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp04() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The object these properties are called on only selects the member, and the result
            ' depends solely on s_num.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp05() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp06() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp07() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' A call through a Nothing reference raises NullReferenceException before this line
            ' runs, because an instance call needs an object. The Shared sProp07 setter writes the
            ' same field and needs no object.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp08() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting iProp08 from inside the object or from outside has the same effect, because
            ' both paths reach the field through the class name.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp09() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp10() As Integer
        Get
            ' iProp10 and sProp10 return the same value. The only difference for callers is that
            ' this one must be called through an object.
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp11() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp12() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Each instance setter overwrites and never accumulates. Setting iProp12 to 4 on three
            ' different objects leaves 4, not 12.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp13() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp14() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Objects created after a write report that write. After iProp14 = 55, New
            ' ManyMethodClass10().iProp40 returns 55.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp15() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp16() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' As in the shared series, no bounds check applies. Zero, negative numbers and the
            ' Integer extremes are all stored as given.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp17() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp18() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp19() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp20() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Both accessors touch the same field. A read through one object right after a write
            ' through another object returns the written value.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp21() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp22() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp23() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp24() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The two series can be mixed in either direction. After iProp24 = 30, sProp24 returns
            ' 30, and after sProp24 = 31, iProp24 returns 31.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp25() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp26() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp27() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp28() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The object carries no state for these properties. Letting it go after the call loses
            ' nothing that iProp28 returned or stored.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp29() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp30() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp31() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp32() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The getter reads nothing besides s_num. Its result is the same whichever of the
            ' fifty instance properties is used.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp33() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp34() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp35() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp36() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting iProp36 through one object and reading iProp37 through another shows that
            ' there is a single store: both report the last value written.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp37() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp38() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp39() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp40() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter does not validate. Callers that need a range, such as positive counts
            ' only, must check the value before assigning, because this setter stores whatever
            ' arrives.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp41() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp42() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp43() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp44() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Reading this property never changes s_num. Reads in a loop over many objects all see
            ' one number until a write occurs.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp45() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp46() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp47() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' Together the two series give a hundred names for one Integer, and in both directions
            ' any name can take the place of another.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp48() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp49() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass10.s_num = value
        End Set
    End Property

    Property iProp50() As Integer
        Get
            Return ManyMethodClass10.s_num
        End Get
        Set(ByVal value As Integer)
            ' This is the last instance setter. No member after it touches s_num, so the methods
            ' that follow leave any stored value as it was.
            ManyMethodClass10.s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Reads and writes no field, including s_num, so calls in any order or number leave the class
    ''' state as it was. Each call builds "777" in a local variable only.
    ''' </summary>
    Shared Sub sMethod01()
        ' Both operands are fixed literals in every call. No parameter, field or property feeds
        ' into the computation.
        Dim num01 As Integer = 123
        ' The value 654 is unrelated to s_num. Changing it would alter only the local text, never
        ' the value any property returns.
        Dim num02 As Integer = 654
        ' The operands are fixed, so the sum is always 777 and the text is "777". This is far
        ' inside Integer range, so the addition cannot overflow.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    ''' <summary>
    ''' sMethod02 repeats the same three statements and builds the same local "777" on each call.
    ''' </summary>
    Shared Sub sMethod02()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Integer.ToString writes 777 as the three characters "777" without separators. Culture
        ' affects only the sign of negative numbers, and this sum is positive, so the text does
        ' not vary with culture.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calling this method before or after any property write builds the same local text,
        ' because s_num is never read here.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calls keep nothing between them. Each call starts again from the two literals, so the
        ' tenth call computes exactly what the first did.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The addition is Integer plus Integer and gives the Integer 777 before conversion, so no
        ' floating point or rounding is involved.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' With no inputs, there is no empty, null or out-of-range case to handle, and every call
        ' runs the same three steps to the end.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The method reads no field. Every call, from any caller, has its own locals and builds
        ' the same text.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' sMethod36 does not interact with the properties, so s_num holds the same value before
        ' and after the call.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Calls in the sMethod series can be reordered without any change that callers can
        ' observe, because none of them writes anything that another reads.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Shared Sub sMethod50()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' This is the last shared method. The instance methods below have the same body and need
        ' an object only so that they can be called.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    ''' <summary>
    ''' Same body as the shared sMethod series. It touches no field of the instance, so the result
    ''' is the same on any object and does not depend on s_num.
    ''' </summary>
    Sub iMethod01()
        ' The object used to call iMethod01 contributes nothing to the computation, because num01
        ' and num02 are fixed locals.
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The text built here is the same as the text sMethod01 builds. Choosing the instance or
        ' the shared form changes only how the call is written, not what is computed.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod02()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod03()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod04()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod05()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod06()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod07()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Traced through: num01 + num02 = 123 + 654 = 777, and ToString turns that into "777"
        ' inside the call.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod08()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod09()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod10()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod11()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod12()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod13()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod14()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Setting any iProp before this call does not change its outcome, because the method never
        ' reads s_num.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod15()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod16()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod17()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod18()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod19()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod20()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod21()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Two different objects calling iMethod21 produce identical local results, since the
        ' method has no per-object data to use.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod22()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod23()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod24()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod25()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod26()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod27()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod28()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod29()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod30()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod31()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod32()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod33()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod34()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod35()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod36()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod37()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' The constants fit easily within Integer and their sum is fixed, so the conversion step
        ' sees the same number on every call.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod38()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod39()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod40()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod41()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod42()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod43()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod44()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' Nothing here varies between calls. The operands cannot overflow, and converting a fixed
        ' positive Integer to text has no input that could make it fail.
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod45()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod46()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod47()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod48()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod49()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        Dim result As String = (num01 + num02).ToString()
    End Sub

    Sub iMethod50()
        Dim num01 As Integer = 123
        Dim num02 As Integer = 654
        ' This is the last member of the class. Like every method before it, it leaves s_num
        ' unchanged, so all hundred properties read the same value after the call as before it.
        Dim result As String = (num01 + num02).ToString()
    End Sub

End Class
