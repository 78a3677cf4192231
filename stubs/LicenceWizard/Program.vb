' Stand-in for the licence wizard (LGPro_QLM.exe) that the add-in starts from GCL_OnlinePath
' and waits for. The real wizard is a licence server's front end; this one always refuses: it
' writes the refusal, Reg = 0 (not registered), into the product's registry key, where the add-in
' reads it, so the copy is unlicensed whatever Reg held.
Module Program
    Function Main() As Integer
        Console.WriteLine("Licence wizard: no licence server can be reached; this copy stays unlicensed.")
        Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Software\CyvoZa\SyvaTec Pro\16.0", "Reg", 0)
        Return 1
    End Function
End Module
