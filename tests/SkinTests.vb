Imports Microsoft.Win32

Public Class SkinTests
    Inherits FormTest

    <Fact>
    Public Sub ChosenSkinIsSavedAndComesBackAtTheNextStart()
        Dim Main = Start()

        Main.Wave1ToolStripMenuItem.PerformClick()
        Assert.Equal("WaveColor1.ssk", Main.SkinEngine1.SkinFile)
        Assert.Equal("WaveColor1.ssk", Registry.CurrentUser.OpenSubKey(RiddleKey).GetValue("pifu"))
        ' After closing, Start returns a new main form whose skin can only come from the pifu
        ' value saved in the registry.
        Main.Close()

        Assert.Equal("WaveColor1.ssk", Start().SkinEngine1.SkinFile)
    End Sub

End Class
