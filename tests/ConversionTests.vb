Public Class ConversionTests

    ''' <summary>
    ''' Runs the built conversion program in folder with one argument, or none.
    ''' </summary>
    Private Shared Sub RunApp(folder As String, ParamArray args As String())
        Dim app = Path.Combine(Path.GetDirectoryName(GetType(ConversionTests).Assembly.Location), "App.exe")
        Dim start As New ProcessStartInfo("mono", """" & app & """ " & String.Join(" ", args)) With {.WorkingDirectory = folder, .UseShellExecute = False}
        Using run = Process.Start(start)
            run.WaitForExit()
            Assert.Equal(0, run.ExitCode)
        End Using
    End Sub

    Private Shared Function NewFolder() As String
        Return Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
    End Function

    <Fact>
    Public Sub TgaIsSavedAsTiffOfTheSameSize()
        Dim folder = NewFolder()
        ' An uncompressed 24-bit TGA, 300 pixels wide and 200 high: large enough for the
        ' library to place the bitmap at an address that does not fit in 32 bits.
        Dim header As Byte() = {0, 0, 2, 0, 0, 0, 0, 0, 0, 0, 0, 0, 44, 1, 200, 0, 24, 0}
        File.WriteAllBytes(Path.Combine(folder, "0.tga"), header.Concat(New Byte(300 * 200 * 3 - 1) {}).ToArray())

        RunApp(folder, "tga")

        Using copy = Image.FromFile(Path.Combine(folder, "tga0"))
            Assert.Equal(Imaging.ImageFormat.Tiff, copy.RawFormat)
            Assert.Equal(New Size(300, 200), copy.Size)
        End Using
    End Sub

    <Fact>
    Public Sub NoArgumentWritesNothing()
        Dim folder = NewFolder()

        RunApp(folder)

        Assert.Empty(Directory.GetFiles(folder))
    End Sub

End Class
