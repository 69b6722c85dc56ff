''' <summary>
''' Fills the about dialog's caption and labels from the assembly that holds this form when it
''' loads, and closes the dialog when OK is clicked.
''' </summary>
Public NotInheritable Class AboutBox

    Private Sub AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The program's own assembly information, whichever program started this form.
        Dim Info As New ApplicationServices.AssemblyInfo(GetType(AboutBox).Assembly)
        ' 设置此窗体的标题。
        Me.Text = String.Format("关于 {0}", Info.Title)
        ' 初始化“关于”对话框显示的所有文字。
        Me.LabelProductName.Text = Info.Title
        ' The version is the assembly's own, written in its full dotted form after the Chinese
        ' word for version.
        Me.LabelVersion.Text = String.Format("版本 {0}", Info.Version.ToString)
        Me.LabelCompanyName.Text = Info.CompanyName
    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

End Class
