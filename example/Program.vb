Imports System.Globalization

Module Program
    Sub Main(args As String())
        ' No arguments gives the empty name, that is, the invariant culture.
        Global.My.Resources.Culture = New CultureInfo(If(args.Length > 0, args(0), ""))
        Dim manager = Global.My.Resources.ResourceManager
        Console.WriteLine($"{manager.BaseName} [{Global.My.Resources.Culture.Name}]")
        For Each name In args.Skip(1)
            ' Lookup falls back through parent cultures; Nothing means no set holds the name.
            Dim value = manager.GetString(name, Global.My.Resources.Culture)
            Console.WriteLine($"{name}: {If(value, "not found")}")
        Next
    End Sub
End Module
