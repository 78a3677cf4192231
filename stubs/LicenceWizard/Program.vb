' Stand-in for the licence wizard (LGPro_QLM.exe) that the add-in starts from GCL_OnlinePath
' and waits for. The real wizard is a licence server's front end; this one always refuses:
' it writes nothing, so the registry value Reg keeps whatever the copy had (unlicensed).
Module Program
    Function Main() As Integer
        Console.WriteLine("Licence wizard: no licence server can be reached; this copy stays unlicensed.")
        Return 1
    End Function
End Module
