''' <summary>
''' All fifty shared and fifty instance properties below read and write the one shared field s_num,
''' and the class declares no instance field, so every instance behaves the same and holds no state
''' of its own. Each accessor and method is still a separate method body that the runtime compiles
''' on its own, so merging or removing members changes how much code there is to compile, not what
''' any member returns.
''' </summary>
Public Class ManyMethodClass03

    'プロパティ
    Private Shared s_num As Integer

    ''' <summary>
    ''' sProp01 through sProp50 all share s_num, so a write through any of them is what every other
    ''' property returns next. For example, after sProp01 = 5, both sProp37 and iProp12 on any
    ''' instance return 5.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' Before any property is set, s_num holds the Integer default, so this returns 0. The
            ' value lasts for the life of the application domain, not of any instance.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Any Integer is stored as given, including negatives, zero and Integer.MinValue, with
            ' no check or clamp. A single get or set is one 32-bit access that the runtime
            ' performs atomically, but a get followed by a set through two calls is two steps that
            ' other threads can interleave.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' This uses the same backing field as sProp01, so assigning here also overwrites the value
    ''' seen through sProp01.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' Reading sProp02 gives whatever the latest write through any of the hundred
            ' properties left in s_num, not a value kept for sProp02 alone.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Every setter assigns the same field, so writing sProp02 = 3 and then sProp01 = 8
            ' leaves sProp02 reading 8. The later write wins, whichever property name it used.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp03() As Integer
        Get
            ' Reading has no side effect, so calling this getter any number of times returns the
            ' same value until some setter runs.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Visual Basic checks integer overflow by default. With s_num at 2147483647, sProp03
            ' += 1 throws OverflowException while computing the sum, so this setter never runs and
            ' s_num keeps 2147483647.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Passing sProp04 to a ByRef parameter makes Visual Basic copy the value into a
            ' temporary and write it back through this setter after the call returns. Any change
            ' the callee makes to s_num through another property during the call is then
            ' overwritten by that write-back.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp05() As Integer
        Get
            ' Visual Basic also lets this shared property be reached through an instance
            ' reference, as obj.sProp05, with a compiler warning. The value read is still the one
            ' shared s_num, whatever the instance.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter does not compare the old and new values, and it raises no event or
            ' notification on any write, including a write of the value already stored.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp06() As Integer
        Get
            ' s_num is not marked ThreadStatic, so every thread reads the same single field
            ' through this getter rather than a copy of its own.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' No lock or other synchronization surrounds this write, so when threads write
            ' concurrently, which value remains is decided only by which write runs last.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp07() As Integer
        Get
            ' Integer is a value type, so the caller receives its own copy of the number, and
            ' changing that copy does not change s_num.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' A Long or Double argument must first be converted to Integer. With Option Strict
            ' Off, 3000000000 throws OverflowException in that conversion before this setter runs,
            ' and 2.5 is stored as 2 because the conversion rounds half to even.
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
            ' Debugger watches on several of these properties show one number whenever they are
            ' evaluated together, and a difference between them means a write happened between the
            ' evaluations.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp10() As Integer
        Get
            ' In sProp10 + sProp11 both getters read the same field, so the result is twice s_num.
            ' For s_num = 21 it is 42; for s_num = 1073741824 the sum would be 2147483648, which
            ' is out of range, so OverflowException is thrown under default checking.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' An assignment such as sProp10 = sProp11 reads s_num and writes the same number
            ' straight back, so it never changes the stored value.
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
    Public Shared Property sProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting 0 cannot be told apart afterwards from never having set anything, because
            ' the getter returns 0 in both cases and nothing records whether a write happened.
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
            ' Reflection over the type finds one hundred public Integer properties, yet at any
            ' moment they all report the same number.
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
            ' A loop that assigns sProp25 once per item keeps only the last item's value. For
            ' items 4, 9 and 2, the property ends at 2.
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
            ' Any code that writes sProp27 = 15 changes what a later read of sProp44 returns: 15,
            ' unless another write comes in between. Two callers using different property names
            ' therefore still interfere with each other.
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
            ' Reading sProp30 is a call to this getter's own method body rather than a direct
            ' field load, unless the runtime chooses to inline it, and nothing in this code
            ' controls that choice.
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
            ' sProp35 -= 1 with s_num at -2147483648 throws OverflowException under default
            ' checking, and s_num stays at -2147483648.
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
            ' Comparing sProp40 with any other property of this class gives equal, unless another
            ' thread writes between the two reads.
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
            ' Starting from 0, sProp45 += 1 followed by sProp46 += 1 leaves 2, because both steps
            ' read and write the one field.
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
    ''' This is the last of the shared properties. The instance properties that follow use this same
    ''' field, so a write here is also what iProp01 through iProp50 return.
    ''' </summary>
    Public Shared Property sProp50() As Integer
        Get
            ' If this getter were changed to read a different field, sProp50 alone would diverge,
            ' while the other ninety-nine properties would still share s_num.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' After sProp50 = 100, reading iProp50 through an instance created afterwards still
            ' returns 100, since this class has no constructor or instance initializer that
            ' touches s_num.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Although declared without Shared, this reads and writes the shared s_num, so two instances
    ''' never hold different values. With a and b both New ManyMethodClass03, a.iProp01 = 9 makes
    ''' b.iProp01 and sProp01 return 9 too.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' Reading needs a non-Nothing reference. If the variable holding the instance is
            ' Nothing, the call throws NullReferenceException even though the getter never uses
            ' Me.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing through any instance overwrites the value for all instances and for the
            ' shared properties alike.
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' This uses the same field as iProp01 and every shared property.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            ' Visual Basic supplies a parameterless constructor because none is declared here, and
            ' a new instance made with New starts out reading whatever s_num already holds, not 0.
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
            ' An object initializer such as New ManyMethodClass03 With {.iProp02 = 6, .iProp03 =
            ' 7} runs the setters in the listed order, so the new object and every other instance
            ' end up reading 7.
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
    Public Property iProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The instance this setter is called on is not recorded anywhere, so after writes from
            ' several instances there is no way to tell which one set the current value.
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
            ' Summing iProp20 over n instances gives n times s_num when no write happens in
            ' between. For 3 instances and s_num = 5, the sum is 15.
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
    Public Property iProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing iProp25 in a loop over ten instances, giving each one its index 0 through 9,
            ' leaves every instance reading 9.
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
            ' Reading through an instance is a call that passes Me as a hidden argument, even
            ' though the value comes only from the shared field.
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
            ' iProp35 *= 2 computes the product before this setter runs. From 1000 it stores 2000;
            ' from 1500000000 the product exceeds 2147483647, so OverflowException is thrown and
            ' s_num keeps 1500000000.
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
            ' A Shared method of this class cannot read iProp40 without an instance reference,
            ' whereas it can read sProp40 directly, and both return the same field.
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
            ' Threads writing through different instances still contend on the one field, so
            ' separate instances give no isolation between threads.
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
    ''' This is the last of the instance properties, and like the rest it keeps no per-instance
    ''' value.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            ' If this getter alone were switched to a field of its own, iProp50 would be the only
            ' property with a per-instance value, and the remaining ninety-nine would still share
            ' s_num.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' After a = New ManyMethodClass03 and a.iProp50 = 12, the value 12 outlives a. sProp01
            ' still returns 12 after a is set to Nothing or collected, because the write went to
            ' the shared field.
            s_num = value
        End Set
    End Property


    'メソッド
    Public Shared Sub sMethod01()
        ' 123 + 654 = 777, well inside the Integer range, so the addition cannot overflow whether
        ' or not overflow checks are on.
        Dim x As Integer = 123
        ' x and y are both Integer, so + adds them in Integer arithmetic and yields the Integer
        ' 777, with no widening to Long or Double.
        Dim y As Integer = 654

        ' 777.ToString() gives "777". The string lives only in the local s, and the method neither
        ' reads nor writes s_num, so calling it any number of times, in any order, changes no
        ' state the properties expose.
        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' A shared Sub is called as ManyMethodClass03.sMethod02() without an instance, and it returns
    ''' nothing, so the text it builds is not available to the caller.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' This has the same values and result as sMethod01: 777 and "777".
        Dim x As Integer = 123
        Dim y As Integer = 654

        ' ToString with no arguments uses the general format and the current culture, which
        ' inserts no group separator, so the positive value 777 becomes "777".
        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod03()
        ' Locals declared with Dim and an initializer are set afresh on every call, so no call
        ' sees values left by an earlier one. Only a Static local would keep its value between
        ' calls.
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod04()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod05()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod06()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod07()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod08()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' Changing x or y here alters only the string built inside this method, since no property
    ''' value depends on these numbers.
    ''' </summary>
    Public Shared Sub sMethod09()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod10()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod11()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod12()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' The method takes no parameters, so no null, empty or out-of-range input can reach it, and it
    ''' does the same work on every call.
    ''' </summary>
    Public Shared Sub sMethod13()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Shared Sub sMethod14()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()


    End Sub
    ''' <summary>
    ''' The parentheses make ToString apply to the sum 777 rather than to y alone, which would give
    ''' "654".
    ''' </summary>
    Public Shared Sub sMethod15()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod16()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod17()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod18()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod19()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' x and y hold constants, so the result is the same on every call and every thread. Concurrent
    ''' calls each get their own locals and cannot interfere.
    ''' </summary>
    Public Shared Sub sMethod20()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod21()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod22()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod23()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod24()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' A Sub cannot appear inside an expression, so callers write sMethod25() as a statement, and
    ''' there is no value to check afterwards.
    ''' </summary>
    Public Shared Sub sMethod25()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod26()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod27()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod28()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod29()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' The fifty shared methods share no helper, so editing this body affects only sMethod30 and
    ''' leaves sMethod29 and sMethod31 as they are.
    ''' </summary>
    Public Shared Sub sMethod30()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod31()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod32()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod33()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod34()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' If x were changed to 2147483647 with y left at 654, x + y would exceed the Integer range and
    ''' throw OverflowException under default checking. With 123 and 654 the sum stays far inside
    ''' the range.
    ''' </summary>
    Public Shared Sub sMethod35()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod36()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod37()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod38()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod39()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' The local s goes out of scope at End Sub, so after each call the string is left for the
    ''' garbage collector.
    ''' </summary>
    Public Shared Sub sMethod40()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod41()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod42()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod43()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod44()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' Nothing here is wrapped in Try, and no step depends on caller input, since both operands are
    ''' constants and the addition stays in range.
    ''' </summary>
    Public Shared Sub sMethod45()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod46()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod47()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod48()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Shared Sub sMethod49()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' This is the last shared method. Like the others, it can be called before any property is
    ''' set, because it does not depend on the value of s_num.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub


    ''' <summary>
    ''' This uses no instance member and no field, so every instance gives the same effect. It still
    ''' needs an instance, and a call through a reference set to Nothing throws
    ''' NullReferenceException before the body runs.
    ''' </summary>
    Public Sub iMethod01()
        ' Each call gets fresh locals in its own stack frame, so two threads calling iMethod01 on
        ' the same instance do not share x, y or s.
        Dim x As Integer = 123
        Dim y As Integer = 654

        ' As in the shared methods, 123 + 654 = 777 becomes "777" in a local only, leaving s_num
        ' untouched.
        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' It is called through an instance, as a.iMethod02(). Because it is not Shared, it cannot be
    ''' called through the class name as sMethod02 can.
    ''' </summary>
    Public Sub iMethod02()
        Dim x As Integer = 123
        Dim y As Integer = 654

        ' The text "777" does not depend on which instance is used, since neither Me nor s_num
        ' enters the computation.
        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod03()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod04()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod05()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' Calling it on different instances, in any sequence, does the same work, so instances can be
    ''' reused or replaced without affecting it.
    ''' </summary>
    Public Sub iMethod06()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod07()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod08()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod09()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    ''' <summary>
    ''' As an instance member, iMethod10 can be called without a qualifier from another instance
    ''' method of this class, which uses Me implicitly.
    ''' </summary>
    Public Sub iMethod10()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod11()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod12()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod13()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()

    End Sub

    Public Sub iMethod14()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()


    End Sub
    ''' <summary>
    ''' Each call repeats the addition and the conversion to text, and nothing in this method keeps
    ''' the text from one call to the next.
    ''' </summary>
    Public Sub iMethod15()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod16()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod17()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod18()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod19()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' The instance methods repeat the shared ones line for line but share no code with them, so an
    ''' edit to sMethod20 is not reflected here unless it is copied over.
    ''' </summary>
    Public Sub iMethod20()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod21()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod22()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod23()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod24()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' A delegate made with AddressOf a.iMethod25 captures the instance a, whereas AddressOf
    ''' sMethod25 needs no instance.
    ''' </summary>
    Public Sub iMethod25()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod26()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod27()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod28()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod29()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod30()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod31()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod32()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod33()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod34()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod35()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' The method is not Overridable, so a call through a variable typed ManyMethodClass03 runs
    ''' this body even when the object belongs to a derived class.
    ''' </summary>
    Public Sub iMethod36()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod37()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod38()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod39()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod40()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' Calling iMethod41 from inside a property accessor of this class neither reads nor disturbs
    ''' s_num, so such a call cannot change what the properties return.
    ''' </summary>
    Public Sub iMethod41()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod42()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod43()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod44()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod45()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod46()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod47()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod48()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    Public Sub iMethod49()
        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim s As String = (x + y).ToString()
    End Sub

    ''' <summary>
    ''' This is the last instance method. Calling it does not require any property to have been set
    ''' first, and it leaves s_num as it found it.
    ''' </summary>
    Public Sub iMethod50()
        Dim x As Integer = 123
        Dim y As Integer = 654

        ' The text "777" built here is discarded at End Sub along with x and y, at the same point
        ' where control returns to the caller.
        Dim s As String = (x + y).ToString()
    End Sub

End Class
