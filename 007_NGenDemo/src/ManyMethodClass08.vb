''' <summary>
''' Every property in this class, static or instance, reads and writes the one shared field s_num.
''' Every method computes the same local sum and returns nothing. Members differ only in name, and
''' the methods also differ in which pair of local names they use. Adding or removing members
''' changes only how many there are, not what any of them does.
''' </summary>
Public Class ManyMethodClass08   'クラス名を合わせる必要がある

	''' <summary>
	''' Shared by all 100 properties and by every instance of the class. It holds 0 until a setter
	''' runs, so every getter returns 0 at first. A write through one property changes what all the
	''' others return. After sProp01 = 5, both sProp50 and any instance's iProp07 read 5.
	''' </summary>
	Private Shared s_num As Integer

	' StaticプロパティとInstanceプロパティ
	Public Shared Property sProp01() As Integer
		Get
			' Integer is a value type, so the caller gets the value of s_num at the moment of the
			' read. The parentheses only group the expression.
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' There is no range check. Any Integer, including 0 and negative values, is stored as
			' given and replaces the value for every other property too.
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Apart from the name this is identical to sProp01, and the same holds through sProp50. Every
	''' sPropNN is another name for s_num.
	''' </summary>
	Public Shared Property sProp02() As Integer
		Get
			' Nothing is cached between calls, so this getter returns whatever the latest setter
			' under any name stored. After sProp01 = -3, sProp02 reads -3.
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' The setter only stores the number. It raises no event and calls nothing else, so
			' code that needs to react to a change has to read the value again.
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' A compound assignment such as sProp03 += 1 calls this getter, adds in the caller, then calls
	''' this setter. Starting from 0, the shared value becomes 1 under every name.
	''' </summary>
	Public Shared Property sProp03() As Integer
		Get
			' Integer overflow is checked unless the project turns those checks off. With checks
			' on, sProp03 = Integer.MaxValue followed by sProp03 += 1 throws OverflowException in
			' the caller's addition before the setter runs, and s_num stays 2147483647.
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' Value arrives ByVal, so an assignment never alters the caller's variable. Only s_num
			' takes the new number.
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' A Shared property needs no object. ManyMethodClass08.sProp04 can be read before any instance
	''' exists, and it gives the same number that any instance property gives.
	''' </summary>
	Public Shared Property sProp04() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Mixing names in one expression still sees one value. sProp05 = sProp06 + 1 reads s_num, adds
	''' 1 and stores the result, so 10 becomes 11 under both names.
	''' </summary>
	Public Shared Property sProp05() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' A write here and a read through a different name in the next statement never
			' disagree, because both go to the single field.
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Swapping sProp06 and sProp07 through a temporary variable changes nothing. Both names hold
	''' the same value before and after the swap.
	''' </summary>
	Public Shared Property sProp06() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' VB allows reaching a Shared property through an instance variable, as in obj.sProp07, with a
	''' compiler warning. The access still goes to s_num and not to anything stored in obj.
	''' </summary>
	Public Shared Property sProp07() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The empty parentheses declare no parameters. Callers may write sProp08 or sProp08(), and
	''' both reach these same accessors.
	''' </summary>
	Public Shared Property sProp08() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Writing the same value twice leaves s_num unchanged. Nothing tracks changes, so the second
	''' write is just another store.
	''' </summary>
	Public Shared Property sProp09() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The name is the only thing tying callers to this member. Renaming it breaks callers that use
	''' the old name, but the value stays that of s_num.
	''' </summary>
	Public Shared Property sProp10() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp11() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp12() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp13() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp14() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Any Integer round-trips unchanged. After sProp15 = Integer.MinValue, sProp15 returns
	''' -2147483648.
	''' </summary>
	Public Shared Property sProp15() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp16() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp17() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp18() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp19() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' sProp20 = -sProp20 flips the sign of every value except Integer.MinValue. For that value,
	''' +2147483648 does not fit, and with overflow checks on the negation throws OverflowException.
	''' </summary>
	Public Shared Property sProp20() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp21() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp22() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp23() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp24() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The Get block has no side effects, so reading sProp25 any number of times between writes
	''' returns the same number each time.
	''' </summary>
	Public Shared Property sProp25() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp26() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp27() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp28() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp29() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The starting value is Integer's default of 0. Code that treats 0 as unset cannot tell an
	''' explicit sProp30 = 0 from no write at all.
	''' </summary>
	Public Shared Property sProp30() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp31() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp32() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp33() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp34() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The Set blocks are the only code in the class that writes s_num. No constructor or method
	''' changes it.
	''' </summary>
	Public Shared Property sProp35() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp36() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp37() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp38() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp39() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' s_num is Private, so code outside the class can reach it only through these properties.
	''' </summary>
	Public Shared Property sProp40() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp41() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp42() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp43() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp44() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' A getter returns a copy of the Integer. Changing the returned number in a local variable
	''' leaves s_num as it was.
	''' </summary>
	Public Shared Property sProp45() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp46() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp47() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp48() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Shared Property sProp49() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The instance properties that follow use this same field, so a write through sProp50 is
	''' visible through iProp01 on any object.
	''' </summary>
	Public Shared Property sProp50() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property


	''' <summary>
	''' These are instance properties, but iProp01 to iProp50 store nothing per object. They read
	''' and write the same shared field as the sProp members. Two separate instances always read the
	''' same value, and a write through one instance is seen by all of them.
	''' </summary>
	Public Property iProp01() As Integer
		Get
			' An instance is needed here only because the property is not Shared. The class
			' declares no constructor, so New ManyMethodClass08() takes no arguments and sets no
			' fields.
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' A write through any instance replaces the value seen by every sProp and iProp
			' member, and the last write wins.
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Reading this getter through a variable that holds Nothing throws NullReferenceException
	''' before s_num is read, even though the accessor never uses Me.
	''' </summary>
	Public Property iProp02() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			' No per-object state exists. Creating an object, setting iProp03 and then dropping
			' the object still leaves that value in s_num for later readers.
			s_num = Value
		End Set
	End Property

	Public Property iProp03() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The class does not override Equals, so two instances compare by reference and never by these
	''' property values.
	''' </summary>
	Public Property iProp04() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp05() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp06() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp07() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp08() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp09() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' iProp10 and sProp10 are no more closely linked than any other pair. Every name maps to the
	''' one field.
	''' </summary>
	Public Property iProp10() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp11() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp12() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp13() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp14() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp15() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Passing iProp16 to a ByRef parameter makes VB copy the value in and write it back through
	''' this setter after the call. s_num changes only when that call returns.
	''' </summary>
	Public Property iProp16() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp17() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp18() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp19() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp20() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp21() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' In a With block on an instance, the target is evaluated once. .iProp22 and .sProp22 then
	''' both reach s_num.
	''' </summary>
	Public Property iProp22() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp23() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp24() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp25() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp26() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp27() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp28() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp29() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp30() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp31() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp32() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp33() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' An object initializer such as New ManyMethodClass08 With {.iProp34 = 7} stores 7 in s_num
	''' while the object is built. Objects that already exist then read 7 as well.
	''' </summary>
	Public Property iProp34() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp35() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp36() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp37() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp38() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp39() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp40() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp41() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp42() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp43() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp44() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp45() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The class has no instance fields, so a memberwise copy of an object carries no value of its
	''' own. The copy reads the same s_num.
	''' </summary>
	Public Property iProp46() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp47() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp48() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	Public Property iProp49() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' iProp50 is the last member that touches s_num. The members below read and write only their
	''' own locals.
	''' </summary>
	Public Property iProp50() As Integer
		Get
			Return (s_num)
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' Takes no arguments, returns nothing and touches no field, so any number of calls in any
	''' order leaves the class state unchanged. As a separate method it is just-in-time compiled on
	''' its first call, unless a precompiled native image already holds its code.
	''' </summary>
	Public Shared Sub sMethod01()
		' Both names get type Integer. In VB a single As clause applies to every name in the list.
		Dim s1, s2 As Integer
		' Before this assignment s1 holds Integer's default of 0. Without this line the sum would
		' be 654.
		s1 = 123
		' The two assignments are independent, so their order does not change the sum.
		s2 = 654
		' Worked value: 123 + 654 = 777, so str1 is "777". Both operands are constants far below
		' Integer.MaxValue, so the addition cannot overflow. The string lives only in this local
		' and goes out of scope when the method returns.
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	''' <summary>
	''' The body is the same as sMethod01, with locals named s4 and s5. Odd-numbered methods use s1
	''' and s2, even-numbered ones use s4 and s5, and there is no other difference.
	''' </summary>
	Public Shared Sub sMethod02()
		' Locals are created fresh on every call. Nothing carries over between calls, so calls on
		' several threads cannot disturb each other's values.
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' str2 is "777", as in sMethod01.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod03()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		' The parentheses make the addition happen before ToString. Without them ToString would
		' apply to s2 alone and the line would mix an Integer with a String.
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod04()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' In VB, Integer + Integer yields an Integer, not a Long, so the sum is checked against
		' Integer.MaxValue of 2147483647. 777 is far below that limit.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod05()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		' If a constant were raised so the sum passed 2147483647, the addition would throw
		' OverflowException here with overflow checks on. For example, 2147483000 + 654 =
		' 2147483654 would throw, and ToString would not run.
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod06()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' Integer.ToString with no argument uses the general format. 777 gives three digit
		' characters with no sign and no padding.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod07()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod08()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	''' <summary>
	''' A Shared Sub runs without any object, so ManyMethodClass08.sMethod09() works even if no
	''' instance is ever created.
	''' </summary>
	Public Shared Sub sMethod09()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod10()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod11()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod12()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' Each method keeps its constants in its own body. Changing 123 or 654 here alters only
		' this method's local result, and no other member reads it.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod13()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod14()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod15()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod16()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod17()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod18()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod19()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod20()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' str2 is declared with its type and initializer in one statement, so it holds "777" from
		' the moment it exists.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod21()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod22()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod23()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod24()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod25()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod26()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod27()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod28()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' The result is not returned and no field is written, so the only thing a caller can
		' observe from this call is the time it takes.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod29()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod30()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod31()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod32()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod33()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod34()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod35()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod36()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' s4 and s5 share nothing with s_num despite the similar prefix. Setting any property
		' leaves this sum at 777.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod37()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod38()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod39()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod40()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod41()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod42()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod43()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod44()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' Both locals are declared As Integer by the single clause, so the arithmetic is integer
		' arithmetic with no conversion to Double.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod45()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod46()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod47()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	Public Shared Sub sMethod48()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		Dim str2 As String = (s4 + s5).ToString()
	End Sub

	Public Shared Sub sMethod49()
		Dim s1, s2 As Integer
		s1 = 123
		s2 = 654
		' These methods take no parameters, so there is no null, empty or out-of-range input to
		' handle. Every call follows the same single path.
		Dim str1 As String = (s1 + s2).ToString()
	End Sub

	''' <summary>
	''' This is the last static method. No method calls any other, so each one is compiled on its
	''' own first call.
	''' </summary>
	Public Shared Sub sMethod50()
		Dim s4, s5 As Integer
		s4 = 123
		s5 = 654
		' If 654 became -654, the sum would be -531, and ToString would add the current culture's
		' negative sign in front of the digits.
		Dim str2 As String = (s4 + s5).ToString()
	End Sub


	''' <summary>
	''' This is the instance counterpart of sMethod01. It reads neither Me nor s_num, so the
	''' instance it is called on does not affect the result. It still needs a reference that is not
	''' Nothing, because calling an instance method through Nothing throws NullReferenceException.
	''' </summary>
	Public Sub iMethod01()
		' i1 and i2 live only for this call. They are unrelated to the object the method is called
		' on and to any other instance.
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		' Worked value: 123 + 654 = 777. ToString on this positive Integer yields "777" whatever
		' the current culture, because the default format applies no digit grouping.
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	''' <summary>
	''' The same as iMethod01 apart from the local names i4 and i5. The alternating local names
	''' continue this way through iMethod50.
	''' </summary>
	Public Sub iMethod02()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' Calling iMethod02 on two different objects gives the same "777" each time, because no
		' instance member is used.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod03()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		' With Option Infer on, dropping As String here would still give str1 the type String,
		' since ToString returns a String.
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod04()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod05()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod06()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod07()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod08()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod09()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod10()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' The method has no branches or loops. Each call runs the same four statements in order.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod11()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod12()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod13()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod14()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod15()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod16()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod17()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod18()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' Like any instance method, this one receives the instance reference as a hidden argument,
		' even though the body never reads it.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod19()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod20()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod21()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod22()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod23()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod24()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod25()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod26()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' Changing this Sub to Shared would not change its result, since nothing in it depends on
		' Me. It would change how callers invoke it.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod27()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod28()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod29()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod30()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod31()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod32()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod33()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod34()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' The sum is computed from literals assigned just above, so it cannot be negative and
		' always fits in an Integer.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod35()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod36()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod37()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod38()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod39()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod40()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod41()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod42()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' i4 and i5 hold only 123 and 654 on every call. No parameter or field can change them.
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod43()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod44()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod45()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod46()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod47()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	Public Sub iMethod48()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

	Public Sub iMethod49()
		Dim i1, i2 As Integer
		i1 = 123
		i2 = 654
		' Odd-numbered instance methods use i1, i2 and str1, while even-numbered ones use i4, i5
		' and str2. Swapping these names changes nothing the method computes.
		Dim str1 As String = (i1 + i2).ToString()
	End Sub

	''' <summary>
	''' This is the last instance method. Like the others it depends on nothing outside its own
	''' locals, so its result is "777" on every call.
	''' </summary>
	Public Sub iMethod50()
		Dim i4, i5 As Integer
		i4 = 123
		i5 = 654
		' The string stays in str2 and is not passed anywhere, so once the method returns, nothing
		' outside it can reach the "777".
		Dim str2 As String = (i4 + i5).ToString()
	End Sub

End Class
