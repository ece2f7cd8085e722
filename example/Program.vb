''' <summary>
''' Prints the ZipFilePF resource's byte count and, through Show, the pixel size of six image
''' resources, then reads Folder again after switching the resource culture to fr-FR.
''' </summary>
Module Program
    Sub Main()
        Console.WriteLine("ZipFilePF: " & My.Resources.ZipFilePF.Length & " bytes")
        Show("Folder", My.Resources.Folder.Size)
        Show("Folder2", My.Resources.Folder2.Size)
        Show("Install_Bottom", My.Resources.Install_Bottom.Size)
        Show("InstallBG", My.Resources.InstallBG.Size)
        Show("InstallIcon", My.Resources.InstallIcon.Size)
        Show("Install", My.Resources.Install.Size)
        ' This culture stays in effect for every later My.Resources lookup, and nothing resets it.
        My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Show("Folder (fr-FR)", My.Resources.Folder.Size)
    End Sub

    Sub Show(name As String, size As Size)
        Console.WriteLine(name & ": " & size.Width & "x" & size.Height)
    End Sub
End Module
