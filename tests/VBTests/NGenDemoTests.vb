Imports System.Reflection

Public Class NGenDemoTests

    ' In every ManyMethodClass each shared and instance property reads and writes the one
    ' shared value, and every method runs.
    <Fact>
    Sub EveryPropertySharesOneValueAndEveryMethodRuns()
        ' DeclaredOnly keeps inherited members such as ToString and GetType out of the lists, so
        ' the counts of 100 cover only what each class declares.
        Dim all As BindingFlags = BindingFlags.Public Or BindingFlags.Static Or BindingFlags.Instance Or BindingFlags.DeclaredOnly
        For n As Integer = 1 To 19
            ' The "00" format pads n to two digits, so n = 5 names NGenDemo.ManyMethodClass05;
            ' True makes a missing type throw instead of returning Nothing.
            Dim type As Type = GetType(NGenDemo.ManyMethodClass01).Assembly.GetType(String.Format("NGenDemo.ManyMethodClass{0:00}", n), True)
            Dim instance As Object = Activator.CreateInstance(type)
            Dim other As Object = Activator.CreateInstance(type)
            Dim properties As PropertyInfo() = type.GetProperties(all)
            ' Property get_ and set_ accessors are special-name methods, so filtering them out
            ' leaves only the plain methods.
            Dim methods As MethodInfo() = type.GetMethods(all).Where(Function(m) Not m.IsSpecialName).ToArray()
            Assert.Equal(100, properties.Length)
            Assert.Equal(100, methods.Length)

            For Each written As PropertyInfo In properties
                ' Each property writes its own value: class 3's eleventh property writes 3010.
                Dim value As Integer = n * 1000 + Array.IndexOf(properties, written)
                written.SetValue(instance, value)
                ' Reading through a second instance shows the value is shared, not kept per
                ' object.
                For Each read As PropertyInfo In properties
                    Assert.Equal(value, read.GetValue(other))
                Next
            Next
            For Each method As MethodInfo In methods
                ' Passing Nothing for the arguments works only for parameterless methods.
                method.Invoke(instance, Nothing)
            Next
        Next
    End Sub

End Class
