' Sets one shared property of ManyMethodClass05, reads it back through another shared property and
' through an instance property, runs a shared and an instance method, and prints what it read.
Module Program

    Sub Main()
        NGenDemo.ManyMethodClass05.sProp01 = 777

        Dim instance As New NGenDemo.ManyMethodClass05()
        NGenDemo.ManyMethodClass05.sMethod01()
        instance.iMethod50()

        Console.WriteLine("sProp50 = {0}, iProp01 = {1}", NGenDemo.ManyMethodClass05.sProp50, instance.iProp01)
    End Sub

End Module
