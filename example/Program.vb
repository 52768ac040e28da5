''' <summary>
''' Prints the Greeting resource, or (none) if it is missing, then saves, reloads and reports
''' settings synchronization.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("Lookup of 'Greeting': " & If(Global.My.Resources.ResourceManager.GetString("Greeting"), "(none)"))
        Settings.Save()
        Settings.Reload()
        Console.WriteLine("Settings saved and reloaded; synchronized: " & Settings.IsSynchronized.ToString())
    End Sub
End Module
