''' <summary>
''' Every property in this class, shared or instance, reads and writes the one shared field below,
''' so the class holds a single Integer no matter how many instances exist. Every method computes
''' the same sum and keeps the resulting string only in a local. The members are interchangeable, so
''' adding, removing or merging any of them changes only how much code the class holds, not what it
''' does.
''' </summary>
Public Class ManyMethodClass12

    ''' <summary>
    ''' The single backing store for all 100 properties. As a Shared field it starts at 0 before any
    ''' setter runs, so every getter returns 0 until some property is assigned. A value written
    ''' through any property, such as sProp07 = 5, is then read back by all of them, including
    ''' iProp31 on any instance.
    ''' </summary>
    Private Shared s_num As Integer

    ''' <summary>
    ''' sProp01 through sProp50 have identical bodies and are aliases of one another. Setting one
    ''' changes what all the others return, so none of them can be given its own meaning without
    ''' first giving it its own field.
    ''' </summary>
    Public Shared Property sProp01() As Integer
        Get
            ' Returns the shared value as it stands and has no side effects, so calling a getter
            ' any number of times never changes state.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Any Integer from -2147483648 to 2147483647 is stored as given, without a range check
            ' or clamp. Setting the same value twice leaves the state unchanged.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Being Shared, this is read and written through the class name, as ManyMethodClass12.sProp02,
    ''' with no object required. After ManyMethodClass12.sProp01 = 42, reading sProp02 gives 42,
    ''' because both bodies reach the same field.
    ''' </summary>
    Public Shared Property sProp02() As Integer
        Get
            ' The getter hands back a copy of the Integer. A caller that changes the returned
            ' number changes only its own variable, and the stored value moves only when some
            ' setter runs.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Each setter replaces the whole value rather than combining with it. Across any
            ' sequence of writes to any of the properties, only the most recent one decides what
            ' every getter reports.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' An expression that reads and writes this property in one statement, such as sProp03 =
    ''' sProp03 + 1, goes through the getter first and the setter second. Starting at 41, it stores
    ''' 42.
    ''' </summary>
    Public Shared Property sProp03() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' A compound assignment like sProp04 += 1 is evaluated in the caller before the setter is
    ''' called. With 2147483647 already stored, it throws OverflowException under VB's default
    ''' integer overflow checking, and s_num keeps 2147483647.
    ''' </summary>
    Public Shared Property sProp04() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Negative numbers pass through unchanged as well: after sProp04 = -5, every property,
            ' shared or instance, reads -5.
            s_num = Value
        End Set
    End Property

    Public Shared Property sProp05() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Copying one alias into another, as in sProp06 = sProp07, reads a number and then stores that
    ''' same number, so it never alters the shared value.
    ''' </summary>
    Public Shared Property sProp06() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Mixing aliases in arithmetic counts the one stored value more than once. With 10 stored,
    ''' sProp07 = sProp08 + sProp09 stores 20, because both operands read the same 10.
    ''' </summary>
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
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Nothing in the class sets the field back to 0. Once any setter has run, the value remains
    ''' for as long as the type stays loaded, across all later reads and instance creations.
    ''' </summary>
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

    ''' <summary>
    ''' The order of writes matters across names. After sProp11 = 3 followed by sProp12 = 4, sProp11
    ''' reads 4, because the second statement overwrote what the first one stored.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' The empty parentheses declare a property that takes no index argument, so each access names
    ''' it alone, as in x = sProp15 or sProp15 = x.
    ''' </summary>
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

    ''' <summary>
    ''' Reading this from a Shared context, such as another Shared method or a module, needs no
    ''' instance. iProp20 further down gives the same number but must be called on an object.
    ''' </summary>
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

    ''' <summary>
    ''' Integer arithmetic on the stored value is done in the caller, not here. With 1073741824
    ''' stored, sProp25 = sProp25 * 2 needs 2147483648, which does not fit an Integer, so the
    ''' multiplication throws OverflowException before this setter receives anything.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' Used as a loop bound, as in For i = 1 To sProp31, the getter is read once when the loop
    ''' starts. Changing the property inside the loop body does not change how many times the loop
    ''' runs.
    ''' </summary>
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

    ''' <summary>
    ''' Passing this property ByRef to a method that changes its parameter writes the changed number
    ''' back through this setter when that method returns, because VB copies a property argument in
    ''' and out.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' A Shared property can also be read from the Shared methods of this class, but none of
    ''' sMethod01 to sMethod50 does so. That is why their result never depends on what was set here.
    ''' </summary>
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

    ''' <summary>
    ''' After sProp47 = Integer.MinValue, every property returns -2147483648. Negating it in caller
    ''' code, as -sProp47, throws OverflowException under default checks, since 2147483648 does not
    ''' fit an Integer.
    ''' </summary>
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
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' iProp01 through iProp50 are instance properties, yet they touch no instance state. Two
    ''' separate ManyMethodClass12 objects therefore always report the same value, and a set on one
    ''' is seen by both, by every other instance and by the sProp properties. A caller needs an
    ''' instance to reach these only because of how they are declared, not because of what they
    ''' read.
    ''' </summary>
    Public Property iProp01() As Integer
        Get
            ' The getter ignores which object it was called on. New ManyMethodClass12().iProp01
            ' returns whatever the last setter anywhere stored, even on an object created after
            ' that write.
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' Writing here overwrites the value seen through all 50 shared properties too, not
            ' just this object's view of it.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' As an instance member, this must be reached through an object reference. Calling it on a
    ''' variable that holds Nothing throws NullReferenceException, because VB checks the reference
    ''' before an instance call, even though the body never reads Me.
    ''' </summary>
    Public Property iProp02() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' An object initializer such as New ManyMethodClass12 With {.iProp02 = 8} runs this
            ' setter right after construction. It changes the value seen by objects that already
            ' existed as well, not only by the new one.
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

    ''' <summary>
    ''' Copying the reference or creating a fresh instance gives a view of the same single field, so
    ''' no per-object snapshot of this number ever exists.
    ''' </summary>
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
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' A compound assignment on an instance, obj.iProp12 += 5 with 10 stored, reads 10 through the
    ''' getter and stores 15 through the setter. The 15 is then what sProp12 reports as well.
    ''' </summary>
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

    ''' <summary>
    ''' Comparing two objects by these properties tells nothing about them. a.iProp16 = b.iProp16 is
    ''' True for every pair of instances, since both sides read the same field.
    ''' </summary>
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

    ''' <summary>
    ''' Passing an instance to another method and setting iProp22 there changes the number the
    ''' caller sees too, even when the object was passed ByVal, because the number lives in the
    ''' shared field rather than in the object.
    ''' </summary>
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

    ''' <summary>
    ''' Because a.iProp31 and b.iProp31 are one value, setting iProp31 on one object to mark it
    ''' leaves that object indistinguishable from an unmarked one afterwards.
    ''' </summary>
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

    ''' <summary>
    ''' Since none of the instance properties depends on the object, one instance created once
    ''' serves all fifty of them. Making more instances adds objects but no further storage for this
    ''' number.
    ''' </summary>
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

    ''' <summary>
    ''' This is the last accessor of the shared field. From here on the class declares only methods,
    ''' and none of them reads or writes s_num, so the properties are the only way the number
    ''' changes.
    ''' </summary>
    Public Property iProp50() As Integer
        Get
            Return s_num
        End Get
        Set(ByVal Value As Integer)
            ' After iProp50 = 0, all 100 properties read 0 again, which is the same reading they
            ' give before any write.
            s_num = Value
        End Set
    End Property

    ''' <summary>
    ''' sMethod01 through sMethod50 share one body. Each takes no input, reads no field and writes
    ''' none, so its outcome is always the same and it can be called in any order, any number of
    ''' times and from any thread without affecting the others or the properties.
    ''' </summary>
    Public Shared Sub sMethod01()
        ' n and m are ordinary locals rather than constants, so the sum below is computed each
        ' time the method runs instead of being folded into a literal at build time.
        Dim n As Integer = 123
        Dim m As Integer = 654
        ' With the values as written, 123 + 654 = 777, and ToString produces the three characters
        ' "777". A positive Integer formatted with no format string has no group separator or
        ' sign, so the current culture does not change this text.
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' Calling this through an instance variable compiles only with a warning that the qualifying
    ''' expression will not be evaluated. So obj.sMethod02() with obj set to Nothing does not throw,
    ''' while iMethod02 called the same way does.
    ''' </summary>
    Public Shared Sub sMethod02()
        ' The literal 123 is already an Integer, so the declaration needs no type suffix or
        ' conversion.
        Dim n As Integer = 123
        Dim m As Integer = 654
        ' The parentheses make the addition happen first, so ToString applies to the 777. Without
        ' them ToString would bind to m alone, producing "654", and the + would mix an Integer
        ' with a String, which Option Strict On rejects.
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod03()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod04()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod05()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod06()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod07()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod08()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod09()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' As a Sub, this returns nothing to the caller. The "777" built below goes out of scope when
    ''' the method ends, so no value reaches the code that called it.
    ''' </summary>
    Public Shared Sub sMethod10()
        Dim n As Integer = 123
        Dim m As Integer = 654
        ' Nothing in the class caches the text between calls. Calling sMethod10 twice repeats both
        ' the addition and the formatting.
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod11()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod12()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod13()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod14()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod15()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod16()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod17()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod18()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod19()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod20()
        ' A local's Dim must come before its first use, because VB reports a local used before its
        ' declaration as an error. So n and m have to stay above the line that adds them.
        Dim n As Integer = 123
        Dim m As Integer = 654
        ' Changing n or m so the sum leaves the Integer range makes this line throw. With n =
        ' 2147483647 and m = 1, the addition raises OverflowException under VB's default checking
        ' instead of producing a string.
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod21()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod22()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod23()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod24()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod25()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod26()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod27()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod28()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod29()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' Each call gets its own n, m and nm on entry. A recursive call, or one made while another is
    ''' running, starts again from 123 and 654 rather than from any earlier call's values.
    ''' </summary>
    Public Shared Sub sMethod30()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod31()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod32()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod33()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod34()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod35()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod36()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod37()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod38()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod39()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' Swapping the values of n and m would not change the result, since Integer addition is
    ''' commutative: 654 + 123 also gives 777 and "777".
    ''' </summary>
    Public Shared Sub sMethod40()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod41()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod42()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod43()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod44()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod45()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod46()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod47()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod48()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Shared Sub sMethod49()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' This ends the group that needs no instance. The fifty methods that follow repeat this body
    ''' but can only be called on an object.
    ''' </summary>
    Public Shared Sub sMethod50()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' iMethod01 through iMethod50 repeat the shared methods' body exactly, with the same 123 + 654
    ''' = 777 giving "777". They use neither Me nor the shared field. Calling one on any instance,
    ''' or calling one repeatedly, gives the same outcome as calling any sMethod.
    ''' </summary>
    Public Sub iMethod01()
        ' Me is never touched, so the body behaves the same on every object. The only difference
        ' from sMethod01 is at the call site, which here needs an object.
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' Calling these methods leaves the properties unchanged. With sProp01 = 5 before
    ''' obj.iMethod02(), every property still reads 5 afterwards.
    ''' </summary>
    Public Sub iMethod02()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod03()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod04()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod05()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod06()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod07()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod08()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod09()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' obj.iMethod10() on a variable holding Nothing throws NullReferenceException at the call,
    ''' before n is ever assigned, even though nothing inside would read the object.
    ''' </summary>
    Public Sub iMethod10()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod11()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod12()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod13()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod14()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod15()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod16()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod17()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod18()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod19()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' The class is not NotInheritable and these Subs are not Overridable. A derived class can only
    ''' shadow iMethod20, and a call made through a ManyMethodClass12 variable still runs this body.
    ''' </summary>
    Public Sub iMethod20()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod21()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod22()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod23()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod24()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod25()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod26()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod27()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod28()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod29()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod30()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' Inside an instance method n, m and nm are still locals, not fields. Two objects running
    ''' iMethod31 at the same time each work on their own copies.
    ''' </summary>
    Public Sub iMethod31()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod32()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod33()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod34()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod35()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod36()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod37()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod38()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod39()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    ''' <summary>
    ''' With n = 123 and m = 654, the sum 777 is far below Integer.MaxValue, so this addition never
    ''' overflows as written.
    ''' </summary>
    Public Sub iMethod40()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod41()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod42()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod43()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod44()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod45()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod46()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod47()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod48()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod49()
        Dim n As Integer = 123
        Dim m As Integer = 654
        Dim nm As String = (n + m).ToString
    End Sub

    Public Sub iMethod50()
        Dim n As Integer = 123
        Dim m As Integer = 654
        ' The "777" built here is the last value the class computes. It is dropped when iMethod50
        ' returns, and no property or field ever receives it.
        Dim nm As String = (n + m).ToString
    End Sub

End Class
