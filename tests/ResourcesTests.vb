''' <summary>
''' xUnit facts check the embedded resources: the zip bytes must match the file under src/Resources,
''' each image must load at a fixed size, and fr-FR must still yield resources.
''' </summary>
Public Class ResourcesTests
    <Fact>
    Sub ZipFilePFIsTheShippedArchive()
        ' This path climbs four directories from the test output folder, so the fact breaks if
        ' that depth changes.
        Dim shipped = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../src/Resources/ZipFilePF.zip")
        Assert.Equal(File.ReadAllBytes(shipped), My.Resources.ZipFilePF)
    End Sub

    <Fact>
    Sub BitmapsAndIconLoadAtTheirSizes()
        Assert.Equal(New Size(16, 16), My.Resources.Folder.Size)
        Assert.Equal(New Size(24, 24), My.Resources.Folder2.Size)
        Assert.Equal(New Size(64, 8), My.Resources.Install_Bottom.Size)
        Assert.Equal(New Size(48, 32), My.Resources.InstallBG.Size)
        Assert.Equal(New Size(32, 32), My.Resources.InstallIcon.Size)
        Assert.Equal(New Size(32, 32), My.Resources.Install.Size)
    End Sub

    <Fact>
    Sub OtherCultureFallsBackToNeutralResources()
        My.Resources.Culture = New Globalization.CultureInfo("fr-FR")
        Try
            Assert.Equal(New Size(24, 24), My.Resources.Folder2.Size)
            Assert.NotEmpty(My.Resources.ZipFilePF)
        Finally
            ' Culture is shared state on My.Resources, so it is cleared even when an assertion
            ' fails, keeping other facts on the default culture.
            My.Resources.Culture = Nothing
        End Try
    End Sub
End Class
