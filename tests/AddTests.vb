''' <summary>
''' Tests adding a riddle on the main form. Enter clicks Button2 and fills the topic, category and
''' answer boxes. Each test then saves with Button1 or cancels with Button7. It checks the message
''' Dialog1 shows, whether the detail boxes are read-only, and which buttons stay enabled.
''' FormTest's constructor copies a fresh data file first, so each test starts from the shipped
''' riddles.
''' </summary>
Public Class AddTests
    Inherits FormTest

    Private Shared Sub Enter(ByVal Main As Fmsoltemex)
        Main.Button2.PerformClick()
        ' The apostrophe in this topic has to survive the save and come back unchanged through the
        ' exact topic search in the first test.
        Main.TextBox1.Text = "It's 一点一横长，一撇到南洋"
        Main.TextBox2.Text = "打一字"
        Main.TextBox3.Text = "广"
    End Sub

    <Fact>
    Public Sub SavedRiddleIsAnnouncedAndFoundBySearch()
        Dim Main = Start()
        Enter(Main)

        Main.Button1.PerformClick()

        Assert.Equal("新谜语已添加。", Forms.Dialog1.TextBox1.Text)
        Assert.True(Forms.Dialog1.Visible)
        Assert.True(Main.TextBox1.ReadOnly)
        Main.ComboBox1.SelectedItem = "按谜面搜索"
        Main.TextBox4.Text = "It's 一点一横长，一撇到南洋"
        Main.ComboBox2.SelectedItem = "精确"
        Main.Button3.PerformClick()
        Assert.Equal({"It's 一点一横长，一撇到南洋"}, Items(Main.ListBox1))
        Assert.Equal("打一字", Main.TextBox2.Text)
        Assert.Equal("广", Main.TextBox3.Text)
    End Sub

    <Fact>
    Public Sub SaveWithoutTheDataFileShowsTheErrorAndMakesNoFile()
        Dim Main = Start()
        Enter(Main)
        ' Deleting the data file after Start makes the save fail. The test then expects a
        ' non-empty message other than the success text, no recreated file, and the form still in
        ' edit mode.
        IO.File.Delete(DataFile)

        Main.Button1.PerformClick()

        Assert.NotEqual("新谜语已添加。", Forms.Dialog1.TextBox1.Text)
        Assert.NotEmpty(Forms.Dialog1.TextBox1.Text)
        Assert.False(IO.File.Exists(DataFile))
        Assert.False(Main.TextBox1.ReadOnly)
        Assert.True(Main.Button1.Enabled)
    End Sub

    <Fact>
    Public Sub CancelShowsTheFirstListedRiddleAgain()
        Dim Main = Start()
        Enter(Main)

        Main.Button7.PerformClick()

        Assert.Equal("一口咬掉牛尾巴", Main.TextBox1.Text)
        Assert.Equal("告", Main.TextBox3.Text)
        Assert.True(Main.TextBox1.ReadOnly AndAlso Main.TextBox2.ReadOnly AndAlso Main.TextBox3.ReadOnly)
        Assert.False(Main.Button1.Enabled OrElse Main.Button7.Enabled)
        Assert.True(Main.Button6.Enabled AndAlso Main.Button8.Enabled)
    End Sub

End Class
