''' <summary>
''' The class has fifty static properties, fifty instance properties, fifty static methods and fifty
''' instance methods. The bodies inside each group are identical. Each member is still a separate
''' entry in the class. Merging them or turning them into a loop would change how many members the
''' type has.
''' </summary>
Public Class ManyMethodClass06
    ''' <summary>
    ''' This one field backs all hundred properties, both static and instance. A write through any
    ''' of them is seen by every other one. Example: after sProp07 = 5, both sProp42 and iProp13
    ''' return 5. The field starts at zero until the first write. Reads and writes are single 32-bit
    ''' field accesses with no lock. Under concurrent setters, whichever write lands last is the
    ''' value readers see.
    ''' </summary>
    Private Shared s_num As Integer

    ''' <summary>
    ''' This getter and setter give no range check, so any Integer round-trips unchanged, including
    ''' negatives and zero. The same holds for every property below.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' The getter returns whatever s_num holds at the moment of the call and has no side
            ' effect, so reading sProp01 any number of times never moves the value.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' VB is case-insensitive, so value here is the Value parameter declared on the Set
            ' line. Renaming the parameter means changing both spellings together. If only one
            ' changes, the assignment no longer compiles or refers to something else.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Because it is Shared, sProp02 works through the class name alone, as in
    ''' ManyMethodClass06.sProp02 = 9, before any object of the class exists; the field it reads
    ''' belongs to the type, not to an instance.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Assignment replaces the old value outright and keeps no history: after sProp02 = 9
            ' and then sProp02 = 4, every property in the class reads 4 and the 9 cannot be got
            ' back.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Setting sProp04 and reading sProp03 gives back the same number, because both accessors name
    ''' s_num; for example sProp04 = 12 makes sProp03 return 12.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The extremes pass through unchanged: sProp05 = -2147483648 followed by a read of any
            ' property yields -2147483648, since no arithmetic is applied on the way in or out.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' A read-modify-write such as sProp07 = sProp07 + 1 is two separate accesses to s_num, and a
    ''' write by another thread between them is replaced by the result built from the older read;
    ''' with s_num at 2147483647 the caller's + 1 throws OverflowException when overflow checks are
    ''' on, and the setter never runs.
    ''' </summary>
    Public Shared Property sProp07() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The setter raises no event or notification, so code that kept an earlier read of any
            ' property is not told when sProp08 changes the shared value.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' A value written here lives in the type's field for as long as the type is loaded, so it
    ''' outlasts every object of the class, and later code in the same process, such as a following
    ''' test, starts from it rather than from zero.
    ''' </summary>
    Public Shared Property sProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' The properties in this block behave exactly like those above. Each is another name for the
	''' one shared value in s_num.
	''' </summary>
	Public Shared Property sProp11() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp12() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' There is no reset member; the only way to bring the shared value back to 0 is to assign 0
    ''' through one of the hundred setters.
    ''' </summary>
    Public Shared Property sProp13() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Setting sProp15 to the value it already holds writes the same number again, so
            ' repeated identical writes leave every reader seeing what it saw before.
            s_num = value
        End Set
    End Property
	
	Public Shared Property sProp16() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp17() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp18() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Even a one-line getter is a method call, so reflection reports sProp19 as a property with
    ''' its own get_sProp19 and set_sProp19 accessor methods rather than as a field.
    ''' </summary>
    Public Shared Property sProp19() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' Order matters only through s_num: sProp21 = 1 then iProp02 = 2 leaves 2, and the reverse
	''' order leaves 1, whatever names are used.
	''' </summary>
	Public Shared Property sProp21() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp22() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp23() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The Value parameter is ByVal Integer, so the setter gets a copy of the caller's
            ' number; assigning sProp23 from a local variable leaves that variable untouched.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp24() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' Each mention of sProp26 in an expression calls the getter; with s_num at 21, sProp26 * 2
	''' gives 42 and the stored 21 stays as it was.
	''' </summary>
	Public Shared Property sProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp27() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp28() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' sProp28 = -50 is stored and read back as -50, since nothing between Value and s_num
            ' compares or clamps it.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp29() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp30() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' Within one thread, a get that directly follows a set sees that set's value: sProp31 = 8
	''' followed at once by a read of sProp31 returns 8.
	''' </summary>
	Public Shared Property sProp31() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp32() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp33() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' With one backing field, the fifty static names cannot hold fifty different numbers
            ' at once; setting sProp33 to 1 and sProp34 to 2 leaves both reading 2.
            s_num = value
        End Set
    End Property

    Public Shared Property sProp34() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp35() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property 
	Public Shared Property sProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Passing sProp37 to a ByRef parameter makes VB copy the value in and write it back through
    ''' the setter after the called method returns; if that method sets its parameter to 7, s_num
    ''' becomes 7 only once the call ends.
    ''' </summary>
    Public Shared Property sProp37() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp38() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' A concurrent reader sees either the old or the new Integer, never a mix of the two, because
    ''' each access moves the whole 32-bit value at once.
    ''' </summary>
    Public Shared Property sProp39() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp40() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property 
	
	Public Shared Property sProp41() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A wider value needs converting before it reaches this setter; sProp41 =
            ' CInt(3000000000L) throws OverflowException before the setter runs, because
            ' 3,000,000,000 exceeds the Integer range.
            s_num = value
        End Set
    End Property
    Public Shared Property sProp42() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp43() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Under Option Strict Off a Double is converted with banker's rounding before the setter sees
    ''' it, so sProp44 = 2.5 stores 2 and sProp44 = 3.5 stores 4; under Option Strict On such an
    ''' assignment does not compile.
    ''' </summary>
    Public Shared Property sProp44() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp45() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property 
    ''' <summary>
    ''' Two reads with no write between them always compare equal, since both read the one field;
    ''' sProp46 = iProp01 evaluated on one thread with no intervening write is True.
    ''' </summary>
    Public Shared Property sProp46() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp47() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Shared Property sProp48() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Because each name is its own member, callers can use sProp49 or sProp50 with the same
    ''' run-time result, yet removing either breaks any caller built against that name.
    ''' </summary>
    Public Shared Property sProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Shared Property sProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Readers cannot tell a value that was never set from one set to 0: writing 0 here
            ' puts s_num back in the same state it had before any write.
            s_num = value
        End Set
    End Property 
	
	''' <summary>
	''' These instance properties share storage with the static ones. Every get and set uses the
	''' shared field s_num, so the value is the same on every object and outside any object. Setting
	''' iProp01 on one object changes what iProp01 returns on every other object. It also changes
	''' what every sProp returns. A new object reads the current shared value, not zero.
	''' </summary>
	Public Property iProp01() As Integer
        Get
            ' The getter never touches Me, yet it is an instance member, so a call needs an
            ' object: x.iProp01 with x set to Nothing throws NullReferenceException before the
            ' getter body runs.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' Object initializers go through these setters: New ManyMethodClass06 With {.iProp02 = 3}
    ''' changes s_num to 3 for every caller, not only for the new object.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Initializers run in written order, so New ManyMethodClass06 With {.iProp03 = 3,
            ' .iProp04 = 4} leaves s_num at 4 once the expression completes.
            s_num = value
        End Set
    End Property

    Public Property iProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property 
    ''' <summary>
    ''' The class declares no instance field, so creating a thousand objects adds no storage for
    ''' these properties and every one of them reports the same number.
    ''' </summary>
    Public Property iProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp07() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp08() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Letting the object go out of scope or be collected after x.iProp08 = 10 does not
            ' undo the write, since the value sits in the shared field, not in x.
            s_num = value
        End Set
    End Property

    Public Property iProp09() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp10() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

	''' <summary>
	''' Two different objects cannot be told apart by their iProp11 values, because neither holds a
	''' value of its own; comparing them with no write between the reads gives equal results every
	''' time.
	''' </summary>
	Public Property iProp11() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp12() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp13() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp14() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Value flows straight into s_num as in the static setters; iProp14 = Integer.MaxValue
            ' stores 2147483647, and a later x.iProp14 + 1 in the caller overflows in the caller's
            ' expression, not here.
            s_num = value
        End Set
    End Property

    Public Property iProp15() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' Reading iProp16 inside a method of one object and from outside on another object gives the
	''' same number at the same moment, since both reads reach s_num.
	''' </summary>
	Public Property iProp16() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp17() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp18() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp19() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Concurrent sets through different objects race on the one field just as the static
            ' setters do; separate objects supply no separate storage.
            s_num = value
        End Set
    End Property

    Public Property iProp20() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	Public Property iProp21() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' VB also lets a caller reach the static properties through an instance variable, with a
    ''' compiler warning, and x.sProp22 then returns the same value as x.iProp22.
    ''' </summary>
    Public Property iProp22() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp23() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp24() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp25() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' A negative write such as iProp25 = -7 is stored as is and read back as -7 through
            ' all hundred properties.
            s_num = value
        End Set
    End Property
	
	Public Property iProp26() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp27() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' The getter does no arithmetic, so reading it cannot overflow, whatever number is stored.
    ''' </summary>
    Public Property iProp28() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp29() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp30() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Byte and Short values widen to Integer without loss, so iProp30 = CByte(200) stores
            ' 200 and reads back as 200.
            s_num = value
        End Set
    End Property
	
	Public Property iProp31() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp32() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp33() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp34() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp35() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	''' <summary>
	''' Under Option Strict Off a call through a variable typed as Object is bound late by name, and
	''' it still reaches this getter and reads s_num.
	''' </summary>
	Public Property iProp36() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp37() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp38() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp39() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Passing iProp39 to a ByRef parameter copies in and then copies out through this
            ' setter after the called method returns, which overwrites any value s_num received
            ' from elsewhere during that call.
            s_num = value
        End Set
    End Property

    Public Property iProp40() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	Public Property iProp41() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' A For loop reads its bound once when it starts: For i = 1 To x.iProp42 fixes the upper bound
    ''' even if the loop body later writes s_num.
    ''' </summary>
    Public Property iProp42() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp43() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp44() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' Inside a With block each .iProp45 still calls the getter, so every use reads s_num afresh
    ''' instead of a saved copy.
    ''' </summary>
    Public Property iProp45() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
	
	Public Property iProp46() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    ''' <summary>
    ''' No object data is read, so the same number comes back whether the object was just created or
    ''' has existed for the whole run.
    ''' </summary>
    Public Property iProp47() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property
    Public Property iProp48() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp49() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' This is the last member that writes s_num; the methods below neither read nor write
            ' it, so further down the class nothing touches the shared value.
            s_num = value
        End Set
    End Property 

    ''' <summary>
    ''' Each of these methods builds the text of a fixed sum. It reads and writes no field, so
    ''' calling it never changes s_num or any property value. Calling it any number of times, or in
    ''' any order, gives the same result.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' The operands are fixed, so the sum is known before the call. 123 + 654 = 777. It needs
        ' no parameter and no check for empty or missing input.
        Dim a As Integer = 123
        ' a and b are fresh locals set on every call before use, so no value carries over from an
        ' earlier call or reaches another thread running the same method.
        Dim b As Integer = 654

        ' Integer addition in VB is overflow-checked unless the project turns that off. The
        ' current operands are far from the Integer limit of 2,147,483,647, so this cannot throw.
        ' If either constant is raised so the sum passes that limit, the addition throws an
        ' OverflowException before ToString runs. With the current values, c holds "777".
        Dim c As String = (a + b).ToString()
    End Sub


	''' <summary>
	''' This method is identical to sMethod01 and sums the same two constants to "777". Changing the
	''' constants here but not in its siblings makes the methods differ in result as well as name.
	''' </summary>
	Public Shared Sub sMethod02()
        Dim a As Integer = 123
        Dim b As Integer = 654

        ' The parentheses make the addition happen before ToString; without them ToString would
        ' bind to b alone and the expression would mix an Integer with the string "654".
        Dim c As String = (a + b).ToString()
    End Sub
	
	''' <summary>
	''' Because a and b are both Integer, + adds them; had both been declared String, + would join
	''' them into "123654" instead of giving "777".
	''' </summary>
	Public Shared Sub sMethod03()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub
	Public Shared Sub sMethod04()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod06()
        Dim a As Integer = 123
        Dim b As Integer = 654

        ' The & operator would also give text, but a & b joins the digits into "123654", so it is
        ' + followed by ToString that yields the three characters "777".
        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod07()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod08()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod09()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    Public Shared Sub sMethod10()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub
	
	''' <summary>
	''' Being Shared, sMethod11 is called as ManyMethodClass06.sMethod11() with no object, and
	''' nothing needs to be created or set before the first call.
	''' </summary>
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

        ' Integer.ToString with no format writes the sum in plain decimal; for 777 that is three
        ' digits with no sign, padding or group separator.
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
	''' Swapping the operands gives the same result, 654 + 123 = 777, because Integer addition is
	''' exact within range; only a sum outside that range changes the outcome, by throwing.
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

        ' Changing a to -123 would give 531 and c would hold "531"; negative operands go through
        ' the same addition with no special case.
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

        Dim c As String = (a + b).ToString()
    End Sub
	
	''' <summary>
	''' Concurrent callers each get their own a, b and c, so running sMethod31 from many threads at
	''' once gives "777" in each call.
	''' </summary>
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

        ' If a were declared Long, a + b would be a Long and would still give "777" here, but
        ' overflow would then occur only past 9,223,372,036,854,775,807.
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
	
	''' <summary>
	''' No parameter is taken, so there is nothing to check on entry; a call that passes arguments
	''' does not compile against this signature.
	''' </summary>
	Public Shared Sub sMethod41()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub


	Public Shared Sub sMethod42()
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

        ' Raising a to 2147483000 with b still 654 gives 2147483654, which passes 2147483647 by 7,
        ' so the call would throw before c is assigned.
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
    ''' iMethod01 onward repeat this body as instance members, so a change to the constants here has
    ''' to be made there as well for both groups to keep giving "777".
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

    ''' <summary>
    ''' This is the instance form of the same fixed-sum method. It uses nothing from the object it
    ''' is called on, so the result is "777" on every instance. It also reads no shared state, so it
    ''' does not see or change s_num.
    ''' </summary>
    Public Sub iMethod01()
        ' The body ignores Me, yet an instance call still needs an object: x.iMethod01() with x
        ' set to Nothing throws NullReferenceException before these locals are set.
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub
	
	''' <summary>
	''' Any object, new or long-lived, gives "777", because neither a, b nor their sum depends on
	''' the object or on when the call happens.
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
	Public Sub iMethod05()
        Dim a As Integer = 123
        Dim b As Integer = 654

        ' With 123 and 654 each column adds with no carry, 1 + 6 = 7, 2 + 5 = 7 and 3 + 4 = 7,
        ' which is how c comes to read "777".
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
	
	''' <summary>
	''' Concurrent calls on one shared object do not interfere, as each call has its own a, b and c
	''' and the object itself is never read.
	''' </summary>
	Public Sub iMethod11()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub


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

        ' ToString uses the current culture's number format, but .NET writes digits as 0 to 9 in
        ' every culture and a positive 777 needs no sign, so c is "777" everywhere.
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
	
	Public Sub iMethod21()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub


	''' <summary>
	''' If b were changed to -654, the sum would be -531 and its text would begin with the current
	''' culture's negative sign.
	''' </summary>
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

        ' Replacing + with - would give 123 - 654 = -531, and with * it would give 80442; both
        ' stay well inside the Integer range.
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
	
	''' <summary>
	''' Late-bound calls through an Object variable find this method by name at run time, so
	''' renaming iMethod33 makes such callers fail when they run rather than when they compile.
	''' </summary>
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

        ' Reflection lists each iMethod on its own, so GetMethods on the type returns iMethod38
        ' apart from iMethod37 even though their bodies match.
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
	''' <summary>
	''' Integer + Integer yields Integer in VB, so c is made from a whole number and its text never
	''' has a decimal point.
	''' </summary>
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
    ''' Each call does the same two assignments, one addition and one ToString; calling iMethod50 a
    ''' million times costs a million times one call, with no state building up between calls.
    ''' </summary>
    Public Sub iMethod50()
        Dim a As Integer = 123
        Dim b As Integer = 654

        Dim c As String = (a + b).ToString()
    End Sub

End Class
