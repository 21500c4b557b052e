''' <summary>
''' Stores one shared Integer and exposes it through a hundred properties, plus a hundred
''' parameterless subs that each compute a fixed sum and discard it. Every property getter returns
''' s_num and every setter overwrites it, so all fifty Shared properties and all fifty instance
''' properties are aliases of one storage location. A write through any of them is seen by reads
''' through all the others, and by every object of the class. The subs share no state with the
''' properties or with each other: each builds x, y and z as locals and returns without storing or
''' returning anything. No call order is required, because no member depends on an earlier call.
''' </summary>
Public Class ManyMethodClass15

	''' <summary>
	''' This is the single backing store for every property in the class. Because it is Shared, it
	''' exists once per type rather than once per object, and it holds 0 until some setter runs.
	''' Only the setters write it, so its value at any moment is whatever the most recent setter
	''' call stored, whichever property name that call used.
	''' </summary>
	Private Shared s_num As Integer

#Region "Property"

	''' <summary>
	''' The getter and setter go straight to s_num. The setter accepts any Integer, including
	''' negatives and zero, with no range check and no change notification. Example: sProp01 = 5
	''' makes sProp02, sProp50 and iProp07 all return 5 afterwards.
	''' </summary>
	Public Shared Property sProp01() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			' The setter overwrites rather than accumulates: sProp01 = 3 followed by sProp01 = 4
			' leaves 4, not 7.
			s_num = value
		End Set
	End Property
	''' <summary>
	''' This property uses the same storage as sProp01, so the two can never hold different values.
	''' Setting sProp01 = 1 and then sProp02 = 2 makes both read 2.
	''' </summary>
	Public Shared Property sProp02() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp03() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp04() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp05() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp06() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp07() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property
	Public Shared Property sProp08() As Integer
		Get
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
			s_num = value
		End Set
	End Property
	Public Shared Property sProp10() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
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
	''' A value read here is not guaranteed to hold until the next read. Read 4 here, run iProp03 =
	''' 9 anywhere, and the next read here returns 9.
	''' </summary>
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
	''' <summary>
	''' It can be called through the type name without an instance, as in ManyMethodClass15.sProp25
	''' = 9. That value then shows up through any object's iProp25 as well, since both reach the
	''' same Shared field.
	''' </summary>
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
	''' <summary>
	''' This is the last of the Shared group. It does nothing beyond forwarding to s_num, so before
	''' any assignment anywhere in the class it reads the field's default of 0.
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
	''' It is declared without Shared, so it needs an object reference to call, yet it reads and
	''' writes the Shared s_num; the class has no instance fields at all. Example: with a and b both
	''' New ManyMethodClass15, a.iProp01 = 8 makes b.iProp01 return 8.
	''' </summary>
	Public Property iProp01() As Integer
		Get
			' The object used for the call plays no part in the result; only s_num is consulted.
			Return s_num
		End Get
		Set(ByVal value As Integer)
			' Writing here also changes every Shared property. After obj.iProp01 = -3,
			' ManyMethodClass15.sProp40 reads -3.
			s_num = value
		End Set
	End Property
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
	''' <summary>
	''' Because of the aliasing, a caller that treats iProp15 and iProp16 as separate settings will
	''' find the second assignment erasing the first. For example, iProp15 = 2 then iProp16 = 6
	''' leaves iProp15 reading 6.
	''' </summary>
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
	''' Whatever object is used, one assignment through this property replaces the value seen
	''' through all 100 properties at once. Any value written earlier through another name is lost.
	''' </summary>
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
	''' <summary>
	''' This is the final instance property. Its getter and setter match those of every other
	''' property here, so reading it after any write in the class returns that write's value.
	''' </summary>
	Public Property iProp50() As Integer
		Get
			Return s_num
		End Get
		Set(ByVal value As Integer)
			s_num = value
		End Set
	End Property

#End Region

#Region "Method"

#Region "Public Shared Sub"


	''' <summary>
	''' This Shared sub takes no arguments and returns nothing. It touches neither s_num nor any
	''' other field, so its effect cannot be observed through any member of the class.
	''' </summary>
	Public Shared Sub sMethod01()
		' The declarations give x and y a starting value of 0 and z the value Nothing. All three
		' are overwritten before use below, so those defaults never reach the result.
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		' x and y are fixed, so z is always built from 123 + 654 = 777. That sum is far below
		' Integer.MaxValue, so the checked Integer addition cannot overflow.
		x = 123
		y = 654
		' Integer.ToString with the default format yields the digits "777" with no group
		' separators. z is a local, so the string is dropped when the sub returns.
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod02()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod03()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod04()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod05()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod06()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod07()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod08()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod09()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod10()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod11()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod12()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod13()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod14()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' The body has no branch, no loop and no call other than ToString, and the sub takes no input,
	''' so there is nothing for it to validate.
	''' </summary>
	Public Shared Sub sMethod15()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod16()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod17()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod18()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod19()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod20()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod21()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod22()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod23()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod24()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' The body is identical to sMethod01. No state carries between calls, so running it any number
	''' of times, in any order relative to the other subs or properties, gives the same outcome.
	''' </summary>
	Public Shared Sub sMethod25()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod26()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod27()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod28()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod29()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod30()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod31()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod32()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod33()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod34()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod35()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod36()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod37()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod38()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod39()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod40()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod41()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod42()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod43()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod44()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod45()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod46()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod47()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod48()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Shared Sub sMethod49()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' This sub closes the Shared group. Like the others it leaves s_num unchanged, so a property
	''' read after calling it returns what it returned before.
	''' </summary>
	Public Shared Sub sMethod50()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
#End Region

#Region "Public Sub"


	''' <summary>
	''' This instance sub makes no use of Me: it reads no instance member, field or property. The
	''' outcome is therefore the same on any object of this class.
	''' </summary>
	Public Sub iMethod01()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		' Changing either constant affects only z. For example, x = 100 gives z = "754", still
		' with no effect outside this sub.
		x = 123
		y = 654
		' As in the Shared subs, z holds "777" only until End Sub. It is neither returned nor
		' assigned to s_num, so every property keeps its value.
		z = (x + y).ToString
	End Sub
	Public Sub iMethod02()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod03()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod04()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod05()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod06()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod07()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod08()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod09()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod10()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod11()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod12()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod13()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod14()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' Splitting the subs into Shared and instance regions changes only how they are called:
	''' ManyMethodClass15.sMethod15() versus obj.iMethod15(). The work done is the same.
	''' </summary>
	Public Sub iMethod15()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod16()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod17()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod18()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod19()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod20()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod21()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod22()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod23()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod24()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' Only the name differs between these subs. x, y and z are fresh locals on each call, so calls
	''' on one object or on many cannot see each other's values, even when they run at the same
	''' time.
	''' </summary>
	Public Sub iMethod25()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod26()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod27()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod28()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod29()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod30()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod31()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod32()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod33()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod34()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod35()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod36()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod37()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod38()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod39()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod40()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod41()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod42()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod43()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod44()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod45()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod46()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod47()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod48()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	Public Sub iMethod49()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
	''' <summary>
	''' This is the last member of the class. Calling it, like calling any of the subs above, leaves
	''' s_num, and with it every property value, exactly as it was.
	''' </summary>
	Public Sub iMethod50()
		Dim x As Integer
		Dim y As Integer
		Dim z As String
		x = 123
		y = 654
		z = (x + y).ToString
	End Sub
#End Region

#End Region

End Class
