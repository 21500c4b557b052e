''' <summary>
''' Provides a hundred Integer properties and a hundred parameterless subs, none with behaviour of
''' its own. Every property, Shared or instance, reads and writes the one Shared field s_num, and
''' every sub adds two local literals and turns the sum into a string without touching any field.
''' Because of that single backing field, all properties are aliases of each other. Setting sProp07
''' to 5 makes sProp01, iProp33 on any instance and every other property return 5 until the next
''' write. No call order is required: a property read before any write yields 0, and the subs can
''' run in any order because they use only locals.
''' </summary>
Public Class ManyMethodClass02
#Region "Members"
    ''' <summary>
    ''' This field is the only storage behind all one hundred properties. Because it is Shared,
    ''' there is one copy for the whole application domain rather than one per object. It starts at
    ''' 0, the Integer default, so any getter read before the first write returns 0. Nothing in the
    ''' class changes it except the setters below.
    ''' </summary>
    Private Shared s_num As Integer
    ''' <summary>
    ''' The property passes values straight through to s_num with no validation. Any Integer from
    ''' Integer.MinValue to Integer.MaxValue, including 0 and negative numbers, is stored exactly as
    ''' given. Integer is a value type, so the getter hands the caller a copy, and changing that
    ''' copy does not touch s_num.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' Reading has no side effect, so repeated reads return the same number until a setter
            ' on any of the hundred properties runs in between.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The assignment is unconditional. It does not compare with the old value and raises
            ' no event, so code that cached an earlier read is not told of the change. Writing the
            ' value already held is harmless.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' This property uses the same backing field as sProp01, so the two are interchangeable. After
    ''' sProp01 = 42, sProp02 returns 42; after sProp02 = -1, sProp01 returns -1.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' .NET makes each single read or write of a 32-bit value atomic, so a concurrent reader always
    ''' sees a value that was actually written. A caller's compound update such as sProp03 += 1 is a
    ''' separate get and set, and there is no locking here. Two threads doing that through any two
    ''' properties can both read 10 and both write 11.
    ''' </summary>
    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The properties do no arithmetic themselves, so any overflow can only come from the caller's
    ''' expressions. With Visual Basic's default integer overflow checking, sProp04 =
    ''' Integer.MaxValue followed by sProp04 += 1 throws OverflowException. In that case s_num stays
    ''' at 2147483647.
    ''' </summary>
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
    ''' <summary>
    ''' Since the setters are plain assignments, a write through sProp07 changes what every other
    ''' property returns next. For example, reading sProp06 before and after sProp07 = 20 can give
    ''' two different values even though sProp06 itself was never written.
    ''' </summary>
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
    ''' <summary>
    ''' Because all the properties alias one field, two of them cannot hold two independent values.
    ''' After sProp13 = 3 and then sProp14 = 8, sProp13 returns 8.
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
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The value belongs to the type, not to any object. Once set, it persists for all later code
    ''' in the application domain, including code that never touches sProp19. Creating or collecting
    ''' instances does not restore it.
    ''' </summary>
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
    ''' Reaching sProp25 through the class name needs no instance. Visual Basic also allows access
    ''' through an instance variable, and it does not evaluate that qualifying expression, so even a
    ''' variable holding Nothing reaches the same s_num.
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
    ''' <summary>
    ''' No getter enforces a range. Code reading sProp31 must therefore handle Integer.MinValue
    ''' (-2147483648) and other negative numbers if any caller can write them through any of the
    ''' hundred setters.
    ''' </summary>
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
    ''' sProp50 ends the Shared series. Its value at any moment equals that of every iProp member on
    ''' every instance, since the instance series below reads the same field.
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
    ''' Although iProp01 is declared without Shared, it keeps no per-object state, because its
    ''' getter and setter use the Shared s_num. With two instances a and b, a.iProp01 = 9 makes
    ''' b.iProp01 and ManyMethodClass02.sProp01 both return 9. A newly created instance also reports
    ''' 9 rather than starting at 0.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' The getter reaches s_num through the type, not through Me, so the result is the same
            ' whichever instance is used. An instance member call still needs a real object, so
            ' calling it through a variable that holds Nothing throws NullReferenceException.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A write through any instance is visible through all instances and all Shared
            ' properties. There is no per-object copy to keep in sync, and the previous value is
            ' simply lost.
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
    ''' <summary>
    ''' These instance properties hold nothing of the object. Comparing two instances by them always
    ''' finds them equal, because a.iProp13 and b.iProp13 read the same field.
    ''' </summary>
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
    ''' Copying a value from one object to another, as in b.iProp25 = a.iProp25, changes nothing.
    ''' Both expressions already read and write the same s_num.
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
    ''' <summary>
    ''' An object initializer such as New ManyMethodClass02 With {.iProp38 = 4} writes the shared
    ''' field. Constructing an object this way therefore also changes sProp38 and every other
    ''' property to 4.
    ''' </summary>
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
    ''' iProp50 ends the instance series. After any sequence of writes, it returns the last value
    ''' assigned through any setter. For example, sProp01 = 1, then iProp20 = 2, then sProp49 = 3
    ''' makes iProp50 return 3.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The sub computes only from local literals: 123 + 654 gives 777, which becomes the string
    ''' "777" in aStr1. It takes no input, returns nothing and writes no field. Calling it leaves
    ''' s_num and every property unchanged, and it can run in any order.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' Both literals are within Integer range, and their sum of 777 is far below
        ' Integer.MaxValue (2147483647), so the overflow-checked addition cannot throw here.
        ' Literals whose sum passed that limit would make each call throw OverflowException.
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        ' The parentheses make the Integer addition run before ToString; without them, ToString
        ' would bind to aNum2 alone. Integer.ToString with no format uses general formatting and
        ' the current culture. For 777 that adds no separators, giving "777".
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' sMethod02 has exactly the same body as sMethod01, so it produces the same "777" local and
    ''' the same lack of effect on shared state. None of the subs calls another, so a change meant
    ''' for all of them must be made in each one.
    ''' </summary>
    Public Shared Sub sMethod02()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod03()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod04()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod05()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod06()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod07()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod08()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod09()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod10()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod11()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod12()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod13()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod14()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod15()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod16()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod17()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod18()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod19()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod20()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod21()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod22()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod23()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod24()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' aStr1 lives only until End Sub. Because it is never returned or stored, a caller cannot
    ''' observe the "777" result.
    ''' </summary>
    Public Shared Sub sMethod25()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' The sum is computed from the locals and never from a property. The result stays "777"
    ''' whatever s_num holds, including 0 before any write.
    ''' </summary>
    Public Shared Sub sMethod26()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod27()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod28()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod29()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod30()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod31()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod32()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod33()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod34()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod35()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod36()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod37()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod38()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod39()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod40()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod41()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod42()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod43()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod44()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod45()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod46()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod47()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod48()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Shared Sub sMethod49()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' sMethod50 ends the Shared subs. Like the others, it needs no instance and no prior property
    ''' writes, because nothing in these bodies reads s_num.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' This instance sub has the same body as the Shared subs and uses neither Me nor any field, so
    ''' every instance produces the same "777" local. An object is needed only to make the call.
    ''' Calling through a variable that holds Nothing throws NullReferenceException before the body
    ''' runs.
    ''' </summary>
    Public Sub iMethod01()
        ' Each call gets fresh locals. Concurrent or repeated calls, on one object or many, share
        ' nothing and cannot interfere with each other.
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod02()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod03()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod04()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod05()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod06()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod07()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod08()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod09()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod10()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' The class declares no constructor, so Visual Basic supplies a public parameterless one. New
    ''' ManyMethodClass02() followed by iMethod11() is enough to run this sub, and construction does
    ''' not touch s_num.
    ''' </summary>
    Public Sub iMethod11()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod12()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod13()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod14()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod15()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod16()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod17()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod18()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod19()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod20()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod21()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod22()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod23()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod24()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' The instance subs and the iProp properties never interact, so calling iMethod25 between a
    ''' write and a read does not alter the read. After iProp25 = 6 and then iMethod25(), iProp25
    ''' still returns 6.
    ''' </summary>
    Public Sub iMethod25()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod26()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod27()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod28()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod29()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod30()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod31()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod32()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod33()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod34()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod35()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod36()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' The instance subs are not Overridable. A derived class can only shadow iMethod37, and a call
    ''' through a variable typed as ManyMethodClass02 still runs this body.
    ''' </summary>
    Public Sub iMethod37()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod38()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod39()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod40()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod41()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod42()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod43()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod44()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod45()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod46()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod47()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod48()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    Public Sub iMethod49()
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
    ''' <summary>
    ''' iMethod50 ends the instance series. Its result of 777 depends only on the two literals on
    ''' the next line, not on the instance, s_num or any earlier call.
    ''' </summary>
    Public Sub iMethod50()
        ' aNum1 and aNum2 are local to each sub, so the identical declarations across the hundred
        ' subs do not clash. Editing these two literals changes only what iMethod50 computes.
        Dim aNum1 As Integer = 123, aNum2 As Integer = 654
        ' ToString is applied to the Integer expression 777, which can never be Nothing.
        ' Converting any Integer value to a string does not fail.
        Dim aStr1 As String = (aNum1 + aNum2).ToString
    End Sub
#End Region
End Class
