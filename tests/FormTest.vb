Imports Microsoft.Win32

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts from a fresh copy of the shipped riddles, no saved skin and no open form.
''' </summary>
Public MustInherit Class FormTest

    Protected Const RiddleKey As String = "Software\Microsoft\Windows\Riddle"

    Protected Sub New()
        For Each Open As Form In Application.OpenForms.Cast(Of Form).ToList()
            Open.Dispose()
        Next
        Registry.CurrentUser.DeleteSubKeyTree(RiddleKey, False)
        IO.File.Copy(IO.Path.Combine(Application.StartupPath, "Data", "Riddle.dat"), DataFile, True)
    End Sub

    Protected ReadOnly Property DataFile As String
        Get
            Return IO.Path.Combine(Application.StartupPath, "Riddle.dat")
        End Get
    End Property

    ''' <summary>
    ''' Shows the main form through its default instance, as My.MyApplication does.
    ''' </summary>
    Protected Function Start() As Fmsoltemex
        Dim Main As Fmsoltemex = Global.soltemex.My.MyProject.Forms.Fmsoltemex
        Main.Show()
        Return Main
    End Function

    Friend ReadOnly Property Forms As Global.soltemex.My.MyProject.MyForms
        Get
            Return Global.soltemex.My.MyProject.Forms
        End Get
    End Property

    Protected Shared Sub Raise(ByVal Target As Object, ByVal Method As String, ByVal Args As EventArgs)
        Target.GetType().GetMethod(Method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(Target, {Args})
    End Sub

    Protected Shared Function Items(ByVal List As ListBox) As String()
        Return List.Items.Cast(Of Object).Select(Function(Item) Item.ToString()).ToArray()
    End Function

End Class
