' Does Outlook's part: loads the add-in and shows its ribbons and a form region in two windows.
Module Program
    Sub Main()
        Dim addIn As New SendToKBDesk
        Dim explorer As New Explorer, inspector As New Inspector
        Globals.Ribbons.Add(New OfficeRibbon With {.Context = explorer})
        Globals.Ribbons.Add(New OfficeRibbon With {.Context = inspector})
        Globals.Ribbons.Add(New OfficeRibbon With {.Context = inspector})
        addIn.FormRegions.Add(New FormRegionControl, inspector)
        Console.WriteLine($"main window: {Globals.Ribbons(explorer).Count} ribbons, {Globals.FormRegions(explorer).Count} form regions")
        Console.WriteLine($"mail window: {Globals.Ribbons(inspector).Count} ribbons, {Globals.FormRegions(inspector).Count} form regions")
    End Sub
End Module
