''' <summary>
''' Keeps one private shared Integer that all one hundred public properties read and write, fifty
''' shared and fifty on instances, and provides one hundred parameterless subs, fifty shared and
''' fifty instance, that each add two fixed integers and format the sum as text. Every getter
''' returns that one field and every setter overwrites it, so a value written through any property
''' is what every other property then returns, on the type and on every object. The subs use only
''' their own locals, so they need no setup, and no call order is required; the field starts at
''' zero.
''' </summary>
Public Class ManyMethodClass19
''' <summary>
''' This is the class's only stored state. As a Shared Integer it exists once for the type rather
''' than once per object, starts at 0, and is not reset when a new instance is constructed, so any
''' getter called before the first set returns 0.
''' </summary>
Private Shared s_num As Integer

''' <summary>
''' Reads and writes s_num directly and has no backing field of its own. For example, after
''' ManyMethodClass19.sProp01 = 42, both sProp02 and iProp17 on any instance return 42.
''' </summary>
Public Shared Property sProp01 As Integer
    Get
        ' Returns the value last stored by any of the hundred setters, which need not be a value
        ' assigned through sProp01.
        Return s_num
    End Get
    Set(value As Integer)
        ' Overwrites the shared value with no range check: negatives, 0 and Integer.MinValue are
        ' all stored as given. The previous value is discarded, and nothing can restore it
        ' afterward.
        s_num = value
    End Set
End Property
''' <summary>
''' Not independent of sProp01: setting sProp01 = 3 and then sProp02 = 9 leaves sProp01 returning 9,
''' because both name the same field.
''' </summary>
Public Shared Property sProp02 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        ' No lock guards this write. If two threads set different properties at the same moment,
        ' whichever write lands last is the value every getter reports.
        s_num = value
    End Set
End Property
Public Shared Property sProp03 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp04 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp05 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp06 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' sProp07 and its siblings all alias one field, so two of these properties cannot hold two
''' separate numbers; the second assignment replaces the first.
''' </summary>
Public Shared Property sProp07 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp08 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp09 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp10 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp11 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp12 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Reading has no side effect, so repeated reads return the same value until some setter runs in
''' between, on the type or on any instance.
''' </summary>
Public Shared Property sProp13 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp14 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp15 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp16 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp17 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp18 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp19 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' The property is typed Integer, so a caller holding a Long or Double must convert it before
''' assignment. A value outside the Integer range fails in that conversion before this setter is
''' reached.
''' </summary>
Public Shared Property sProp20 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp21 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp22 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp23 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp24 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp25 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Shared, so it is reached through the type name without creating an object; reaching it through
''' an instance variable still hits the same field.
''' </summary>
Public Shared Property sProp26 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp27 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp28 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp29 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp30 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp31 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' A compound update such as sProp32 += 1 is a separate get and then a set. A write made by another
''' thread between those two steps is overwritten by the result.
''' </summary>
Public Shared Property sProp32 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp33 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp34 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp35 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp36 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp37 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Arithmetic on the value follows VB's default overflow checking. With the field at
''' Integer.MaxValue (2147483647), sProp38 += 1 throws OverflowException in the caller's addition,
''' and s_num keeps 2147483647 because the setter is never called.
''' </summary>
Public Shared Property sProp38 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp39 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp40 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp41 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp42 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp43 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' At any moment the getter reflects the most recent write through either the sProp or the iProp
''' group; the name prefix does not separate storage.
''' </summary>
Public Shared Property sProp44 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp45 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp46 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp47 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp48 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Shared Property sProp49 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' This is the last of the shared properties. Like the other forty-nine, it holds no state of its
''' own, so no other property's value depends on it existing.
''' </summary>
Public Shared Property sProp50 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Although it is not declared Shared, this property ignores the instance and goes straight to the
''' shared field. With objects a and b, a.iProp01 = 7 makes b.iProp01 and ManyMethodClass19.sProp01
''' both return 7. It still needs an object reference, and calling it through a variable holding
''' Nothing throws NullReferenceException.
''' </summary>
Public Property iProp01 As Integer
    Get
        ' Returns the type-wide value; nothing about Me affects the result, so every instance
        ' reports the same number.
        Return s_num
    End Get
    Set(value As Integer)
        ' Changing the value through one object changes it at once for all objects and for the
        ' shared properties.
        s_num = value
    End Set
