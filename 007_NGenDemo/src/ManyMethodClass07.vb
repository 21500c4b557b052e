#Region "ManyMethodClass07"
''' <summary>
''' Holds 100 Integer properties (50 Shared, 50 per instance) and 100 methods (50 Shared, 50 per
''' instance). All 100 properties are backed by the single Shared field s_num, so the class stores
''' one Integer in total, not one per property or per instance.
''' </summary>
Public Class ManyMethodClass07

#Region "Property"

    ' Field
    Private Shared s_num As Integer


    ''' <summary>
    ''' Takes no arguments and sets nothing. Every instance is interchangeable, because no member
    ''' keeps per-instance data. Creating an instance never resets s_num.
    ''' </summary>
    Public Sub New()
        ' Nothing
    End Sub


    ''' <summary>
    ''' Shared properties sProp01 to sProp50 have identical bodies, and only the name differs.
    ''' Removing or renaming one changes how many members the class offers, but not what any other
    ''' property returns.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' Returns 0 until some setter has run, because that is the default of a Shared Integer
            ' field. After that it returns whatever the most recent write through any of the 100
            ' properties stored.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Stores any Integer as given, including zero and negatives, with no range check. The
            ' write replaces the value seen through all 100 properties at once, so the last setter
            ' called under any name decides what every getter returns. Calls from several threads
            ' all write this one field, and nothing here orders them.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Same backing field as sProp01. After sProp01 = 5, sProp02 returns 5, and a later sProp02 = 7
    ''' makes sProp01 return 7 as well.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' The getter only reads, so calling it any number of times never changes what the next
            ' read returns. Two reads with no write anywhere between them give the same number.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Assigning the value s_num already holds is not skipped or detected. The field is
            ' overwritten with the same number, and no code here reacts to a change.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sProp03 through sProp49 repeat the sProp01 pattern with no notes of their own. Any of them
    ''' may stand in for another, since each reads and writes the one Shared field.
    ''' </summary>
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
            ' Worked sequence: sProp04 = 10, then sProp30 = -3, then reading sProp04 returns -3,
            ' not 10, because the second write replaced the only stored value.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Integer.MinValue (-2,147,483,648) and Integer.MaxValue (2,147,483,647) are stored
            ' unchanged. The assignment does no arithmetic, so it cannot overflow whatever value
            ' arrives.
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
            ' A read-modify-write done by a caller, such as sProp08 = sProp08 + 1, runs as a
            ' separate get and set. Two threads doing it at once can both read 4 and both store 5,
            ' losing one increment.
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
            ' The getter has no check for a value that was never set. A 0 left from startup and a
            ' 0 stored on purpose by a setter look the same to a caller.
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
            ' ByVal on an Integer hands the setter its own copy, so the caller's variable is not
            ' linked to s_num. Changing that variable later leaves the stored value as it was.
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
            ' With no write in between, reading sProp19 and any other property gives equal
            ' numbers. A test can use this to confirm that the properties read one field.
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

    Public Shared Property sProp23() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' The value written here outlives every instance. It stays in s_num after all
            ' ManyMethodClass07 objects are gone, and a new instance reads it back.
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
            ' No event or callback fires on a write. Code that kept an earlier read holds the old
            ' number until it reads one of the properties again.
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
            ' Getter and setter take no lock. A read on one thread may run just before or after a
            ' write on another and see either the old or the new value, never a mix, because an
            ' aligned 32-bit Integer read is atomic in .NET.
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
            ' Worked sequence across the two blocks: sProp40 = 12, then any instance's iProp40
            ' returns 12. After that, New ManyMethodClass07().iProp01 = 0 makes sProp40 return 0.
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
            ' The getter returns the field directly and keeps no copy of its own, so a write made
            ' through iProp46 on any instance shows here on the next read.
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

    ''' <summary>
    ''' Last of the Shared properties. Its setter changes what the instance properties below return
    ''' as well, since both blocks share s_num.
    ''' </summary>
    Public Shared Property sProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property


    ''' <summary>
    ''' Instance properties iProp01 to iProp50 mirror the Shared ones. They need an instance to be
    ''' called, but they reach the same single value.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' Reads the same Shared field as the Shared properties. An instance adds no state, so
            ' two instances never report different values.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Writes the Shared field, not instance state. After a.iProp01 = 9 on one instance,
            ' b.iProp01 on any other instance returns 9, and so do sProp01 and every other
            ' property. Backing the instance properties with their own field would break this link
            ' for them alone.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Same field again. After x.iProp01 = 9, y.iProp02 on another instance y returns 9, and so
    ''' does sProp02.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            ' This getter is reached through an instance reference. If that reference is Nothing,
            ' the call raises NullReferenceException before the getter runs, even though the body
            ' never uses Me.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' With two separate instances a and b, a.iProp02 = 3 then b.iProp02 = 8 leaves
            ' a.iProp02 returning 8. An instance cannot keep its own copy through these setters.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp03 to iProp49 repeat iProp01 without notes of their own. Each is an instance property
    ''' over the Shared field, so the instance used to call it does not affect the result.
    ''' </summary>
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
            ' An instance created after a write still sees that write. New
            ' ManyMethodClass07().iProp05 after sProp05 = 21 returns 21.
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
            ' One assignment here updates all 100 properties at once. Code that sets iProp08 to 4
            ' and then iProp09 to 6 ends with both returning 6.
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
            ' Copying an instance reference adds no new state either. A variable x, a second
            ' variable pointing at x, and a separate New object all read the same s_num.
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
            ' Writing through an instance property in a loop over many instances keeps only the
            ' last value written. Setting 1, 2 and 3 on three instances ends with all of them
            ' returning 3.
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
            ' The instance getter and sProp19 differ only in how they are called. Both bodies read
            ' the same field, so they return the same number at the same moment.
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
            ' The setter itself only assigns, but a caller computing Value can fail first. iProp23
            ' + 1 at 2,147,483,647 raises OverflowException under VB's default checking before the
            ' setter is reached.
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
            ' Negative values pass straight through. iProp28 = -50 makes every property, Shared or
            ' instance, return -50, and no clamp or absolute value is applied.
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
            ' The getter neither resets nor consumes the value, so repeated reads keep returning
            ' it until the next write through any property.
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
            s_num = Value
        End Set
    End Property

    Public Property iProp38() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' These values cannot tell instances apart. Two distinct objects read with no write
            ' between them report the same number here.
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
            ' Value is stored as given and the previous value is ignored. The setter does not add
            ' to what was there, so a count has to be read by the caller first and then written
            ' back.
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

    ''' <summary>
    ''' Last of the instance properties. Like the rest, it shares s_num with sProp01 to sProp50, so
    ''' its value cannot be set apart from theirs.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' This setter is the last writer of s_num in the class. Below this point the methods
            ' use only local variables and never touch the field.
            s_num = Value
        End Set
    End Property

#End Region

#Region "Method"

    ''' <summary>
    ''' Computes a fixed sum from two locals. It takes no parameter and never reads or writes s_num,
    ''' so calling it leaves every property value as it was.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' The operands are fixed, so every call does the same work and gets the same result,
        ' whatever ran before.
        Dim first As Integer = 123
        ' first and second are method locals, not fields. Calls from several threads each get
        ' their own pair, unlike the properties, which all share s_num.
        Dim second As Integer = 654
        ' 123 + 654 = 777, so ToString gives "777". The sum is far below Integer.MaxValue
        ' (2,147,483,647), so it cannot overflow. With VB's default overflow checking, values
        ' whose sum passed that limit would raise OverflowException instead of wrapping.
        Dim text As String = (first + second).ToString
    End Sub

    ''' <summary>
    ''' Same body as sMethod01. Here too, text ends as "777" and s_num is left untouched.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' Renaming first or second here affects only sMethod02. Each method declares its own
        ' copies, so an edit in one body never changes another.
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' The parentheses make the addition run first, so ToString converts the Integer 777.
        ' Without them, ToString would bind to second alone and + would then combine an Integer
        ' with a String.
        Dim text As String = (first + second).ToString
    End Sub

    ''' <summary>
    ''' sMethod03 to sMethod50 copy sMethod01 with no notes. Each takes no arguments, so there is no
    ''' null, empty or out-of-range input for them to handle.
    ''' </summary>
    Public Shared Sub sMethod03()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod04()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Integer.ToString with no format uses the general format, which puts no group separators
        ' into a number. The positive sum therefore becomes 777 in every culture.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod05()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod06()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' A Sub returns no value, so the caller gets nothing back from this call. The text exists
        ' only while the call runs.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod07()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod08()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod09()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod10()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Called by the type name, ManyMethodClass07.sMethod10() needs no instance. It runs
        ' without New, before any object of the class exists.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod11()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod12()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod13()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod14()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' The order in which the methods run makes no difference, since none reads what another
        ' wrote. Running sMethod14 then sMethod13 leaves the same state as the reverse.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod15()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod16()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod17()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod18()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod19()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Worked value again: first holds 123 and second 654. The sum 777 has three digits, so
        ' text has length 3.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod20()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod21()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod22()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod23()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod24()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod25()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' With these fixed values the steps cannot raise an exception. The addition stays in range
        ' and ToString on an Integer does not fail, so the Sub returns normally.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod26()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod27()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod28()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod29()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod30()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod31()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' No Shared state is touched, so calls to these Shared methods on several threads do not
        ' affect one another, unlike writes through the property setters.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod32()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod33()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod34()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod35()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod36()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod37()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod38()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod39()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod40()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod41()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod42()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Integer arithmetic here is exact: 123 + 654 yields 777 with no rounding. A sum in Single
        ' or Double can lose digits when the operands are large.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod43()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod44()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod45()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod46()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod47()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod48()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' The method does not depend on s_num being 0 or set. It can run before any instance
        ' exists and before any property is written.
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod49()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Shared Sub sMethod50()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Last Shared method. The instance methods that follow repeat this body, so the same 777
        ' text results whether the call is Shared or on an instance.
        Dim text As String = (first + second).ToString
    End Sub


    ''' <summary>
    ''' Instance methods iMethod01 to iMethod50 run the same body as the Shared methods. They use no
    ''' instance state, so the result is the same on any instance.
    ''' </summary>
    Public Sub iMethod01()
        ' Locals are created on each call even in an instance method. Nothing is stored on Me, so
        ' two instances calling iMethod01 at once do not share first or second.
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Same worked value: 123 + 654 = 777, so text holds "777" on every call.
        Dim text As String = (first + second).ToString
    End Sub

    ''' <summary>
    ''' Calling through a reference that is Nothing raises NullReferenceException before the body
    ''' starts, even though the body never uses Me. The Shared versions called by type name have no
    ''' such precondition.
    ''' </summary>
    Public Sub iMethod02()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod03()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' The text does not depend on the instance or on s_num. After sProp01 = 500, iMethod03
        ' still builds 777 from its own locals.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod04()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod05()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod06()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod07()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    ''' <summary>
    ''' iMethod08 and its neighbours may be called in any order and any number of times. None leaves
    ''' a trace on the instance or the Shared field for a later call to see.
    ''' </summary>
    Public Sub iMethod08()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod09()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod10()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod11()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod12()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod13()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Because no field is read, a freshly constructed instance and one used for many property
        ' writes do identical work here.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod14()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod15()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod16()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod17()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod18()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod19()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' In VB, ToString with no argument can be written without parentheses. The call still runs
        ' on the Integer sum and gives a three-character string for 777.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod20()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod21()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod22()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod23()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod24()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod25()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Overflow is possible only if first and second were changed to values whose sum passes
        ' 2,147,483,647 or falls below -2,147,483,648. The lower bound counts as much as the upper
        ' one.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod26()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod27()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod28()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod29()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod30()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod31()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' The body refers to nothing on the instance, so the same statements in a Shared method
        ' would produce the same text.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod32()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod33()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod34()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod35()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod36()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod37()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Each call runs the full body again. No result from an earlier call is kept, so the work
        ' is repeated every time.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod38()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod39()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod40()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod41()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod42()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod43()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' first is 123 and second is 654 on every entry. No parameter or field can change them, so
        ' a call needs no setup beforehand.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod44()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod45()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod46()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod47()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod48()
        Dim first As Integer = 123
        Dim second As Integer = 654
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod49()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Any instance serves. iMethod49 on an object whose properties were last set to -1 builds
        ' the same 777 as on a fresh object.
        Dim text As String = (first + second).ToString
    End Sub

    Public Sub iMethod50()
        Dim first As Integer = 123
        Dim second As Integer = 654
        ' Last statement of the class. When the Sub ends, first, second and text go out of scope
        ' together, and s_num keeps whatever value the properties last stored.
        Dim text As String = (first + second).ToString
    End Sub

#End Region

End Class
#End Region
