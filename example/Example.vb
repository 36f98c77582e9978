Imports System.Globalization

Module Example
    Sub Main(args As String())
        ' A second argument names the culture; setting it first makes the lookup below use it.
        If args.Length > 1 Then Global.My.Resources.Culture = New CultureInfo(args(1))
        Dim text = Global.My.Resources.ResourceManager.GetString(args(0), Global.My.Resources.Culture)
        ' GetString gives Nothing for an unknown name, so the fallback message is printed instead.
        Console.WriteLine(If(text, "No resource named " & args(0)))
    End Sub
End Module
