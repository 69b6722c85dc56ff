''' <summary>
''' Tests the search panel. Search sets the field in ComboBox1, the text in TextBox4 and exact or
''' fuzzy matching in ComboBox2, then clicks Button3. The hits fill ListBox1 under the heading 搜索结果,
''' and the first hit is shown in the detail boxes.
''' </summary>
Public Class SearchTests
    Inherits FormTest

    ''' <summary>
    ''' Chooses the field, the text and the match in the order the form enables them, then
    ''' searches.
    ''' </summary>
    Private Shared Sub Search(ByVal Main As Fmsoltemex, ByVal Field As String, ByVal Text As String, ByVal Match As String)
        Main.ComboBox1.SelectedItem = Field
        Main.TextBox4.Text = Text
        Main.ComboBox2.SelectedItem = Match
        Main.Button3.PerformClick()
    End Sub

    ''' <summary>
    ''' Each row expects exactly one hit. For example, fuzzy 白胖子 finds the one topic containing it,
    ''' and fuzzy 倒 finds one riddle by its answer.
    ''' </summary>
    <Theory>
    <InlineData("按谜面搜索", "一口咬掉牛尾巴", "精确", "一口咬掉牛尾巴")>
    <InlineData("按谜面搜索", "白胖子", "模糊", "麻屋子，红帐子，里面住个白胖子")>
    <InlineData("按谜底搜索", "鱼", "精确", "有头没有颈，身上冷冰冰，有翅不能飞，无脚也能行")>
    <InlineData("按谜底搜索", "倒", "模糊", "一个老头，不跑不走，请他睡觉，他就摇头")>
    Public Sub SearchListsTheHitsAndShowsTheFirst(ByVal Field As String, ByVal Text As String, ByVal Match As String, ByVal Hit As String)
        Dim Main = Start()

        Search(Main, Field, Text, Match)

        Assert.Equal({Hit}, Items(Main.ListBox1))
        Assert.Equal("搜索结果", Main.GroupBox1.Text)
        Assert.Equal(Hit, Main.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AnExactSearchMissesPartOfATopicAndKeepsTheDetails()
        Dim Main = Start()

        ' The text 白胖子 that the fuzzy row finds misses here, because an exact search needs the
        ' whole topic. The detail boxes keep the first riddle shown at start.
        Search(Main, "按谜面搜索", "白胖子", "精确")

        Assert.Empty(Main.ListBox1.Items)
        Assert.Equal("一口咬掉牛尾巴", Main.TextBox1.Text)
        Assert.Equal("告", Main.TextBox3.Text)
    End Sub

End Class
