' The build's string resource generator (tools/StringResource), on the master page's own pieces.
Public Class StringResourceTests
    <Fact>
    Public Sub BuildFailsOnAPieceLongerThanTheDesignerWrites()
        Dim src = Path.GetFullPath("../../../../src/")
        Dim pieces = Path.GetTempFileName()
        ' Inserting 500 x's after "Welcome, " grows one piece by 500 bytes, so the expected 586
        ' bytes means that piece was 86 against its 466.
        File.WriteAllText(pieces, File.ReadAllText(src & "AyurvedaMaster.master.html").Replace("Welcome, ", "Welcome, " & New String("x"c, 500)))
        Dim generator = Process.Start(New ProcessStartInfo("dotnet", $"run --project {src}../tools/StringResource/StringResource.vbproj -- {pieces} {src}AyurvedaMaster.master.designer.vb {pieces}.res") With {.UseShellExecute = False, .RedirectStandardError = True})
        ' Standard error is read to its end before WaitForExit, so a full pipe cannot stall the
        ' generator.
        Assert.Contains("piece 5 is 586 bytes, longer than its 466", generator.StandardError.ReadToEnd())
        generator.WaitForExit()
        Assert.Equal(1, generator.ExitCode)
    End Sub
End Class
