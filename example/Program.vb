''' <summary>
''' Saves and then reloads the shared settings, and prints their type name and synchronization flag.
''' </summary>
Module Program
    Sub Main()
        Dim settings = App.Shared.Settings
        settings.Save()
        settings.Reload()
        Console.WriteLine($"{settings.GetType().FullName} saved and reloaded, synchronized: {settings.IsSynchronized}")
    End Sub
End Module
