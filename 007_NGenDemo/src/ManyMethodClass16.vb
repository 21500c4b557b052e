Option Strict On
Option Explicit On

''' <summary>
''' Every member is a separate method even though many bodies are identical. The runtime compiles
''' each method on its first call, so the 50 shared properties, 50 instance properties, 50 shared
''' subs and 50 instance subs give 300 separate bodies to compile. That count is 100 getters, 100
''' setters and 100 subs. Merging duplicate members or turning them into auto-properties changes how
''' much work a first call costs.
''' </summary>
Public Class ManyMethodClass16
#Region " Shared Variables "
    ''' <summary>
    ''' This is the only storage in the class, and every property here reads or writes it. The
    ''' instance properties use it too, so no instance holds a value of its own. It starts at 0
    ''' until some setter runs. Nothing locks it, so when threads set it at the same time, the last
    ''' write wins.
    ''' </summary>
    Private Shared s_num As Int32
#End Region

#Region " Shared Properties "
    ''' <summary>
    ''' All fifty sPropNN properties share one body: the getter returns s_num and the setter
    ''' overwrites it. They are aliases of each other. Setting sProp07 to 5 makes sProp01, sProp50
    ''' and every iPropNN on every instance return 5.
    ''' </summary>
    Public Shared Property sProp01() As Int32
        Get
            ' Reading an aligned Int32 field is atomic in .NET. A getter that races a setter
            ' therefore returns either the old value or the new one whole, never a mix of the two
            ' writes' bytes.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Any Int32 is accepted as it stands, including negative values, zero and
            ' Int32.MinValue/MaxValue. No arithmetic is done, so nothing can overflow here.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Each alias is a separate member, so reflection or a late-bound call by name finds sProp02 as
    ''' its own property. Its value still lives in the same field that sProp01 uses.
    ''' </summary>
    Public Shared Property sProp02() As Int32
        Get
            ' For example, sProp01 = 3 makes this getter return 3, and a later sProp02 = 8 makes
            ' sProp01 return 8. No name keeps a value of its own that could be restored.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A compound assignment such as sProp02 += 1 runs the getter and then this setter as
            ' two separate steps. If two threads do this at once with s_num at 4, both can read 4
            ' and both can write 5, so one increment is lost.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Visual Basic lets a caller pass a property to a ByRef parameter. It copies the value into a
    ''' temporary and writes the temporary back through the setter after the callee returns, which
    ''' matters here because the field has a hundred aliases.
    ''' </summary>
    Public Shared Property sProp03() As Int32
        Get
            ' The getter supplies the copy-in value. With s_num at 1, a call such as Bump(sProp03)
            ' hands Bump a temporary holding 1, not a reference to s_num.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The copy-back runs this setter last. Suppose Bump writes sProp05 = 100 and then x =
            ' x + 1. The write-back then stores 2, so s_num ends at 2 and the 100 written through
            ' the other alias is lost.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Being Shared, this is reached as ManyMethodClass16.sProp04 with no object. Reaching it
    ''' through an instance variable compiles with a warning, and the instance is not consulted.
    ''' </summary>
    Public Shared Property sProp04() As Int32
        Get
            ' The getter has no side effect. Reading it any number of times, in any order, never
            ' changes what the other forty-nine shared properties or the fifty instance properties
            ' report.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The caller's expression is evaluated, and any overflow in it is raised, before this
            ' setter runs. With s_num at 2147483647 and integer checks on, sProp04 = sProp04 + 1
            ' throws OverflowException, and s_num keeps 2147483647.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' The empty parameter list makes this a plain property rather than an indexed one. It takes no
    ''' argument, and there is one value to read however it is reached.
    ''' </summary>
    Public Shared Property sProp05() As Int32
        Get
            ' s_num is a plain Int32, not a Nullable, so this getter can never return Nothing.
            ' Callers need no null check on the result.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Assigning Nothing from Visual Basic converts to 0 for an Int32. So sProp05 = Nothing
            ' stores 0 in the shared value rather than clearing it to some absent state.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp06() As Int32
        Get
            ' Nothing records how many times or through which name the value was read. A caller
            ' cannot find out afterwards which alias produced a given number.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' In a caller that also uses Option Strict On, a Long or Double argument must be
            ' converted explicitly. CInt(2.5) gives 2 and CInt(3.5) gives 4, because CInt rounds
            ' halves to even, and CInt throws OverflowException outside the Int32 range.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp07() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Writing the value the field already holds stores the same number again and has no
            ' further effect. Nothing counts writes or compares old and new values.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp08() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp09() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Two reads in a row, such as a = sProp10 and then b = sProp11, can differ if another thread
    ''' writes in between, even though both names read one field.
    ''' </summary>
    Public Shared Property sProp10() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A write here is visible to the next read through any alias on the same thread.
            ' sProp10 = 42 followed by sProp11 returns 42 unless another thread wrote in the
            ' meantime.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp11() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp12() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp13() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp14() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp15() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp16() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp17() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' The class implements no change notification and raises no event. When sProp21 is written,
    ''' nothing tells a listener watching sProp20 that its value changed too.
    ''' </summary>
    Public Shared Property sProp20() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter has no validation branch, so it cannot throw. Every failure a caller sees
            ' comes from evaluating its own argument expression, not from this body.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp21() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' s_num belongs to the application domain that loaded the class and keeps its value for that
    ''' domain's lifetime. The only way to reset it is to write it, for example sProp30 = 0.
    ''' </summary>
    Public Shared Property sProp30() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A value written here survives every instance being created and discarded. An object
            ' made long after sProp30 = 11 still reports 11 through its iPropNN members.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp31() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' The field has no ThreadStatic attribute, so all threads share a single copy. A value set on
    ''' a worker thread through sProp40 is the value the main thread reads through sProp41.
    ''' </summary>
    Public Shared Property sProp40() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' Because the setter only assigns, a maintainer who adds range checks or side effects
            ' here changes only sProp40. The other ninety-nine aliases keep writing s_num
            ' unchecked.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp41() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sProp50 is the last of the shared aliases. It has the same getter and setter as sProp01, so
    ''' nothing about its position in the list changes its behaviour.
    ''' </summary>
    Public Shared Property sProp50() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' A write here is the same as a write through any of the other ninety-nine properties.
            ' Whichever of them wrote last decides what all of them return.
            s_num = Value
        End Set
    End Property
#End Region

#Region " Instance Properties "
    ''' <summary>
    ''' The iPropNN properties are declared as instance members, but they read and write the shared
    ''' s_num. They need an object to call through, yet that object's identity has no effect. Two
    ''' separate instances always report the same value, and a write through one shows up in the
    ''' other and in every sPropNN.
    ''' </summary>
    Public Property iProp01() As Int32
        Get
            ' This returns the class-wide value, not a per-object one. A fresh instance can show a
            ' non-zero result if any property was set earlier.
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' This overwrites the value seen by every instance and every shared property, not just
            ' this object.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Calling this through a variable that holds Nothing raises NullReferenceException before the
    ''' getter runs, even though the body uses no instance data.
    ''' </summary>
    Public Property iProp02() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The setter stores into the shared field, not into Me. The instance used for the call
            ' only has to exist, and any instance gives the same outcome.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' The class does not override Equals. Two instances compare unequal by reference even though
    ''' every property reads the same value through both.
    ''' </summary>
    Public Property iProp03() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            s_num = Value
        End Set
    End Property

    Public Property iProp04() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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

    ''' <summary>
    ''' The class has no instance field, so copying an object with MemberwiseClone copies no
    ''' property value. The copy and the original both read s_num directly.
    ''' </summary>
    Public Property iProp06() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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

    ''' <summary>
    ''' The property is not Overridable, so a derived class can only shadow it. A call through a
    ''' variable typed as ManyMethodClass16 still runs this body.
    ''' </summary>
    Public Property iProp16() As Int32
        Get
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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

    ''' <summary>
    ''' Writes through different instances race in the same way as writes through the shared
    ''' aliases. x.iProp24 = 1 on one thread and y.iProp24 = 2 on another leave whichever ran last.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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

    ''' <summary>
    ''' For example, x.iProp34 = 1, then ManyMethodClass16.sProp34 = 2, then x.iProp34 returns 2.
    ''' The last write through any of the hundred properties decides the value.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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

    ''' <summary>
    ''' Setting a property inside a With block on an instance still writes the class-wide field. A
    ''' With block that sets iProp44 on x also changes what y.iProp44 returns.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Int32)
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
    ''' iProp50 is the last instance alias. Its getter and setter have the same bodies as iProp01,
    ''' so the earlier notes on shared storage hold here unchanged.
    ''' </summary>
    Public Property iProp50() As Int32
        Get
            Return s_num
        End Get
        Set(ByVal Value As Int32)
            ' The assignment goes to the one shared field, so no per-object state exists that a
            ' constructor or initializer could prepare before this setter is used.
            s_num = Value
        End Set
    End Property
#End Region

#Region " Shared Methods "
    ''' <summary>
    ''' All fifty sMethodNN subs have the same body. They take no arguments and touch no field, so
    ''' calling them in any order or any number of times leaves the class state (s_num) unchanged.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' Both operands are fixed in the body, so the work per call is the same every time and
        ' does not depend on input or prior calls.
        Dim a As Int32 = 123
        ' a and b are ordinary locals, not Static. They are created fresh on each call, hold
        ' nothing between calls, and each thread running the sub has its own copies.
        Dim b As Int32 = 654
        ' 123 + 654 = 777, well inside the Int32 range, so the addition never overflows. Under
        ' Option Strict On, Int32 to String is a narrowing conversion and must be explicit, which
        ' is why ToString is called rather than assigning the sum directly. For a positive integer
        ' with the default format, the text is "777".
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' Being Shared, this runs as ManyMethodClass16.sMethod02() with no object, so a caller can use
    ''' it before or without ever calling New.
    ''' </summary>
    Public Shared Sub sMethod02()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' The sum is computed in Int32 arithmetic, because both operands are Int32 variables. If
        ' the operands were changed to 2147483000 and 654, the addition would throw
        ' OverflowException when integer checks are on.
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod03()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod04()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod05()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod06()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod07()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod08()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod09()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' The sub takes no parameters, so there are no null, empty or out-of-range inputs to handle.
    ''' The result is the same on every call.
    ''' </summary>
    Public Shared Sub sMethod10()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' Int32.ToString() uses the general format with no group separator. For the positive 777,
        ' the culture's negative sign and thousands separator never appear in the text.
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod11()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod12()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod13()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod14()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod15()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod16()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod17()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod18()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod19()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod20()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod21()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod22()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod23()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod24()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' Being a Sub, this returns nothing. The string built in c is not passed back to the caller,
    ''' and the call cannot appear inside an expression.
    ''' </summary>
    Public Shared Sub sMethod25()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod26()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod27()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod28()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod29()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod30()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod31()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod32()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod33()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' The text is produced by formatting on each call rather than kept from an earlier call.
        ' Each run allocates a new String, which becomes unreachable when the sub returns.
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod34()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod35()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod36()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod37()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod38()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod39()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod40()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod41()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' The body touches no field and calls no other member of the class. It can therefore run at
    ''' any point, including before or during writes to the shared properties.
    ''' </summary>
    Public Shared Sub sMethod42()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod43()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod44()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod45()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod46()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod47()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod48()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod49()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod50()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' sMethod50 is the last shared sub. It has the same three statements as sMethod01, so its
        ' cost and result are the same as every other shared sub.
        Dim c As String = (a + b).ToString()
    End Sub
