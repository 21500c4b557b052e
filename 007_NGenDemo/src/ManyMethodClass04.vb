''' <summary>
''' The class has fifty shared and fifty instance properties, plus fifty shared and fifty instance
''' methods, with identical bodies within each group. All properties share one stored value, s_num,
''' and no method reads or changes it. Only the implicit parameterless constructor exists, and it
''' sets no state.
''' </summary>
Public Class ManyMethodClass04
    ''' <summary>
    ''' This is the one backing store for all hundred properties in the class. As a Shared Integer
    ''' it starts at 0 before any setter runs and holds one value for the whole application domain,
    ''' not one per object. Creating a new instance does not reset it.
    ''' </summary>
    Private Shared s_num As Integer
    ''' <summary>
    ''' sProp01 is one of fifty shared properties, sProp01 to sProp50, that are all aliases of
    ''' s_num. Reading any of them returns the last value written through any property of the class,
    ''' or 0 if none has been written yet.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' The value comes straight from s_num, so a reader sees writes made through any shared
            ' or instance property.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Writing here updates every property at once. For example, after sProp01 = 5, both
            ' sProp50 and iProp01 on any instance read 5, and a later iProp20 = 9 makes sProp01
            ' read 9.
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' Like sProp01, sProp02 takes no parameters, so the empty parentheses are optional at the call
    ''' site: ManyMethodClass04.sProp02 and ManyMethodClass04.sProp02() reach the same getter, and
    ''' no instance is needed for either.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' The getter reads the field on every call and caches nothing, so a value written
            ' through iProp40 a moment earlier is exactly what this returns.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' No range check, clamping or rounding happens here. After sProp02 = -40, every shared
            ' and instance property, iProp33 included, reads -40 until the next write through any
            ' of them.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Storing the value already held is allowed and changes nothing visible. After sProp03
            ' = 7, a second sProp03 = 7 leaves every property still reading 7.
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' Shared members can also be reached through an instance variable. Visual Basic then warns
    ''' that the qualifying expression will not be evaluated, so the object plays no part, even when
    ''' the variable is Nothing.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Zero is stored like any other value. After sProp04 = 0 every property reads 0, and a
            ' reader cannot tell that state apart from the state before any write.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp05() As Integer
        Get
            ' A compound statement such as sProp05 += 3 calls this getter first and the setter
            ' second. Starting from 10, both steps run and every property then reads 13.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Storing an Integer cannot overflow. For sProp05 += 1 with s_num at Integer.MaxValue,
            ' the caller's addition raises OverflowException first, so this line never runs and
            ' s_num keeps 2147483647.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp06() As Integer
        Get
            ' The returned Integer is a copy. A caller that later changes its local variable
            ' leaves s_num, and so every property, as it was.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Integer.MinValue is accepted as well. After sProp06 = -2147483648 the value is
            ' stored unchanged, and iProp06 on any object returns -2147483648.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp07() As Integer
        Get
            ' Since all properties alias one field, the order of writes decides the result. After
            ' sProp07 = 1 and then sProp08 = 2, this getter returns 2, not 1.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Value is passed ByVal, so the setter receives its own copy and cannot change the
            ' caller's variable. Only s_num is updated.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A single 32-bit Integer store is atomic in .NET, so a reader on another thread sees
            ' either the old value or the new one, never a mix of the two.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp09() As Integer
        Get
            ' A get followed by a set, as in sProp09 += 1, is two separate calls with no lock
            ' between them. If two threads run it together from 4, both can read 4 and both store
            ' 5.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' Every one of the fifty shared properties has both a Get and a Set, so any of them can read
    ''' and also replace the single shared value.
    ''' </summary>
    Public Shared Property sProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The assignment is a plain copy with no event or callback, so nothing is notified
            ' when s_num changes. Readers see the new value only when they next call a getter.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp11() As Integer
        Get
            ' s_num is Private, so outside the class these properties are the only way to read it,
            ' and any of the hundred returns the same number.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A self-assignment such as sProp11 = sProp11 reads the value and writes it straight
            ' back, so the state is unchanged afterwards.
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' Passed to a ByRef parameter, a property is copied in and written back through the setter
    ''' when the call returns. A Sub that doubles its argument, given sProp12 while it reads 6,
    ''' leaves every property at 12.
    ''' </summary>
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
            ' With Option Strict Off, assigning 2.5 rounds to 2 and 3.5 rounds to 4, using
            ' banker's rounding, in the caller's conversion. The setter only ever receives a whole
            ' Integer.
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A Long outside Integer range, as in sProp14 = CInt(3000000000L), fails in the
            ' caller's conversion with OverflowException under the default checks, so this setter
            ' is not reached and s_num keeps its old value.
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' In a loop such as For i = 1 To 3: sProp15 += 1: Next, starting from 0, each pass reads and
    ''' then writes s_num, so every property ends at 3.
    ''' </summary>
    Public Shared Property sProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' Swapping through a temporary does nothing: tmp = sProp16, sProp16 = sProp17, sProp17 = tmp
    ''' writes back the value both already hold, because the two names share one field.
    ''' </summary>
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
            ' sProp20 + iProp20 always equals twice s_num on one thread. For 50 that is 100, but
            ' for 1500000000 the caller's addition overflows and raises OverflowException.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property
    Public Shared Property sProp21() As Integer
        Get
            ' On one thread, with no write between the reads, an If that compares sProp21 with
            ' sProp30 is always True, since both getters return the same field.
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
            ' In sProp27 = sProp01 + 1 the right side is read before the setter runs. Starting
            ' from 8, the statement reads 8, stores 9, and every property then reads 9.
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
    ''' <summary>
    ''' The shared properties work with no object ever created, since s_num belongs to the class and
    ''' not to an instance.
    ''' </summary>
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
            ' On a single thread with no write in between, sProp42 - sProp42 is 0, because both
            ' reads return the same field.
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
            ' Writes from the shared side and the instance side go to the same field. After
            ' obj.iProp10 = 4 and then sProp48 = 5, obj.iProp10 reads 5.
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' This is the last shared setter, and like the rest it writes s_num, so it also
            ' changes what iProp01 to iProp50 return on every instance.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Although this is an instance property, it reads and writes the Shared field s_num, so it
    ''' holds no state of its own. Setting iProp01 on one object changes what iProp01 to iProp50
    ''' return on every object, and what sProp01 to sProp50 return as well.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' This returns the last value written through any of the hundred properties, from any
            ' instance or from the class itself, or 0 if nothing has been written.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer is accepted and stored unchanged, from Integer.MinValue to
            ' Integer.MaxValue, negatives and zero included. The next write through any other
            ' property of the class replaces it.
            s_num = Value
        End Set
    End Property
    ''' <summary>
    ''' This is an instance member, so calling it through a variable that holds Nothing raises
    ''' NullReferenceException, even though the body uses no per-object data.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            ' Two different objects can never report different values here. After a.iProp05 = 1
            ' and b.iProp05 = 2, a.iProp02 reads 2.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Object initializers assign in order, so New ManyMethodClass04 With {.iProp02 = 1,
            ' .iProp03 = 2} leaves s_num, and every property, at 2.
            s_num = Value
        End Set
    End Property
    Public Property iProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Me is never used, so the setter behaves the same on an object created a moment ago
            ' as on one that has been in use for a long time.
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
    ''' <summary>
    ''' As an instance member, this cannot be reached as ManyMethodClass04.iProp10. An object
    ''' reference is required, even though no per-object data is read or written.
    ''' </summary>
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
            ' Setting iProp12 on each of three objects to 1, 2 and 3 in a loop leaves all three
            ' reading 3, because only the last write survives.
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
            ' Copying between objects, as in b.iProp15 = a.iProp15, writes back the value s_num
            ' already holds, so nothing changes.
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
            ' In a block such as With obj: .iProp20 = 4: .iProp21 += 1: End With, both lines act
            ' on s_num, so every property ends at 5.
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
            ' For any two instances a and b, comparing a.iProp26 with b.iProp26 on one thread with
            ' no write between the reads gives True.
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
            ' A value read out of here and stored elsewhere, for example in a list, is a snapshot.
            ' A later write through any property does not change that copied Integer.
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
            ' Dropping an object does not undo its writes. After obj.iProp37 = 12 and then obj =
            ' Nothing, sProp37 still reads 12.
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
            ' The extreme values are stored unchanged as well: after iProp43 = Integer.MaxValue,
            ' sProp01 returns 2147483647.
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
            ' Reading right after writing returns the written value only if no other write, from
            ' this thread or another, comes in between.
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
    ''' <summary>
    ''' Both accessors of iProp50 touch s_num and nothing else, exactly as in the forty-nine
    ''' instance properties before it.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' This is the last instance setter. It writes the same field as the first shared
            ' setter, so the two cannot hold different values at any moment.
            s_num = Value
        End Set
    End Property


    ''' <summary>
    ''' sMethod01 is one of fifty shared methods, sMethod01 to sMethod50, with the same body. They
    ''' take no arguments, return nothing and touch no field. Calling them any number of times, in
    ''' any order, leaves s_num and every property as it was.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' The two operands are constants, so each call computes the same sum. If either value is
        ' raised, keep the sum at or below Integer.MaxValue (2147483647), since Visual Basic
        ' checks Integer addition by default and raises OverflowException on overflow.
        Dim a As Integer = 123
        ' b is declared separately from a and not folded into one literal, so the addition and the
        ' ToString call both appear in every method body.
        Dim b As Integer = 654
        ' 123 + 654 = 777, so c holds "777". ToString formats with the current culture's number
        ' settings, but with the default format a positive value this small has no group separator
        ' or sign.
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' sMethod02 is Shared and takes no arguments, so it is called as ManyMethodClass04.sMethod02()
    ''' with no object needed.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' a is a local variable set afresh on each call, so no value carries over from one call to
        ' the next.
        Dim a As Integer = 123
        ' Only the sum reaches c. Changing b to 655 would make c "778", while leaving a and b as
        ' they are keeps "777".
        Dim b As Integer = 654
        ' c goes out of scope when the Sub returns, so the String built here is not visible to the
        ' caller or to any other method.
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod03()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' Concurrent calls from several threads do not interfere, because each call works only with
    ''' its own locals a, b and c.
    ''' </summary>
    Public Shared Sub sMethod04()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' The parentheses make ToString apply to the sum. Written as a + b.ToString(), only b
        ' would be formatted, and the expression would mix Integer and String.
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' Addition is intended here, not text joining: a & b would give "123654", whereas a + b
        ' gives 777 and then "777".
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod06()
        ' a and b are Integer, so the sum is computed in 32 bits. Their total of 777 is far inside
        ' that range.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod07()
        ' If a were -700 instead, the sum would be -46, and ToString would produce "-46", with the
        ' current culture's negative sign.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod08()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' With these constants no step can throw: 777 fits an Integer, and formatting an Integer
        ' with ToString() does not fail.
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod09()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' Any of the fifty shared methods may be called any number of times, in any order. No call
    ''' depends on another having run first.
    ''' </summary>
    Public Shared Sub sMethod10()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod11()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod12()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod13()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod14()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod15()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod16()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod17()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod18()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod19()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod20()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' sMethod21 neither reads nor writes s_num, so property writes made before or during a call
    ''' have no effect on what it computes.
    ''' </summary>
    Public Shared Sub sMethod21()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod22()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod23()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod24()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod25()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod26()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod27()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod28()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod29()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod30()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' c is typed String. With Option Strict On, the explicit ToString is what lets the Integer
        ' sum be stored in c without an implicit conversion.
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod31()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod32()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod33()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod34()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod35()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod36()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod37()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod38()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod39()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod40()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod41()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod42()
        ' A much larger a, such as 2147483000, would make a + b equal 2147483654, which is above
        ' Integer.MaxValue, so the addition would throw before ToString runs.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod43()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod44()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod45()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod46()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod47()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod48()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Shared Sub sMethod49()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' This is the last shared method, with the same body and the same result as sMethod01. The
    ''' order of declaration has no effect on any of them.
    ''' </summary>
    Public Shared Sub sMethod50()
        ' The Dim with an initializer runs on every call, so a starts at 123 each time sMethod50
        ' is entered.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' Like the shared methods, iMethod01 to iMethod50 use neither Me nor any field. An instance is
    ''' needed only to make the call, and the outcome does not depend on which instance is used or
    ''' on the current value of s_num.
    ''' </summary>
    Public Sub iMethod01()
        ' These are the same constants as in the shared methods, so shared and instance calls
        ' compute the same text.
        Dim a As Integer = 123
        ' Raising b by 100 to 754 would give 877, still far below Integer.MaxValue, and c would
        ' then hold "877".
        Dim b As Integer = 654
        ' This produces "777", the same as the shared methods. c is local and is not returned, so
        ' the caller sees no result from the call.
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' iMethod02 needs an object reference. Calling it through a variable holding Nothing raises
    ''' NullReferenceException before the body runs.
    ''' </summary>
    Public Sub iMethod02()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod03()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod04()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' Instance methods cannot be called as ManyMethodClass04.iMethod05(). An object must be
    ''' created first, and the implicit constructor is enough.
    ''' </summary>
    Public Sub iMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod06()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod07()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod08()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod09()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod10()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod11()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' One object can call all fifty instance methods, in any order and as often as needed, and
    ''' none of them changes what another computes.
    ''' </summary>
    Public Sub iMethod12()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod13()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod14()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod15()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod16()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod17()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod18()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod19()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod20()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' Me is unused, so the object's property values do not matter. After obj.iProp21 = 99, this
    ''' method still builds "777".
    ''' </summary>
    Public Sub iMethod21()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod22()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod23()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod24()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod25()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod26()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod27()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod28()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod29()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' Several threads may call iMethod30 on the same object at once without interfering, since
    ''' each call has its own a, b and c.
    ''' </summary>
    Public Sub iMethod30()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod31()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod32()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod33()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod34()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod35()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod36()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod37()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod38()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod39()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod40()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod41()
        Dim a As Integer = 123
        Dim b As Integer = 654
        ' ToString is called with no format argument, so the Integer is written with the default
        ' "G" format, giving plain digits for 777.
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod42()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod43()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod44()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod45()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod46()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod47()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod48()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    Public Sub iMethod49()
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
    ''' <summary>
    ''' This is the last instance method. It is independent of every other member and of s_num, so
    ''' it can be called before or after any property is set with the same result.
    ''' </summary>
    Public Sub iMethod50()
        ' Like every other method here, iMethod50 sets a to 123 at the start of each call,
        ' whatever any earlier call or property write did.
        Dim a As Integer = 123
        Dim b As Integer = 654
        Dim c As String = (a + b).ToString()
    End Sub
End Class
