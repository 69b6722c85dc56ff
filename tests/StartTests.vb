Imports Microsoft.Win32

Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub StartListsCategoriesAndTopicsAndShowsTheFirstRiddle()
        Dim Main = Start()

        ' Categories are sorted before comparing, so the order the form lists them in does not
        ' matter.
        Assert.Equal({"打一动物", "打一字", "打一物"}, Items(Main.ListBox2).OrderBy(Function(Name) Name))
        Assert.Equal(13, Main.ListBox1.Items.Count)
        Assert.Equal("前10000条谜语", Main.GroupBox1.Text)
        Assert.Equal("一口咬掉牛尾巴", Main.TextBox1.Text)
        Assert.Equal("打一字", Main.TextBox2.Text)
        Assert.Equal("告", Main.TextBox3.Text)
        Assert.True(Main.Timer1.Enabled AndAlso Main.Timer2.Enabled AndAlso Main.Timer3.Enabled)
    End Sub

    <Fact>
    Public Sub FirstStartSavesTheDefaultSkin()
        Dim Main = Start()

        ' FormTest deletes the registry key before each test, so this start finds no saved skin
        ' and has to write Wave.ssk as the default.
        Assert.Equal("Wave.ssk", Registry.CurrentUser.OpenSubKey(RiddleKey).GetValue("pifu"))
        Assert.Equal("Wave.ssk", Main.SkinEngine1.SkinFile)
    End Sub

End Class
