''' <summary>
''' Tests browsing. Choosing a category in ListBox2 fills ListBox1 with its topics and puts its name
''' on GroupBox1. Choosing a topic fills the topic, category and answer boxes.
''' </summary>
Public Class BrowseTests
    Inherits FormTest

    <Fact>
    Public Sub PickingACategoryListsItsTopicsUnderItsName()
        Dim Main = Start()

        Main.ListBox2.SelectedItem = "打一动物"

        Dim Animals = {"头戴红帽子，身穿白袍子，走路摆架子，说话伸脖子", "耳朵长，尾巴短，只吃菜，不吃饭",
                       "有头没有颈，身上冷冰冰，有翅不能飞，无脚也能行", "小时穿黑衣，大时穿绿袍，水里过日子，岸上来睡觉"}
        ' Both sides are sorted before comparing, so only which topics are listed is checked, not
        ' their order.
        Assert.Equal(Animals.OrderBy(Function(Topic) Topic), Items(Main.ListBox1).OrderBy(Function(Topic) Topic))
        Assert.Equal("打一动物", Main.GroupBox1.Text)
        Assert.Equal(Main.ListBox1.Items(0), Main.TextBox1.Text)
        Assert.Equal("打一动物", Main.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub PickingATopicShowsItsRiddle()
        Dim Main = Start()

        Main.ListBox1.SelectedItem = "麻屋子，红帐子，里面住个白胖子"

        Assert.Equal("麻屋子，红帐子，里面住个白胖子", Main.TextBox1.Text)
        Assert.Equal("打一物", Main.TextBox2.Text)
        Assert.Equal("花生", Main.TextBox3.Text)
    End Sub

End Class
