' Stand-in for the vendor's end-of-year module, the program EOYDownloader downloads and starts.
' It only records in the registry that it has run (HKCU\SOFTWARE\Talrivik\EOY, "Run"), the value
' EOYDownloader reads to know whether the module has run since it was last downloaded.
Imports Microsoft.Win32

Module EOYModule

    Sub Main()
        Dim reg As RegistryKey = Registry.CurrentUser.CreateSubKey("SOFTWARE\Talrivik\EOY")
        reg.SetValue("Run", True)
        reg.Close()
    End Sub

End Module