End Property
Public Property iProp02 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp03 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp04 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp05 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp06 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp07 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp08 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp09 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp10 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Object initializers cannot give objects distinct values here. After p = New ManyMethodClass19
''' With {.iProp11 = 1} and q = New ManyMethodClass19 With {.iProp11 = 2}, p.iProp11 returns 2.
''' </summary>
Public Property iProp11 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp12 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp13 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp14 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp15 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp16 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp17 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp18 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp19 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' These properties add no per-instance data, so creating many instances does not multiply stored
''' state; every instance reads the single shared Integer.
''' </summary>
Public Property iProp20 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp21 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp22 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp23 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp24 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp25 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp26 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp27 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp28 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp29 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Copying an object reference or creating a fresh object does not snapshot this value. Later
''' writes anywhere show through iProp30 on both objects.
''' </summary>
Public Property iProp30 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp31 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp32 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp33 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp34 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp35 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp36 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp37 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp38 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp39 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Like the shared setters, this one accepts any Integer unchecked and replaces the value seen by
''' every getter in the class.
''' </summary>
Public Property iProp40 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp41 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp42 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp43 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp44 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp45 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp46 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp47 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp48 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
Public Property iProp49 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' This is the last of the instance properties. Its getter and setter behave like those of sProp50,
''' except that an object reference is needed to reach them.
''' </summary>
Public Property iProp50 As Integer
    Get
        Return s_num
    End Get
    Set(value As Integer)
        s_num = value
    End Set
End Property
''' <summary>
''' Computes 123 + 654 = 777 and formats it as the text "777" in a local. It reads and writes no
''' field, so s_num is left unchanged, and the sub can be called at any time, in any order, without
''' an instance.
''' </summary>
Public Shared Sub sMethod01()
    ' x and y are locals created anew on every call, so no value carries over from one call to the
    ' next.
    Dim x As Integer = 123
    Dim y As Integer = 654
    ' The addition runs in Integer with VB's overflow checking, and 777 is far below
    ' Integer.MaxValue. If the operands were changed so that the sum exceeded 2147483647,
    ' OverflowException would be thrown before ToString runs. A non-negative Integer formats as
    ' plain digits, giving "777".
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod02()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod03()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod04()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod05()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod06()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod07()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod08()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod09()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod10()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' Performs the same computation as sMethod01. The two share no state, so the result is the same
''' whichever is called first and however often.
''' </summary>
Public Shared Sub sMethod11()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod12()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod13()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod14()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod15()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod16()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod17()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod18()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod19()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' Uses only its own locals, so calls from several threads at once do not affect each other or the
''' property values.
''' </summary>
Public Shared Sub sMethod20()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod21()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod22()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod23()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod24()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod25()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod26()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod27()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod28()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod29()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' Takes no arguments and depends on nothing outside its body, so there is no empty, null or
''' out-of-range input to handle.
''' </summary>
Public Shared Sub sMethod30()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod31()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod32()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod33()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod34()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod35()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod36()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod37()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod38()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod39()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' The operands are fixed, so every call does identical work: one addition giving 777 and one
''' conversion to "777".
''' </summary>
Public Shared Sub sMethod40()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod41()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod42()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod43()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod44()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod45()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod46()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod47()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod48()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Shared Sub sMethod49()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' This is the final shared sub. Like the others, it needs no object and leaves the class's only
''' field untouched.
''' </summary>
Public Shared Sub sMethod50()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' This instance sub uses no member of Me, so it produces the same 777 and "777" as the shared
''' subs. The only difference is that it must be called on an object, and calling it through Nothing
''' throws NullReferenceException.
''' </summary>
Public Sub iMethod01()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod02()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod03()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod04()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod05()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod06()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod07()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod08()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod09()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' Calling this neither reads nor changes the shared value behind iProp10 or any other property, so
''' it can be interleaved with property access in any order.
''' </summary>
Public Sub iMethod10()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod11()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod12()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod13()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod14()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod15()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod16()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod17()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod18()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod19()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' The object needed for this call comes from the implicit parameterless constructor, which sets
''' nothing; s_num keeps whatever value it held before.
''' </summary>
Public Sub iMethod20()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod21()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod22()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod23()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod24()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod25()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod26()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod27()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod28()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod29()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' The result depends neither on the instance nor on earlier calls: the hundredth call, on a
''' different object, still computes 777.
''' </summary>
Public Sub iMethod30()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod31()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod32()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod33()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod34()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod35()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod36()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod37()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod38()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod39()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' Both 123 and 654 are positive and their sum lies well inside the Integer range, so neither an
''' overflow nor a leading minus sign can occur in the formatted text.
''' </summary>
Public Sub iMethod40()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod41()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod42()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod43()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod44()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod45()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod46()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod47()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod48()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
Public Sub iMethod49()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
''' <summary>
''' This is the last instance sub. It performs the same fixed computation as every other sub in the
''' class and leaves all property values as they were.
''' </summary>
Public Sub iMethod50()
    Dim x As Integer = 123
    Dim y As Integer = 654
    Dim z As String = (x + y).ToString()
End Sub
End Class
