''' <summary>
''' Tests the dialogs the main form opens. Button6 and Button8 show the not-offered notice in
''' Dialog1, Button9 shows AboutBox with the assembly's title, version and company, and both intro
''' menu items show Dialog2 with the contact address.
''' </summary>
Public Class DialogTests
    Inherits FormTest

    <Fact>
    Public Sub ModifyAndDeleteSayTheyAreNotOffered()
        Dim Main = Start()

        For Each Choice In {Main.Button6, Main.Button8}
            ' Clearing the default instance before each click makes the checks read a Dialog1
            ' created by that click, not one left over from the previous pass.
            Forms.Dialog1 = Nothing
            Choice.PerformClick()
            Assert.Equal("对不起，此功能暂未提供！", Forms.Dialog1.TextBox1.Text)
            Assert.True(Forms.Dialog1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub OkClosesTheMessageAndTheNextOneOpensAnew()
        Dim Main = Start()
        Main.Button6.PerformClick()
        Dim First = Forms.Dialog1

        First.OK_Button.PerformClick()
        Main.Button8.PerformClick()

        ' Closing the shown dialog disposes it, so the default instance hands Button8 a new
        ' Dialog1 rather than the closed one.
        Assert.True(First.IsDisposed)
        Assert.NotSame(First, Forms.Dialog1)
        Assert.True(Forms.Dialog1.Visible)
        Assert.Equal("对不起，此功能暂未提供！", Forms.Dialog1.TextBox1.Text)
    End Sub

    <Fact>
    Public Sub AboutShowsTitleVersionAndCompany()
        Dim Main = Start()

        Main.Button9.PerformClick()

        Assert.True(Forms.AboutBox.Visible)
        Assert.Equal("漪爱谜语大全2009", Forms.AboutBox.LabelProductName.Text)
        Assert.Equal("版本 1.3.0.0", Forms.AboutBox.LabelVersion.Text)
        Assert.Equal("漪爱", Forms.AboutBox.LabelCompanyName.Text)
    End Sub

    <Fact>
    Public Sub IntroAndContactOpenTheIntroduction()
        Dim Main = Start()

        For Each Item In {Main.工作室介绍ToolStripMenuItem, Main.联系方式ToolStripMenuItem}
            ' Reset for the same reason as Dialog1 above, so each menu item is shown to open
            ' Dialog2 itself.
            Forms.Dialog2 = Nothing
            Item.PerformClick()
            Assert.True(Forms.Dialog2.Visible)
            Assert.Contains("service@riddles.example", Forms.Dialog2.TextBox1.Text)
        Next
    End Sub

End Class
