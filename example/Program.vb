' Loads a few images through the typed properties of My.Resources and prints each one's name and size.
' A culture name given as the argument is set on My.Resources.Culture first.
Module Program
    Sub Main(args As String())
        If args.Length > 0 Then My.Resources.Culture = New Globalization.CultureInfo(args(0))
        Dim images = New Dictionary(Of String, Drawing.Bitmap) From {
            {"NOVO", My.Resources.NOVO},
            {"LUPA", My.Resources.LUPA},
            {"cores", My.Resources.cores},
            {"logo_ITAU", My.Resources.logo_ITAU}}
        For Each entry In images
            Console.WriteLine("{0}: {1}x{2}", entry.Key, entry.Value.Width, entry.Value.Height)
        Next
    End Sub
End Module
