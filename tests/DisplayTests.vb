Public Class DisplayTests
    Inherits FormTest

    <Fact>
    Public Sub ShowAnswerTogglesCaptionAndMask()
        Dim Main = Start()
        Assert.False(Main.TextBox3.Multiline)

        Main.Button5.PerformClick()
        Assert.Equal("隐藏谜底", Main.Button5.Text)
        Assert.Equal(ChrW(0), Main.TextBox3.PasswordChar)

        Main.Button5.PerformClick()
        Assert.Equal("显示谜底", Main.Button5.Text)
        Assert.Equal("*"c, Main.TextBox3.PasswordChar)
    End Sub

    ''' <summary>
    ''' Load starts Timer1; the test stops it and raises its ticks itself. The first tick keeps the
    ''' text Load put up, the second moves on; hovering pauses the timer and leaving resumes it.
    ''' </summary>
    <Fact>
    Public Sub LinkLabelMovesOnAndPausesWhileHovered()
        Dim Main = Start()
        Assert.True(Main.Timer1.Enabled)
        Main.Timer1.Stop()

        Raise(Main.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("奥运珍藏版DVD低价首发", Main.LinkLabel1.Text)
        Raise(Main.Timer1, "OnTick", EventArgs.Empty)
        Assert.Equal("哈利波特7--50元我们找您钱", Main.LinkLabel1.Text)

        Raise(Main.LinkLabel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.False(Main.Timer1.Enabled)
        Raise(Main.LinkLabel1, "OnMouseLeave", EventArgs.Empty)
        Assert.True(Main.Timer1.Enabled)
    End Sub

End Class
