' Stand-in for the desktop's web browser, for machines where Mono cannot open links
' (Process.Start(url) fails under Mono 6.8 on Linux). It runs PriteRix.exe, with the arguments it
' was given, in an AppDomain of its own where Process.Start(String) is patched to write the link
' to standard output as "browser: <link>" instead of opening it.
Public Module Browser

    Public Function Main(ByVal args As String()) As Integer
        Dim domain As AppDomain = AppDomain.CreateDomain("PriteRix")
        domain.DoCallBack(AddressOf Patch)
        Return domain.ExecuteAssembly(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "PriteRix.exe"), args)
    End Function

    ' Patches Process.Start(String) in the AppDomain it runs in.
    Public Sub Patch()
        Dim start As Reflection.MethodInfo = GetType(Process).GetMethod("Start", New Type() {GetType(String)})
        Call New Harmony("PriteRix.Browser").Patch(start, New HarmonyMethod(GetType(Browser).GetMethod("Open")))
    End Sub

    Public Function Open(ByVal fileName As String, ByRef __result As Process) As Boolean
        Console.WriteLine("browser: " & fileName)
        __result = Nothing
        Return False
    End Function

End Module
