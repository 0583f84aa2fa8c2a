' Stand-in for the machine-control program that Form1 watches, a host that cannot be had here.
' It only writes each name/value pair given on its command line where that program leaves its
' state, and prints the uCommand value that Form1's button wrote for it.
Module MachineControl

    Sub Main(ByVal args() As String)
        For i As Integer = 0 To args.Length - 2 Step 2
            SaveSetting("ShopBot", "UserData", args(i), args(i + 1))
        Next
        Console.WriteLine("uCommand=" & GetSetting("ShopBot", "UserData", "uCommand"))
    End Sub

End Module
