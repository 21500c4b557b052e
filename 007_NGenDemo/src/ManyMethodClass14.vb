''' <summary>
''' Every property in this class, shared or instance, reads and writes the one shared field below,
''' so the class holds a single integer of state no matter how many objects exist.
''' </summary>
Public Class ManyMethodClass14

	''' <summary>
	''' The one backing store for all 100 properties. It is an Integer field, so it reads 0 until
	''' some setter runs. It is Shared, so a value written through any property is seen by every
	''' other property and every instance.
	''' </summary>
	Private Shared s_num As Integer

	''' <summary>
	''' The fifty shared properties sProp01 to sProp50 differ only in name. Setting one changes what
	''' all the others return. For example, after sProp01 = 5, both sProp50 and New
	''' ManyMethodClass14().iProp07 return 5.
	''' </summary>
	Public Shared Property sProp01() As Integer
		Get
			' The getter takes no lock. A read of an Integer field is atomic in .NET, so a read
			' that races with a write from another thread returns either the old value or the new
			' one, never a mix of the two.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' Any Integer is stored as given, including zero and negative values. There is no
			' range check, and the last write from any property wins.
			s_num = Value
		End Set
	End Property
	''' <summary>
	''' Because it is Shared, callers write ManyMethodClass14.sProp02 with no object. Visual Basic
	''' also accepts access through an instance variable, with a warning, and it does not evaluate
	''' that qualifying expression. So even a variable holding Nothing reads the shared value
	''' without throwing.
	''' </summary>
	Public Shared Property sProp02() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' Worked example: sProp02 = -7, then sProp01 returns -7. If a caller then sets iProp10
			' = 3 on any object, sProp02 returns 3.
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp03() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp04() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' A compound update such as sProp04 += 1 runs the getter, adds in the caller, then
			' runs this setter. If s_num is 2147483647, the addition throws OverflowException
			' before the setter runs, so s_num keeps 2147483647.
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp05() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' A compound update like sProp05 += 1 is a separate read and write with nothing
			' joining them. If two threads each read 10, both write 11, and one increment does not
			' show in the result.
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp06() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp07() As Integer
		Get
			' The field's lifetime is the application domain, not any object. The value set here
			' lasts until the domain unloads, and no member of this class resets it to 0.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp08() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp09() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp10() As Integer
		Get
			' An expression that mixes names still uses one slot. For example, sProp10 = sProp11 +
			' 1 with s_num at 4 reads 4, computes 5, and stores 5, so sProp11 also returns 5
			' afterward.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp11() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp12() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp13() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp14() As Integer
		Get
			' Swapping two of these properties through a temporary changes nothing, because both
			' names hold the same store. With s_num at 8, tmp = sProp14, sProp14 = sProp15,
			' sProp15 = tmp leaves every property at 8.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp15() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp16() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp17() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp18() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp19() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp20() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp21() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp22() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	''' <summary>
	''' The empty parentheses declare no parameters, so this is not an indexed property. Callers may
	''' write sProp23 or sProp23() and get the same value.
	''' </summary>
	Public Shared Property sProp23() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp24() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp25() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp26() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp27() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp28() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp29() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp30() As Integer
		Get
			' Value arrives ByVal, and Integer is a value type, so the setter gets a copy. Nothing
			' done here can change the caller's variable, only s_num.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp31() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp32() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp33() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp34() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp35() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp36() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp37() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp38() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp39() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp40() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' A caller that assigns a Double or Long converts it to Integer at the call site,
			' where Option Strict allows that, before Value reaches this setter. For example, 2.5
			' becomes 2 and 3.5 becomes 4 (ties round to even), and 3000000000 throws
			' OverflowException, leaving s_num unchanged.
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp41() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp42() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp43() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp44() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp45() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp46() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp47() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp48() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp49() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Shared Property sProp50() As Integer
		Get
			' This is the last shared accessor. The instance properties that follow return this
			' same field, so sProp50 and iProp01 always agree.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The fifty instance properties look per-object but still go through the shared field, so two
	''' instances never hold different values. Setting iProp01 on one object changes iProp01 on
	''' every other object and every sProp. Code that needs separate values per instance cannot rely
	''' on these properties.
	''' </summary>
	Public Property iProp01() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' Same store as the shared setters. This writes s_num, not a field of Me.
			s_num = Value
		End Set
	End Property
	''' <summary>
	''' Instance access needs an object. The class declares no constructor, so Visual Basic supplies
	''' a public parameterless New. Creating an object does not touch s_num, so after sProp01 = 5,
	''' New ManyMethodClass14().iProp02 returns 5, not 0.
	''' </summary>
	Public Property iProp02() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' Calling this setter through a variable that holds Nothing throws
			' NullReferenceException before the setter runs, even though the body never uses Me.
			' This differs from the shared properties, where the qualifying expression is skipped.
			s_num = Value
		End Set
	End Property
	Public Property iProp03() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp04() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp05() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp06() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp07() As Integer
		Get
			' Worked example with two objects: a.iProp07 = 1, then b.iProp07 = 2, and now
			' a.iProp07 returns 2. The later write through b replaced the value that a seemed to
			' hold.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp08() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp09() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp10() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp11() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp12() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp13() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp14() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp15() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp16() As Integer
		Get
			' A value written through a short-lived object outlives it. With New ManyMethodClass14
			' : .iProp16 = 9 : End With leaves sProp16 at 9 after the object is unreachable,
			' because nothing was stored in the object.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp17() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp18() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp19() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp20() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp21() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp22() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp23() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp24() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp25() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp26() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp27() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp28() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp29() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp30() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp31() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp32() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp33() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp34() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp35() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			' The class has no instance fields, so objects differ only by reference. Neither
			' equality nor this setter sees any per-object data.
			s_num = Value
		End Set
	End Property
	Public Property iProp36() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp37() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp38() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp39() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp40() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp41() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp42() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp43() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp44() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp45() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp46() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp47() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp48() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp49() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property
	Public Property iProp50() As Integer
		Get
			' This is the last accessor that touches s_num. None of the methods below read or
			' write it.
			Return s_num
		End Get
		Set(ByVal Value As Integer)
			s_num = Value
		End Set
	End Property

	''' <summary>
	''' The fifty shared methods sMethod01 to sMethod50 have identical bodies. Each takes no
	''' arguments, reads and writes no field, and returns nothing, so calling one has no effect
	''' visible to the caller. With no access keyword, these Subs are Public in a Visual Basic
	''' class, like the properties.
	''' </summary>
	Shared Sub sMethod01()
		' Each call starts these locals fresh from their initializers. They are not Static, so
		' nothing carries over from one call to the next.
		Dim lcNum01 As Integer = 123
		' Both operands are positive constants, so the sum is the same on every call, whatever
		' s_num or any object holds.
		Dim lcNum02 As Integer = 654

		' 123 + 654 = 777, which ToString turns into "777". The sum is far below Integer.MaxValue,
		' so the overflow check that Visual Basic applies to Integer addition never throws here.
		' Changing either constant keeps this true only while the sum stays within Integer range.
		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' Call this as ManyMethodClass14.sMethod02() with no object. As a Sub it yields no value, so
	''' it cannot appear inside an expression.
	''' </summary>
	Shared Sub sMethod02()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		' The string built here is reachable only through lcSum. Once the Sub returns, nothing
		' refers to it, and the garbage collector may reclaim it.
		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod03()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod04()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		' ToString with no format uses the general "G" format of the current culture. That format
		' adds no group separators, and 777 is positive, so the culture's negative sign never
		' appears. The text is "777".
		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod05()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod06()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod07()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod08()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod09()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' The body touches only locals, which each call gets on its own stack. Calls from several
	''' threads at once therefore cannot see or change one another's values.
	''' </summary>
	Shared Sub sMethod10()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod11()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod12()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod13()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod14()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod15()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod16()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod17()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod18()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod19()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' Calling this leaves the shared state alone. For example, after sProp01 = 5, a call to
	''' sMethod20() still leaves every property returning 5.
	''' </summary>
	Shared Sub sMethod20()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod21()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod22()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod23()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod24()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod25()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod26()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod27()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod28()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod29()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod30()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod31()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod32()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod33()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod34()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod35()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod36()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod37()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod38()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod39()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod40()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod41()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod42()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod43()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod44()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod45()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod46()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod47()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod48()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod49()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Shared Sub sMethod50()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' The fifty instance methods iMethod01 to iMethod50 repeat the shared-method body. They do not
	''' touch Me or s_num, so the instance they are called on makes no difference to the outcome.
	''' </summary>
	Sub iMethod01()
		' Like the shared methods, the locals are reset on each call, and neither depends on which
		' object the call runs through.
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		' The result is the same fixed sum as in the shared methods: 123 + 654 = 777, giving
		' "777". The result stays local and is dropped when the Sub returns.
		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' An object is required. A call through a variable holding Nothing throws
	''' NullReferenceException before the body runs, even though the body never uses Me.
	''' </summary>
	Sub iMethod02()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod03()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod04()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod05()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod06()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod07()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod08()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod09()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' The method is not Overridable, so a call through a ManyMethodClass14 reference always runs
	''' this body. A derived class could only hide it with Shadows, and a call through the base type
	''' would still reach this code.
	''' </summary>
	Sub iMethod10()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod11()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod12()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod13()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod14()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod15()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod16()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod17()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod18()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod19()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod20()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod21()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod22()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod23()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod24()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod25()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod26()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		' Calling it on two different objects, or on one object from two threads, gives the same
		' outcome, because each call computes only within its own locals.
		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod27()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod28()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod29()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod30()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod31()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod32()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod33()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod34()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod35()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod36()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod37()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod38()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod39()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod40()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod41()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod42()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod43()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod44()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod45()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod46()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod47()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod48()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	Sub iMethod49()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
	''' <summary>
	''' The class declares no Finalize or Dispose, and its objects hold no instance data. Discarding
	''' an object releases nothing, and the only state that outlives a call is s_num, which only the
	''' properties above change.
	''' </summary>
	Sub iMethod50()
		Dim lcNum01 As Integer = 123
		Dim lcNum02 As Integer = 654

		Dim lcSum As String = (lcNum01 + lcNum02).ToString()
	End Sub
End Class
