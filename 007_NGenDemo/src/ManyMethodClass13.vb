''' <summary>
''' Every member of this class either reads or writes one shared counter, or builds a fixed string
''' and drops it. No member takes a parameter. Within each group of fifty, members differ only in
''' name. Adding, removing or renaming one changes how much code there is to load and compile, but
''' not what any member does.
''' </summary>
Public Class ManyMethodClass13
    ''' <summary>
    ''' This is the only storage in the class. All fifty shared properties and all fifty instance
    ''' properties read and write this one field. A value set through any of them is therefore seen
    ''' through every other, on every instance. No lock guards it, so when several threads set it,
    ''' the last write wins.
    ''' </summary>
    Private Shared s_num As Integer
#Region "Static property"
    ''' <summary>
    ''' sProp02 through sProp50 have the same body: the getter returns the shared counter and the
    ''' setter replaces it. For example, setting sProp01 to 5 makes sProp37 and iProp12 read 5 as
    ''' well.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' This returns zero until some setter of either kind has run, because the field is
            ' never initialised to anything else.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The value is stored as given, with no range check. Any Integer is accepted,
            ' including zero and negatives, and it overwrites whatever any other property stored.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' This property is reached on the class itself, as ManyMethodClass13.sProp02, so no object
    ''' needs to exist before it is read or set.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' Reading has no side effect, so two reads in a row return the same number unless a
            ' setter of any of the hundred properties runs between them.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A write of a 32-bit Integer is atomic in .NET, so a reader on another thread sees
            ' either the old or the new value, never a mix of the two.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The empty parentheses mean the property takes no index, so sProp03 is one value and is not
    ''' looked up by key.
    ''' </summary>
    Public Shared Property sProp03() As Integer
        Get
            ' A compound assignment such as sProp03 += 2 in calling code runs this getter and then
            ' the setter: from 10 it reads 10 and writes 12.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Nothing compares the old and new values, and no event is raised, so other code
            ' learns of a change only by reading a property again.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Writing 3 through sProp04 and then 9 through sProp05 leaves sProp04 reading 9, because both
    ''' names lead to the same field.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Any value from -2,147,483,648 through 2,147,483,647 is kept exactly, because the
            ' property type matches the field type and no conversion happens here.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Deleting sProp05 would lose no stored value, since the data lives in the field; only callers
    ''' that name sProp05 would stop compiling.
    ''' </summary>
    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The field is Private, so code outside the class changes it through setters like this
            ' one and cannot name the field directly.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Shared members cannot be overridden, so a class derived from this one still runs this body
    ''' and reaches the same field.
    ''' </summary>
    Public Shared Property sProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The stored number lasts only while the program runs; a new run starts again from the
            ' field's default.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp07() As Integer
        Get
            ' Integer is a value type, so the caller gets a copy; changing that copy leaves the
            ' field alone until some setter is called.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' With Option Strict Off, assigning a Double rounds to the nearest even Integer before
            ' this setter runs: 2.5 is stored as 2 and 3.5 as 4.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Assigning a Long such as 3,000,000,000 needs a narrowing conversion; Option Strict
            ' On rejects it at compile time, and with it off the conversion throws
            ' OverflowException before the setter runs.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' VB accepts a call through an instance, as x.sProp09, with a warning that the qualifying
    ''' expression is not evaluated, so x plays no part in the result.
    ''' </summary>
    Public Shared Property sProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The value parameter is ByVal, so the setter receives a copy and cannot change the
            ' caller's variable.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Passing sProp10 ByRef to a method calls the getter before the call and this setter
            ' after it, so writes inside that method reach the field only when it returns.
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
    ''' sProp13 and iProp13 are not linked by sharing a number; every pair of properties here is
    ''' linked in the same way, through the one field.
    ''' </summary>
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
            ' Calls may come in any order, since no property depends on another having been called
            ' first.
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
    Public Shared Property sProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A value set here is the one the instance properties return as well, because iProp26
            ' and the rest read this same field.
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
    Public Shared Property sProp30() As Integer
        Get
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
            ' The getter does no work besides the read, so calling it often costs no more than
            ' reading the field through any other name.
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
    Public Shared Property sProp40() As Integer
        Get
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
    Public Shared Property sProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' This is the last shared accessor, but it has no role at the end of any sequence; it
            ' stores into the field like the other forty-nine.
            s_num = value
        End Set
    End Property
#End Region 'Static property
#Region "Instance property"
    ''' <summary>
    ''' This property is declared per instance, but it and iProp02 through iProp50 use the shared
    ''' field, not instance state. Two instances never hold different values. After a.iProp01 = 8,
    ''' both b.iProp50 and ManyMethodClass13.sProp01 return 8.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' This reads the shared field, so the result is the same whichever instance the call
            ' goes through, and whether any instance was created before.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' This property needs an object, as New ManyMethodClass13().iProp02, yet a freshly made object
    ''' reads whatever value was last stored, not zero.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            ' The getter never uses Me, so its result does not depend on which instance the call
            ' goes through.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing through one instance and reading through another returns the written number:
            ' after a.iProp02 = 11, b.iProp02 reads 11.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' New ManyMethodClass13() leaves the counter as it is, because the class declares no
    ''' constructor and no instance field, so the implicit constructor sets nothing here.
    ''' </summary>
    Public Property iProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter stores into the class-wide field, so the object it is called on keeps no
            ' trace of the value.
            s_num = value
        End Set
    End Property
    Public Property iProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' After x.iProp04 = 4 followed by x = Nothing, sProp04 still reads 4, since the value
            ' never lived in the object.
            s_num = value
        End Set
    End Property
    Public Property iProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' With New ManyMethodClass13 With {.iProp05 = 1, .iProp06 = 2}, the setters run in the
            ' listed order and both properties then read 2.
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
    ''' <summary>
    ''' Mixing kinds follows write order: a.iProp07 = 1 and then ManyMethodClass13.sProp07 = 2 make
    ''' a.iProp07 read 2.
    ''' </summary>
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
    ''' <summary>
    ''' The property is not Overridable, so a call through a variable typed as this class always
    ''' runs this body, even when the object is of a derived class.
    ''' </summary>
    Public Property iProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Two instances compare unequal under the default Equals, which compares references,
            ' even though every property on both reads the same number.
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
            ' A write here is seen at once by shared callers too, with no need to pass the
            ' instance to them.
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
    Public Property iProp16() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The object is only a way to reach the accessor; keeping or discarding it has no
            ' effect on the stored number.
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
            ' The same read-then-write behaviour as the shared properties applies: iProp21 += 5
            ' from 10 reads 10 and stores 15 in the shared field.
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
            ' No validation runs here either, so the value passed is the value every other
            ' property returns next.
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
    Public Property iProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Removing this property leaves all others working, since each reaches the field on
            ' its own and none calls another.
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
    Public Property iProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' This last instance setter writes the same field as all the others; no property is
            ' tied to any other by its position in the list.
            s_num = value
        End Set
    End Property
