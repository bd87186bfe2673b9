' Stand-in for the three products that RenbeTro starts once a PC is registered (DordaFen_ERP.exe, ChequePulse.exe,
' ChequPulseSE18.1.exe), which are other programs. Placed beside RenbeTro.exe under those names, it adds the name
' it was started under to products.log beside it, and ends.
Imports System.IO

Module Product
    Sub Main()
        Dim self = Reflection.Assembly.GetEntryAssembly().Location
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(self), "products.log"), Path.GetFileName(self) & vbLf)
    End Sub
End Module
