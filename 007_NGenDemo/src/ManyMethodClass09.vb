''' <summary>
''' Every property in this class, shared or instance, reads and writes the single shared field
''' s_num, so the hundred properties are one value under a hundred names. Every method has the same
''' body and changes no field. No member depends on any other member or on construction order.
''' </summary>
Public Class ManyMethodClass09

#region " Properties "
    ''' <summary>
    ''' This is the only storage behind all fifty sProp and all fifty iProp properties. It belongs
    ''' to the class, not to any object, so it keeps its value across every instance. It is never
    ''' initialised explicitly, so each property reads 0 until some setter runs.
    ''' </summary>
    Private Shared s_num As Integer

    ''' <summary>
    ''' sProp01 through sProp50 are interchangeable aliases. After sProp07 = 5, sProp42, iProp13 and
    ''' every other property read 5. Renaming or removing one of them leaves the others unchanged,
    ''' because they share the field and not each other.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' The getter has no side effects, so reading any property any number of times leaves
            ' s_num as it was.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The setter stores the value as given, with no range check. Any Integer is accepted,
            ' from Integer.MinValue through Integer.MaxValue, including 0 and negatives. A later
            ' write through any other property overwrites it.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sProp02 names the same storage as sProp01, so after sProp01 = 4 and then sProp02 = 9,
    ''' reading sProp01 gives 9. No name keeps a private copy.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' Integer is a value type, so the caller gets a copy. After x = sProp02 : x += 1,
            ' s_num still holds the old value until some setter runs.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Value arrives ByVal, so this assignment copies it into s_num and can never change
            ' the variable the caller passed in.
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
            ' Because it is Shared, this getter can be reached through the class name, as in
            ' ManyMethodClass09.sProp04, without any object ever being created.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A compound assignment such as sProp04 += 2 calls the getter, adds in the calling
            ' code and then calls this setter. With s_num at 5, the setter receives 7.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' In calling code with default overflow checking, sProp05 += 1 while s_num is
            ' 2147483647 throws OverflowException during the addition. This setter is then never
            ' reached, and s_num keeps its value.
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
            ' The result depends only on the latest write made through any of the hundred
            ' properties, so the order of calls across the program decides what sProp07 returns.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Repeating a write changes nothing further. sProp07 = 5 twice leaves s_num at 5,
            ' because the setter keeps no count or history of writes.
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A swap through a temporary, t = sProp10 : sProp10 = sProp11 : sProp11 = t, ends
            ' where it began. Starting at 6, every step reads and writes 6.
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
            ' The getter ignores which name made the last write. After sProp13 = 1 and then
            ' iProp40 = 2 on any instance, sProp13 returns 2.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp14() As Integer
        Get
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
            ' A loop such as For i = 1 To 3 : sProp15 += i : Next, started from 0, leaves 6 in
            ' s_num, and every name then reads 6.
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
            ' A value stored here stays for as long as the class is loaded and is seen by every
            ' later caller. Nothing in the class puts it back to 0.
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
            ' The class declares no constructor and no reset member, so code that needs a known
            ' starting value writes it first, for example sProp20 = 0.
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

    Public Shared Property sProp23() As Integer
        Get
            ' A comparison such as sProp23 = obj.iProp23 is True for every value and every
            ' instance, since both getters return the same field.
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
            ' sProp25 = sProp26 + 1 reads s_num and writes it back one higher. Starting at 10,
            ' every property then reads 11, never a mix of 10 and 11.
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

    ''' <summary>
    ''' Reflection over the type lists sProp30 as a property of its own, yet reading it that way
    ''' returns the same s_num as reading any other property.
    ''' </summary>
    Public Shared Property sProp30() As Integer
        Get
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
            ' The setter raises no event and calls no other member, so other code learns of a
            ' change only by reading one of the properties again.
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
            ' Zero is stored like any other value, so after sProp35 = 0 a reader cannot tell the
            ' stored value from the 0 that s_num holds before any write.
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
            ' The getter reads the field on every call and caches nothing, so two reads of sProp38
            ' with a write through another name between them can return different values.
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
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp41() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' sProp41 = -1 stores -1, and every getter, shared or instance, then returns -1. The
            ' sign is kept exactly as given.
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
            ' Assigning a Long happens in the calling code first. With Option Strict On it needs
            ' CInt, and CInt of a Long outside the Integer range throws OverflowException before
            ' this setter runs.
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
            ' Assigning a Double such as 2.5 converts it in the calling code before this setter
            ' runs. Visual Basic rounds half to even, so s_num would receive 2.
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
            ' sProp50 is the last shared alias. After writes through sProp01 and iProp50, it
            ' returns the value of whichever write came later.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp01 through iProp50 need an instance to call, but they store nothing in it. With two
    ''' instances a and b, after a.iProp01 = 3, both b.iProp50 and sProp01 read 3. Creating a new
    ''' instance does not reset the value.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' This getter returns the class-wide value, not per-object state. A fresh instance
            ' therefore reports whatever any earlier caller last wrote, or 0 if nothing has been
            ' written yet.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Writing through an instance changes the value seen by every other instance and by
            ' all the shared properties.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp02 uses its object only to make the call. New ManyMethodClass09().iProp02 = 8 leaves
    ''' s_num at 8 even after that temporary object is gone.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            ' Calling iProp02 through a variable that holds Nothing throws NullReferenceException,
            ' because an instance member needs an object even though this getter reads no instance
            ' data.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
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
            ' a.iProp04 = b.iProp04 is True for any two instances a and b, so this property cannot
            ' be used to tell objects apart.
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
            ' An object initializer such as New ManyMethodClass09 With {.iProp06 = 3} changes the
            ' value that every existing instance reports, not only the new one.
            s_num = Value
        End Set
    End Property

    Public Property iProp07() As Integer
        Get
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
            ' After b = a, setting b.iProp11 = 12 makes a.iProp11 read 12. Any unrelated instance
            ' also reads 12, so this shows nothing about the two variables sharing a reference.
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

    ''' <summary>
    ''' Unlike sProp13, iProp13 cannot be reached through the class name alone.
    ''' ManyMethodClass09.iProp13 does not compile, yet both properties read the same field.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' After sProp16 = 1, the statement x.iProp16 = x.iProp16 * 10 stores 10, which sProp16
            ' and every other property then return.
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
            ' The object holds no instance field, so neither its identity nor its contents affect
            ' what this getter returns.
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
            ' When two objects write in turn, a.iProp21 = 1 and then b.iProp21 = 2, both read 2
            ' afterwards, and the earlier write through a is lost.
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
            ' Running a.iProp23 = a.iProp23 + 1 and then b.iProp23 = b.iProp23 + 1 raises s_num by
            ' 2, since the second step reads the result of the first.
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
            ' The setter stores exactly Value, with no conversion, validation or rounding inside
            ' it, so 2147483647 reads back as 2147483647.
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
            ' With several objects in a list, setting iProp35 on the first changes what the getter
            ' returns for all of them, because no element owns the value.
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
            ' Writing back the value just read, x.iProp38 = x.iProp38, stores the same number, and
            ' every reader sees the same result as before.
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
            ' Letting an object go out of scope does not reset a value written through iProp42. A
            ' later object or a shared property still reads it.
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
            ' After a.iProp47 = 30, ManyMethodClass09.sProp47 reads 30, so callers can mix shared
            ' and instance members on the one value.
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
            ' iProp50 is the last instance alias. It returns the same field as sProp01, so the two
            ' ends of the property list always agree.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

#End Region

#Region " Class Methods "
    ''' <summary>
    ''' sMethod01 through sMethod50 have identical bodies. Each takes no arguments, returns nothing
    ''' and touches no field, so calling any of them, in any order or any number of times, leaves
    ''' class state as it was.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' The two constants are fixed, so the sum is always 123 + 654 = 777.
        Dim a As Integer = 123
        ' 777 is far inside the Integer range, so the addition below cannot overflow. Visual Basic
        ' checks Integer overflow by default, so replacing these constants with values whose sum
        ' passes Integer.MaxValue, 2147483647, would make the addition throw OverflowException.
        Dim b As Integer = 654
        ' ToString with no format uses the current culture's number format. For 777 it gives
        ' "777", since a positive three-digit value gets no group separator or sign. The string
        ' exists only in this local and goes out of scope when the method returns.
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' sMethod02 reads no property, so its work and its local result are the same whatever s_num
    ''' holds and whatever setters ran before.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' a is a local, so each call gets its own a starting at 123, and calls running on
        ' different threads at the same time do not share it.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod03()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' Both operands are Integer, so 123 + 654 is added numerically to give 777 before ToString
        ' runs, rather than the texts being joined into "123654".
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod04()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' With no argument, ToString uses the general "G" format, so 777 becomes "777" with no
        ' padding, leading zeros or decimal point.
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Nothing here depends on input: no argument, field or property is read, so every call does
    ''' exactly the same work.
    ''' </summary>
    Public Shared Sub sMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod06()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod07()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' If a were -1000, the sum would be -346, and ToString would put the current culture's
        ' negative sign before the digits 346.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod08()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' The method changes no field, so calling it between a write and a read of any property does
    ''' not alter the value read.
    ''' </summary>
    Public Shared Sub sMethod09()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod10()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod11()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod12()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' Both locals are 32-bit Integer and so is their sum, so 123 + 654 needs no widening and
        ' produces 777 in one step.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod13()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod14()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' A shared method has no Me, so this one could not read an instance property such as iProp15
    ''' without first being given an object.
    ''' </summary>
    Public Shared Sub sMethod15()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod16()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod17()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod18()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod19()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Re-entry cannot mix values here, since each activation has its own a, b and s, and none of
    ''' them outlives the call.
    ''' </summary>
    Public Shared Sub sMethod20()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod21()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod22()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod23()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod24()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Inside this class, sMethod25 can be called without the class prefix, because shared members
    ''' are in scope for every member of the class.
    ''' </summary>
    Public Shared Sub sMethod25()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod26()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod27()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod28()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod29()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Calling sMethod30 through an instance variable compiles with a warning in Visual Basic, and
    ''' the call runs this same body.
    ''' </summary>
    Public Shared Sub sMethod30()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod31()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod32()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod33()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod34()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod35()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' Swapping the two Dim lines would not change s, because Integer addition gives the same
        ' result in either order: 654 + 123 is also 777.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod36()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod37()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod38()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod39()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod40()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' s holds the three digit characters of 777, so its Length is 3.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod41()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod42()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod43()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod44()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' sMethod45 shares no state with the other methods or the properties, so only code that refers
    ''' to it by name depends on it.
    ''' </summary>
    Public Shared Sub sMethod45()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod46()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod47()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod48()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Shared Sub sMethod49()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' sMethod50 is the last shared method. Like the others, it leaves s_num and all hundred
    ''' properties exactly as it found them.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' iMethod01 through iMethod50 match the shared methods line for line. They need an instance to
    ''' call but read no instance or shared state, so results are the same whichever object they run
    ''' on.
    ''' </summary>
    Public Sub iMethod01()
        ' These are the same fixed values as in the shared methods, giving the same sum of 777.
        Dim a As Integer = 123
        ' b here is a separate local from the b in every other method, so changing this constant
        ' affects only iMethod01.
        Dim b As Integer = 654
        ' This gives the same culture-formatted "777" as the shared methods. Nothing outside this
        ' method can observe the string.
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' iMethod02 needs an object only to be called. Called through a variable holding Nothing, it
    ''' throws NullReferenceException before any of its lines run.
    ''' </summary>
    Public Sub iMethod02()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' The body uses neither Me nor s_num, so calls on different objects, or repeated calls on one
    ''' object, all compute "777".
    ''' </summary>
    Public Sub iMethod03()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod04()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Calling iMethod06 does not change what any iProp or sProp returns, so it can sit between
    ''' reads and writes without affecting them.
    ''' </summary>
    Public Sub iMethod06()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod07()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod08()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod09()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod10()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod11()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod12()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod13()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod14()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Each call of iMethod15 computes the sum again from the start. Nothing from an earlier call,
    ''' such as a previous s, is carried over.
    ''' </summary>
    Public Sub iMethod15()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod16()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod17()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod18()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod19()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Another instance method of this class can call iMethod20 without Me, but a shared method can
    ''' call it only through an object.
    ''' </summary>
    Public Sub iMethod20()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod21()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod22()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod23()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod24()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod25()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' Swapping the operands to b + a still yields 777. Only changing one of the constants
        ' changes the text in s.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod26()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod27()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod28()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod29()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod30()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' s is built by Integer.ToString, not by joining strings, so it holds just the digits
        ' "777" with no spaces around them.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod31()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod32()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod33()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod34()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' Two objects calling iMethod35 at the same moment each get their own locals, so neither call
    ''' sees the other's a, b or s.
    ''' </summary>
    Public Sub iMethod35()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod36()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod37()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod38()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod39()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' iMethod40 is not Overridable, so a derived class can only shadow it, and calls through a
    ''' ManyMethodClass09 variable still run this body.
    ''' </summary>
    Public Sub iMethod40()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod41()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod42()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod43()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod44()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod45()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' The parentheses make the addition happen first. Written as a + b.ToString(), the
        ' expression would format only b and then mix an Integer with a String.
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod46()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod47()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod48()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    Public Sub iMethod49()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

    ''' <summary>
    ''' iMethod50 is the last method. Like the other ninety-nine, it reads and writes no field,
    ''' leaving s_num as it was before the call.
    ''' </summary>
    Public Sub iMethod50()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim s As String = (a + b).ToString()

    End Sub

#End Region

End Class
