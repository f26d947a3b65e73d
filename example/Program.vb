' Looks up a few of the program's resources through the typed module and prints what came back.
Module Program

    Sub Main()
        Show("ff", Global.My.Resources.ff)
        Show("music", Global.My.Resources.music)
        Show("UltraMedia 1.0", Global.My.Resources.UltraMedia_1_0)
        Show("logo", Global.My.Resources.logo)
        Global.My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Show("video (fr-FR)", Global.My.Resources.video)
    End Sub

    Private Sub Show(name As String, resource As Object)
        Dim size As Drawing.Size = If(TypeOf resource Is Drawing.Icon, CType(resource, Drawing.Icon).Size, CType(resource, Drawing.Image).Size)
        Console.WriteLine("{0}: {1} {2}x{3}", name, resource.GetType().FullName, size.Width, size.Height)
    End Sub

End Module
