''' <summary>
''' The class is a large sample, with one hundred properties and one hundred methods. All properties
''' share one field and all methods compute the same string. Members therefore behave alike and
''' differ only in name and in being Shared or instance. Instances carry no fields of their own.
''' </summary>
Public Class ManyMethodClass01

#Region "sProp"

    ''' <summary>
    ''' This is the only field in the class, and all one hundred properties read and write it. Being
    ''' Shared, it has one copy per application domain and starts at 0. Reads and writes are plain
    ''' assignments with no lock, so with several threads the value is whatever was assigned last.
    ''' </summary>
    Shared s_num As Integer
    ''' <summary>
    ''' sProp01 through sProp50 are fifty names for one value. After sProp07 = 5, sProp01, sProp50
    ''' and every iProp on every instance return 5.
    ''' </summary>
    Public Shared Property sProp01 As Integer
        Get
            ' This returns 0 until some property in the class has been set, because s_num is never
            ' given a starting value.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' Any Integer is stored as given, including zero and negatives, with no range check.
            ' The write replaces whatever any other property stored before it.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    ''' <summary>
    ''' This has the same accessors as sProp01. A write here or through any sibling changes what all
    ''' of them return.
    ''' </summary>
    Public Shared Property sProp02 As Integer
        Get
            ' The getter has no side effect, so calling it any number of times between writes
            ' returns the same value; a read never resets or advances s_num.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' Writing the value already held leaves s_num as it was, so sProp02 = sProp02 changes
            ' nothing that any sibling returns.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    ''' <summary>
    ''' Visual Basic also lets a Shared property be reached through an instance variable, with a
    ''' warning; obj.sProp03 still reads the one s_num and nothing held by obj.
    ''' </summary>
    Public Shared Property sProp03 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' A compound update such as sProp03 += 1 calls the getter and then this setter. With
            ' s_num at 4 the getter yields 4 and the setter stores 5.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    ''' <summary>
    ''' A swap between two of these properties can never change anything. With s_num at 8, temp =
    ''' sProp04 gives 8, sProp04 = sProp05 stores 8, and sProp05 = temp stores 8 again.
    ''' </summary>
    Public Shared Property sProp04 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' A 32-bit Integer field write is atomic under the CLR, so a reader on another thread
            ' sees either the old or the new value, never a mix of the two.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp05 As Integer
        Get
            ' The getter returns the field directly and keeps no copy of it, so a value set
            ' through iProp12 on any instance shows up on the next read here in the same thread.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' Updates can be lost between threads. With s_num at 4, one thread runs sProp05 += 1
            ' and reads 4. If another thread sets sProp06 = 10 before this write, the stored
            ' result is 5 and the 10 is gone.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp06 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' No setter validates its input. Any rule on allowed values would have to go into each
            ' of the hundred setters, because each one writes s_num itself.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp07 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' With s_num at Integer.MaxValue (2,147,483,647), sProp07 += 1 throws
            ' OverflowException in the addition under the default checked arithmetic. This setter
            ' is never reached and s_num keeps its value.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp08 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp09 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp10 As Integer
        Get
            ' Two reads in one expression can disagree if another thread writes between them. A
            ' comparison such as sProp10 = sProp11 is certain to be True only when no write falls
            ' between the two getter calls.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp11 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp12 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter does no arithmetic, so even the extremes are stored unchanged. After
            ' sProp12 = Integer.MinValue (-2,147,483,648), sProp30 and every iProp30 return
            ' exactly that value.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp13 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp14 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp15 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp16 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp17 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp18 As Integer
        Get
            ' Calling ManyMethodClass01.sProp18 needs no instance, so it works before any object
            ' of the class has been created.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp19 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp20 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' Every setter writes the same field, so the order of writes decides the outcome.
            ' sProp22 = 1 followed by obj.iProp22 = 2 leaves 2, and the reverse order leaves 1.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp21 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp22 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp23 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp24 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' On one thread, a read right after a write returns what was written. sProp24 = 42
            ' followed by iProp24 on any instance gives 42, unless another thread writes in
            ' between.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp25 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp26 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp27 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp28 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp29 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp30 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp31 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp32 As Integer
        Get
            ' s_num has no access modifier, which makes it Private in a Visual Basic class. Code
            ' outside the class can change it only through these properties.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp33 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp34 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp35 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp36 As Integer
        Get
            ' Each getter costs one property call and one field load; the getters share no other
            ' work and call no other member.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp37 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp38 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' value is passed ByVal and Integer is a value type, so later changes to the caller's
            ' variable do not reach s_num. With n = 6, sProp38 = n, then n = 7, sProp38 still
            ' returns 6.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp39 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp40 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp41 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp42 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp43 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp44 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter raises no event and sends no notification, so code that shows one of
            ' these properties is not told when a write through another property changes it.
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp45 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp46 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp47 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp48 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    Public Shared Property sProp49 As Integer
        Get
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


    ''' <summary>
    ''' This is the last of the shared group. Adding or removing a property here changes the member
    ''' count but not the stored value, which stays the single s_num.
    ''' </summary>
    Public Shared Property sProp50 As Integer
        Get
            ' The getter of the last shared property works exactly like the first. sProp50 can
            ' return a different value from its siblings only if this line reads some other field.
            Return ManyMethodClass01.s_num
        End Get
        Set(ByVal value As Integer)
            ManyMethodClass01.s_num = value
        End Set
    End Property


#End Region

#Region "iProp"

    ''' <summary>
    ''' iProp01 through iProp50 are instance properties, but none of them keeps a value per object.
    ''' Each reads and writes the same shared s_num as the sProp group.
    ''' </summary>
    Public Property iProp01 As Integer
        Get
            ' Unqualified s_num is the same shared field that the sProp accessors reach as
            ' ManyMethodClass01.s_num.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting iProp01 on one instance replaces the value that every other instance and
            ' every sProp reads next. With a = New ManyMethodClass01 and b = New
            ' ManyMethodClass01, a.iProp01 = 9 makes b.iProp40 and sProp03 both return 9.
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' This is the same shared storage as iProp01. Reading iProp02 right after setting iProp01
    ''' returns the value just set.
    ''' </summary>
    Public Property iProp02 As Integer
        Get
            ' Calling any iProp through a variable that holds Nothing throws
            ' NullReferenceException. This happens even though the getter only reads the shared
            ' field, because an instance member call needs an object.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting iProp02 has the same effect as setting sProp02; the instance used for the
            ' call plays no part in the result.
            s_num = value
        End Set
    End Property

    Public Property iProp03 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Two objects always report the same property values. a.iProp03 = b.iProp03 is True
            ' for any a and b as long as no thread writes between the two reads.
            s_num = value
        End Set
    End Property

    Public Property iProp04 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp05 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp06 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp07 As Integer
        Get
            ' An object initializer such as New ManyMethodClass01 With {.iProp07 = 3} sets the
            ' shared s_num to 3, and so changes the value of every object that already exists.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp08 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp09 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp10 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp11 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp12 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp13 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp14 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Setting a property per object does not give each object its own value. Looping over
            ' 1,000 instances and assigning iProp14 the values 1 to 1000 in turn leaves every one
            ' of them reporting 1000.
            s_num = value
        End Set
    End Property

    Public Property iProp15 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp16 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp17 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp18 As Integer
        Get
            ' Collecting every instance does not reset the value; s_num keeps its last assignment
            ' for the life of the application domain.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp19 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp20 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp21 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp22 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp23 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The setter stores the value as given, so iProp23 = 0 puts every property back to the
            ' same 0 they return before any write.
            s_num = value
        End Set
    End Property

    Public Property iProp24 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp25 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp26 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp27 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp28 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Instance and shared accessors interleave freely. a.iProp28 = 5 followed by sProp01 =
            ' 6 leaves a.iProp28 returning 6.
            s_num = value
        End Set
    End Property

    Public Property iProp29 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp30 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp31 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp32 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp33 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' Neither accessor takes a lock, so a read on one thread can overlap a write on
            ' another; the read returns the value from just before or just after the write.
            s_num = value
        End Set
    End Property

    Public Property iProp34 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp35 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp36 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp37 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp38 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp39 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp40 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp41 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp42 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp43 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp44 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp45 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp46 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp47 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp48 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    Public Property iProp49 As Integer
        Get
            Return s_num
        End Get
        Set(ByVal value As Integer)
            s_num = value
        End Set
    End Property

    ''' <summary>
    ''' This is the last of the instance group. Like the other iProp members it has no backing field
    ''' of its own, so a new instance reports the current shared value rather than 0.
    ''' </summary>
    Public Property iProp50 As Integer
        Get
            ' Instances created and written on several threads still all write the single s_num,
            ' so the last assignment decides what every instance reads.
            Return s_num
        End Get
        Set(ByVal value As Integer)
            ' The shared group's range applies here too: every value from -2,147,483,648 to
            ' 2,147,483,647 is stored without change.
            s_num = value
        End Set
    End Property

#End Region




#Region "sMethod"

    ''' <summary>
    ''' Each sMethod takes no arguments, returns nothing and touches no field. Calls leave s_num
    ''' unchanged and may be made in any order, any number of times.
    ''' </summary>
    Public Shared Sub sMethod01()

        ' 123 + 654 = 777, far inside the Integer range. If these constants are changed so the sum
        ' passes Integer.MaxValue (2,147,483,647), Visual Basic's default overflow checking throws
        ' OverflowException at the addition.
        Dim x As Integer = 123
        ' x and y are locals created fresh on each call, so calls on several threads, or nested
        ' calls, each get their own 123 and 654.
        Dim y As Integer = 654

        ' Integer.ToString uses the general format, which adds no group separator, so z becomes
        ' "777".
        Dim z As String = (x + y).ToString
    End Sub

    ''' <summary>
    ''' Calling sMethod02 needs no instance and no earlier property write; the result is the same
    ''' whether s_num is 0 or any other value.
    ''' </summary>
    Public Shared Sub sMethod02()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' x + y is Integer arithmetic that yields 777 before ToString runs. The string is built
        ' from that sum, not by joining the digits of x and y, so the result is "777" and not
        ' "123654".
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod03()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Visual Basic lets a parameterless method be called without parentheses, so writing
        ' ToString() instead would give the same result.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod04()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Integer.ToString formats with the current culture. 777 has no sign, so the result has
        ' three characters under any culture, but a negative sum would carry that culture's
        ' negative sign.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod05()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Worked overflow: if y were 2,147,483,525, then 123 + 2,147,483,525 = 2,147,483,648, one
        ' past Integer.MaxValue. The addition would throw OverflowException before ToString runs.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod06()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' z is a local String that goes out of scope when the Sub returns. The method hands
        ' nothing back to its caller and has no return value to check.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod07()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod08()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod09()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' The method reads no field, so calling it before or after any property write produces the
        ' same z; its order relative to the properties does not matter.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod10()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod11()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod12()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod13()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Declaring x and y As Long would raise the overflow limit to Long.MaxValue,
        ' 9,223,372,036,854,775,807, and ToString of 777 would still give "777".
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod14()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod15()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod16()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod17()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod18()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod19()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod20()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod21()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod22()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod23()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Compare results of separate calls with = or String.Equals. The runtime gives no promise
        ' that two calls return the same String object, only equal text.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod24()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod25()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod26()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod27()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod28()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod29()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' The sum may also be negative. With y at -654, 123 + (-654) = -531, which formats as
        ' "-531" under a culture whose negative sign is the hyphen-minus.
        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod30()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod31()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod32()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod33()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod34()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod35()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod36()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod37()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod38()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod39()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod40()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod41()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod42()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod43()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod44()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod45()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod46()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod47()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod48()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod49()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Shared Sub sMethod50()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Being Shared, sMethod50 is called as ManyMethodClass01.sMethod50() with no object, and
        ' like the other shared methods it touches no instance.
        Dim z As String = (x + y).ToString
    End Sub

#End Region

#Region "iMethod"

    ''' <summary>
    ''' These are the instance counterparts of the sMethod group, with identical bodies and no use
    ''' of instance members. Every object, new or old, gets the same result, and no call changes
    ''' s_num.
    ''' </summary>
    Public Sub iMethod01()

        ' iMethod01 is an instance method, but its body reads nothing through Me, so neither the
        ' object's state nor s_num has any effect on x, y or z.
        Dim x As Integer = 123
        Dim y As Integer = 654

        ' This is the same computation as the shared methods. z holds "777", and the sum cannot
        ' overflow while the constants stay as they are.
        Dim z As String = (x + y).ToString
    End Sub

    ''' <summary>
    ''' Calling iMethod02 through a Nothing reference throws NullReferenceException before the body
    ''' runs, even though the body uses no instance member.
    ''' </summary>
    Public Sub iMethod02()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Trace: 123 + 654 adds column by column with no carry, giving hundreds 1+6 = 7, tens 2+5
        ' = 7 and ones 3+4 = 7, so ToString yields "777".
        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod03()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod04()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod05()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod06()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod07()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod08()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Instance and shared calls can run in any order. sMethod08 then iMethod08, or the
        ' reverse, leaves every property value and every later z as before.
        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod09()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod10()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod11()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod12()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod13()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod14()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod15()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod16()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod17()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod18()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod19()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' z is local to each call, so two threads calling iMethod19 on the same object each build
        ' their own "777" without affecting each other.
        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod20()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod21()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod22()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod23()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod24()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' The addition is checked by default. If the project removes integer overflow checks, an
        ' overflow wraps around silently instead of throwing: Integer.MaxValue + 1 becomes
        ' -2,147,483,648.
        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod25()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod26()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod27()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod28()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod29()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod30()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod31()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod32()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod33()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod34()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod35()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' x and y are fixed, so the sum never depends on input, and there is no empty, null or
        ' zero case to handle.
        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod36()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod37()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod38()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod39()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod40()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod41()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod42()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod43()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod44()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod45()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod46()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod47()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod48()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod49()

        Dim x As Integer = 123
        Dim y As Integer = 654

        Dim z As String = (x + y).ToString
    End Sub

    Public Sub iMethod50()

        Dim x As Integer = 123
        Dim y As Integer = 654

        ' Every method in both groups takes no parameters and returns no value, so the only
        ' effects of a call that a caller can observe are the time it takes and the string it
        ' allocates.
        Dim z As String = (x + y).ToString
    End Sub

#End Region

End Class
