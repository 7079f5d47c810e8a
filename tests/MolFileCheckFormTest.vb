Imports System.IO
Imports MolFileCheckCommon
Imports Xunit

''' <summary>
''' Drives molFileCheck's form as a user does, in a working folder that holds the drawing script.
''' </summary>
Public Class MolFileCheckFormTest

    <Fact>
    Public Sub CheckCopiesLogsAndDrawsTheFile()
        ScriptStandInTest.LayScripts()
        Dim molPath As String = MolFileCheckCommonTest.WriteMol(MolFileCheckCommonTest.ETHANOL)
        Dim output As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(output)
        Dim form As New molFileCheck.molFileCheck
        form.Show()
        CommonControlsTest.Find(form, "FILE_PATH").Text = molPath
        CommonControlsTest.Find(form, "FOLDER_PATH").Text = output
        CommonControlsTest.Find(form, "HOJINNO").Text = "1234567890123"
        CommonControlsTest.Find(form, "NENDO").Text = "24"
        CommonControlsTest.Find(form, "MOSHIDENO").Text = "0001"

        CType(CommonControlsTest.Find(form, "CHECK_BTN"), Button).PerformClick()

        Dim copied As String = Path.Combine(output, "1234567890123240001.mol")
        Assert.Equal(File.ReadAllBytes(molPath), File.ReadAllBytes(copied))
        Assert.Equal("0002", CommonControlsTest.Find(form, "MOSHIDENO").Text)
        Dim log As String = CommonControlsTest.Find(form, "LOG").Text
        Assert.Contains(Messages.MESSAGES("CGI001").Replace("%1", copied), log)
        Assert.Contains("   →  " & copied, log)
        Assert.True(File.Exists(Path.Combine("TMP", "tmp.png")))

        ' A copy that the output folder refuses is logged as an error, and the offer number stays.
        CommonControlsTest.Find(form, "FOLDER_PATH").Text = "/sys"
        CType(CommonControlsTest.Find(form, "CHECK_BTN"), Button).PerformClick()
        Assert.Equal("0002", CommonControlsTest.Find(form, "MOSHIDENO").Text)
        Assert.Contains("[チェック結果] Error", CommonControlsTest.Find(form, "LOG").Text)

        form.Close()
        Assert.False(Directory.Exists("TMP"))
    End Sub

End Class
