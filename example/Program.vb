''' <summary>
''' Prints the resource base name and the Greeting string under the invariant culture, with fixed
''' fallback text when Greeting is Nothing.
''' </summary>
Module Program
    Sub Main()
        My.Resources.Culture = Globalization.CultureInfo.InvariantCulture
        Dim manager = My.Resources.ResourceManager
        Console.WriteLine(manager.BaseName)
        Console.WriteLine(If(manager.GetString("Greeting", My.Resources.Culture), "Greeting: Nothing"))
    End Sub
End Module
