Imports System.IO
Imports Common
Imports Xunit

''' <summary>
''' Runs Common's script callers on the stand-ins in stubs/, laid into the working folder as the
''' README start command lays them.
''' </summary>
Public Class ScriptStandInTest

    Shared Sub New()
        LayScripts()
    End Sub

    Friend Shared Sub LayScripts()
        Dim stubs As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "stubs")
        For Each name As String In {"MolDrawing.cmd", "SmilesTrance.cmd"}
            File.Copy(Path.Combine(stubs, name), name, True)
            File.Copy(Path.Combine(stubs, name), ".\" & name, True)
        Next
    End Sub

    <Fact>
    Public Sub SmilesTranceGivesTheSmilesOfTheMolFile()
        Assert.Equal("CCO", SmilesTrance.SmilesTranceForMol(MolFileCheckCommonTest.WriteMol(MolFileCheckCommonTest.ETHANOL)))
        ' Two conversions in the same second each keep their own work folder.
        Dim mol As String = MolFileCheckCommonTest.WriteMol(MolFileCheckCommonTest.ETHANOL)
        Dim calls = {Task.Run(Function() SmilesTrance.SmilesTranceForMol(mol)), Task.Run(Function() SmilesTrance.SmilesTranceForMol(mol))}
        Assert.Equal({"CCO", "CCO"}, Task.WhenAll(calls).Result)
    End Sub

    <Fact>
    Public Sub MolDrawingWritesAPng()
        Dim png As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".png")
        MolDrawing.Drawing(MolFileCheckCommonTest.WriteMol(MolFileCheckCommonTest.ETHANOL), png)
        Using image As New Bitmap(png)
            Assert.True(image.Width > 0)
        End Using
    End Sub

End Class