#End Region

#Region " Instance Methods "
    ''' <summary>
    ''' The iMethodNN subs mirror the shared ones. They need an instance to be called but do not
    ''' read or write any member, including s_num. The class declares no constructor, so the
    ''' compiler-supplied parameterless one is what creates that instance.
    ''' </summary>
    Public Sub iMethod01()
        ' The locals live only in this call's frame, like those in the shared subs. Concurrent
        ' calls on the same object from several threads do not share a, b or c.
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' This is the same sum as the shared methods: 123 + 654 = 777, formatted to the string
        ' "777". The ToString call is needed under Option Strict On because Int32 to String does
        ' not convert implicitly.
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' The sub is not Overridable, so a derived class can hide it only with Shadows. A call through
    ''' a base-typed reference runs this body.
    ''' </summary>
    Public Sub iMethod02()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' The object is never read, so the choice of instance makes no difference. Calling
        ' iMethod02 on two different objects does the same 123 + 654 both times.
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod03()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod04()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod05()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod06()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod07()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' Calling this through a variable that is Nothing throws NullReferenceException at the
        ' call, even though the body would not have used the object.
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod08()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod09()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod10()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod11()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod12()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod13()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod14()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod15()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod16()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod17()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod18()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod19()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod20()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod21()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod22()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod23()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod24()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' Calls can happen in any order alongside the properties. For example, x.iProp25 = 9, then
    ''' x.iMethod25(), then x.iProp25 still returns 9.
    ''' </summary>
    Public Sub iMethod25()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod26()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod27()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod28()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod29()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod30()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod31()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod32()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod33()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod34()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod35()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod36()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod37()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod38()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod39()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod40()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod41()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod42()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod43()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod44()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod45()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod46()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod47()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod48()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod49()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        Dim c As String = (a + b).ToString()
    End Sub

    Public Sub iMethod50()
        Dim a As Int32 = 123
        Dim b As Int32 = 654
        ' iMethod50 is the last instance sub. Like the other forty-nine, it computes 777 and
        ' formats it into c without changing anything outside its own frame.
        Dim c As String = (a + b).ToString()
    End Sub
#End Region

End Class