#End Region 'Instance property
#Region "Static method"
    ''' <summary>
    ''' sMethod02 through sMethod50 have the same body. It touches no field and returns nothing, so
    ''' calling it any number of times, in any order, leaves the class state unchanged.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' With Option Infer on, a and b are inferred as Integer from their literals.
        Dim a = 123
        ' a and b are locals made fresh on each call, so calls running on different threads each
        ' get their own copies and do not see each other's.
        Dim b = 654
        ' 123 + 654 = 777, far below the Integer limit, so the addition cannot overflow. c holds
        ' the text "777" and is discarded when the method returns.
        Dim c = (a + b).ToString
    End Sub
    ''' <summary>
    ''' With no parameters and no field access, every call does exactly the same work, whatever has
    ''' happened to the counter before.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' An integer literal without a suffix, such as 123, has type Integer, which is why
        ' inference gives a the type Integer and not Long.
        Dim a = 123
        Dim b = 654
        ' The parentheses matter: without them, ToString binds to b alone, and with Option Strict
        ' Off 123 + "654" converts the string to Double and adds, leaving c a Double 777 rather
        ' than text.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod03()
        ' Addition of these two values is commutative, so swapping 123 and 654 would still give
        ' 777 and "777".
        Dim a = 123
        Dim b = 654
        ' The text "777" has no sign and no group separator, so the current culture's number
        ' settings do not change the three digits.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod04()
        ' If Option Infer were off with Option Strict Off, a and b would be Object and the sum
        ' late-bound, still giving "777"; with Option Strict On these declarations would not
        ' compile.
        Dim a = 123
        Dim b = 654
        ' c is inferred as String, because that is the type ToString returns.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod05()
        ' If a were 2,147,483,000, a + b would be 2,147,483,654, above Integer's maximum of
        ' 2,147,483,647, and the addition would throw OverflowException unless integer overflow
        ' checks are turned off for the project.
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    ''' <summary>
    ''' As a Sub it returns nothing, so it can be used only as a statement; x = sMethod06() would
    ''' not compile.
    ''' </summary>
    Public Shared Sub sMethod06()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod07()
        Dim a = 123
        Dim b = 654
        ' ToString is written without parentheses, which VB allows for a call with no arguments.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod08()
        ' The method can be bound to a delegate, as AddressOf sMethod08, and each invocation does
        ' the same work as a direct call.
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod09()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod10()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod11()
        Dim a = 123
        Dim b = 654
        ' No shared data is touched, so several threads may run this method at once without
        ' affecting each other or the counter.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod12()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod13()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod14()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod15()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod16()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod17()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod18()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod19()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    ''' <summary>
    ''' After sProp20 = 6, calling sMethod20 leaves sProp20 at 6, because the method writes only its
    ''' own locals.
    ''' </summary>
    Public Shared Sub sMethod20()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod21()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod22()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod23()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod24()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod25()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod26()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod27()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod28()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod29()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod30()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod31()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod32()
        Dim a = 123
        Dim b = 654
        ' If the sum were negative, say a = -1000 giving -346, ToString would use the current
        ' culture's negative sign in front of the digits.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod33()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod34()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod35()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod36()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod37()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod38()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod39()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod40()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod41()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod42()
        Dim a = 123
        Dim b = 654
        ' Renaming or removing this method changes no value anywhere, since nothing in the class
        ' calls it and it keeps no state.
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod43()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod44()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod45()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod46()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod47()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod48()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod49()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Shared Sub sMethod50()
        Dim a = 123
        Dim b = 654
        ' This last shared method behaves exactly like the first; the order of declaration has no
        ' effect on what any of them does.
        Dim c = (a + b).ToString
    End Sub
#End Region 'Static method
#Region "Instance method"
    ''' <summary>
    ''' iMethod02 through iMethod50 have the same body, which also matches the shared methods. It
    ''' uses no instance member, so its effect is the same whichever instance it is called on.
    ''' </summary>
    Public Sub iMethod01()
        ' Me is never read, so the instance serves only as the target of the call.
        Dim a = 123
        ' b is fixed at 654 on every call, so the outcome never depends on earlier calls or on
        ' which object is used.
        Dim b = 654
        ' This is the same computation as in the shared methods: 123 + 654 gives 777, which
        ' becomes "777" and is discarded.
        Dim c = (a + b).ToString
    End Sub
    ''' <summary>
    ''' The method is not Overridable, so a call through a variable typed as this class always runs
    ''' this body.
    ''' </summary>
    Public Sub iMethod02()
        Dim a = 123
        Dim b = 654
        ' Calling iMethod02 on one instance and iMethod02 on another does identical work, since
        ' neither call reads the object.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod03()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    ''' <summary>
    ''' AddressOf obj.iMethod04 creates a delegate that holds a reference to obj, keeping that
    ''' object reachable for as long as the delegate is.
    ''' </summary>
    Public Sub iMethod04()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod05()
        Dim a = 123
        Dim b = 654
        ' After a.iProp05 = 5, a.iMethod05() leaves the value at 5, because this body never
        ' touches the shared field.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod06()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod07()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod08()
        Dim a = 123
        Dim b = 654
        ' If b were 2,147,483,600, adding 123 would give 2,147,483,723, above Integer's maximum,
        ' and the addition would throw OverflowException unless overflow checks are turned off.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod09()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod10()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod11()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod12()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod13()
        Dim a = 123
        Dim b = 654
        ' Member access binds tighter than +, so the parentheses are what make ToString apply to
        ' the sum 777 and not to b.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod14()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod15()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod16()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod17()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod18()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod19()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod20()
        Dim a = 123
        Dim b = 654
        ' As a Sub it gives the caller no value, so a test can confirm only that it returns
        ' without an exception.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod21()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod22()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod23()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod24()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod25()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod26()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod27()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod28()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod29()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod30()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod31()
        Dim a = 123
        Dim b = 654
        ' Several threads may call this on the same object at once; each call has its own a, b and
        ' c, and none writes to the object.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod32()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod33()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod34()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod35()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod36()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod37()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod38()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod39()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod40()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod41()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod42()
        Dim a = 123
        Dim b = 654
        ' c's type is fixed at compile time as String, so later code in this body could not assign
        ' a number to it under Option Strict On.
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod43()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod44()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod45()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod46()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod47()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod48()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod49()
        Dim a = 123
        Dim b = 654
        Dim c = (a + b).ToString
    End Sub
    Public Sub iMethod50()
        Dim a = 123
        Dim b = 654
        ' This last method matches all the others; removing any of them changes only what callers
        ' can name, not what the class stores.
        Dim c = (a + b).ToString
    End Sub
#End Region 'Instance method
End Class
