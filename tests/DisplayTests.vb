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
    ''' The first tick shows the text Load put up, the second moves on; hovering pauses the timer
    ''' and leaving resumes it.
    ''' </summary>
    <Fact>
    Public Sub LinkLabelMovesOnAndPausesWhileHovered()
        Dim Main = Start()
        Main.Timer1.Interval = 50

        Dim Until = Now.AddSeconds(5)
        Do While Main.LinkLabel1.Text = "奥运珍藏版DVD低价首发" AndAlso Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.Equal("哈利波特7--50元我们找您钱", Main.LinkLabel1.Text)

        Raise(Main.LinkLabel1, "OnMouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.False(Main.Timer1.Enabled)
        Raise(Main.LinkLabel1, "OnMouseLeave", EventArgs.Empty)
        Assert.True(Main.Timer1.Enabled)
    End Sub

End Class
