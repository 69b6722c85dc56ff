' A Windows Forms window for browsing, searching and adding riddles kept in a password-protected
' database file read through the ACE OLE DB provider, with three rotating promotional link labels
' around it. Load builds the shared connection string, restores the saved skin name from the
' current user's registry key, fills ListBox2 with distinct HeadMystery values and ListBox1 with
' topics, then selects the first topic so its details appear in TextBox1 to TextBox3. Picking a
' ListBox2 entry, a ListBox1 entry or running a search all go through FillListBox and FillTextBox.
' Each query opens its own connection from ConnString. The search controls enable each other in a
' chain before Button3 can run a query. Each timer advances its label through a fixed list, pauses
' while the mouse is over the label, and a click maps the label's exact current text to a web
' address.
Imports System.Data.OleDb
Imports Microsoft.Win32
Public Class Fmsoltemex

    ''' <summary>
    ''' LinkText1 to LinkText3 hold the text last chosen by Timer1 to Timer3. lzmm is assembled in
    ''' Load and used only as the database password inside ConnString.
    ''' </summary>
    Dim LinkText1, LinkText2, lzmm, LinkText3 As String
    ''' <summary>
    ''' These message fields also supply the characters that Load cuts out to build lzmm, so editing
    ''' any of their texts, or Msgq, changes the password and the database file would no longer
    ''' open.
    ''' </summary>
    Dim msg3 As String = "service@riddles.example"
    Dim msg1 As String = "http://www.riddles.example"
    Dim Msg2 As String = "程序已经损坏，重新安装！"
    ''' <summary>
    ''' Msgx is also the text ShowNotProvided displays.
    ''' </summary>
    Dim Msgx As String = "对不起，此功能暂未提供！"
    Dim Msgq As String = "Q1"
    ''' <summary>
    ''' Position counters for Timer1, Timer2 and Timer3. Each starts at 0, so the first tick selects
    ''' entry 1.
    ''' </summary>
    Dim i, j, k As Integer
    ''' <summary>
    ''' SearchBy and MatchMode keep the raw combo box texts. SearchColumn receives the column name
    ''' that Button3 puts into its WHERE clause.
    ''' </summary>
    Dim SearchBy, MatchMode As String
    Dim SearchColumn As Object
    Dim Apppath As Object = Application.StartupPath
    ''' <summary>
    ''' The path ends with a semicolon so it can be followed directly by the next connection string
    ''' key, giving "...\Riddle.dat;Jet OLEDB:Database Password=...".
    ''' </summary>
    Dim DatabasePath As Object = Apppath & "\Riddle.dat;"


    ''' <summary>
    ''' Set once in Load. Every query method opens a fresh connection from it, so none of them work
    ''' before Load has run.
    ''' </summary>
    Private ConnString As String


    Private Sub soltemex_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mid is 1-based and takes a start and a length, so each term copies a fixed slice of one
        ' message field. Msgq is appended after the registry work.
        lzmm = Mid(msg1, 5, 4) & Mid(Msgx, 1, 2) & Mid(Msg2, 1, 2) & Mid(msg3, 4, 2) & Mid(msg3, 6, 4) & Mid(Msgx, 8, 2) & Mid(Msg2, 7, 2)
        Dim topLevel As RegistryKey = Registry.CurrentUser
        ' Opened without the writable flag, so this key is read-only. CreateSubKey runs only when
        ' the key is missing and guarantees the key exists for the skin menu handlers, which open
        ' it again as writable.
        Dim soft As RegistryKey = topLevel.OpenSubKey("Software\Microsoft\Windows\Riddle")
        If soft Is Nothing Then
            soft = topLevel.CreateSubKey("Software\Microsoft\Windows\Riddle")
        End If
        Dim pifu As String

        ' A missing value returns Nothing, which VB compares as equal to "", so both missing and
        ' empty values take the Else branch and store the default skin name.
        If soft.GetValue("pifu") <> "" Then
            pifu = soft.GetValue("pifu")
        Else
            soft.SetValue("pifu", "Wave.ssk")
            pifu = "Wave.ssk"
        End If

        lzmm += Msgq
        soft.Close()
        soft = Nothing
        topLevel.Close()
        topLevel = Nothing
        ' The skin is applied before the lists are filled, so the first painted state already uses
        ' it.
        SkinEngine1.SkinFile = pifu
        ' Rebuilt on every load from DatabasePath and lzmm. The provider named here must be
        ' installed for any query to succeed.
        ConnString = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & DatabasePath & _
            "Jet OLEDB:Database Password=" & lzmm & ";" & _
            "Persist Security Info=False"
        GroupBox1.Text = "前10000条谜语"
        ' FillListBox2 appends without clearing ListBox2, so it relies on being called only once,
        ' here.
        FillListBox2("Select DISTINCT HeadMystery from Riddle")
        ' Only rows with id up to 10000 are listed, matching the group box caption set just above.
        FillListBox("Select DISTINCT RiddleTopic from Riddle where id <=10000")
        ' Setting the index raises ListBox1_SelectedIndexChanged, which loads the first riddle's
        ' details. If the query returned no rows, index 0 is out of range and throws.
        ListBox1.SelectedIndex = 0
        Try
            ' The three intervals of 4.5, 4.8 and 5.5 seconds make the labels change at different
            ' moments rather than together.
            Timer1.Interval = 4500
            Timer1.Start()
            Timer2.Interval = 4800
            Timer2.Start()
            Timer3.Interval = 5500
            Timer3.Start()
        Catch ex As Exception
        End Try
        ' These starting texts equal entry 1 of each timer's list. The first tick therefore shows
        ' the same text again, and the first visible change comes on the second tick, for example
        ' after about 9 seconds for LinkLabel1.
        LinkLabel1.Text = "奥运珍藏版DVD低价首发"
        LinkLabel3.Text = "淘宝搜索"
        LinkLabel2.Text = "五皇冠 牛来香 特纯酥脆奶泡 奶酥脆 店内招牌食品~！150g 特价"
    End Sub


    ''' <summary>
    ''' Clears ListBox1, then adds the RiddleTopic value of every row the statement returns. Any
    ''' statement used here must yield a RiddleTopic column, which both "Select DISTINCT
    ''' RiddleTopic" and "Select *" do. Only DISTINCT removes repeated topics.
    ''' </summary>
    Public Function FillListBox(ByVal Sqlstring As String)
        Me.ListBox1.Items.Clear()
        Dim objCmd As OleDbCommand
        Dim objData As DataSet
        Dim objAdapter As OleDbDataAdapter
        Dim objConn As New OleDbConnection(ConnString)
        Dim dReader As OleDbDataReader
        objConn.Open()
        objCmd = New OleDbCommand
        objData = New DataSet
        objAdapter = New OleDbDataAdapter
        ' The adapter and the reader each execute the same statement on the one open connection.
        ' ListBox1 is filled from the reader loop below.
        objAdapter.SelectCommand = New OleDbCommand(Sqlstring, objConn)
        objAdapter.Fill(objData)
        objCmd.Connection = objConn
        objCmd.CommandText = Sqlstring
        dReader = objCmd.ExecuteReader()
        While dReader.Read
            Me.ListBox1.Items.Add(dReader.Item("RiddleTopic"))
        End While
        dReader.Close()
        objConn.Close()
        objConn.Dispose()
    End Function

    ''' <summary>
    ''' Same pattern as FillListBox, but it reads HeadMystery into ListBox2 and does not clear
    ''' ListBox2 first.
    ''' </summary>
    Public Function FillListBox2(ByVal Sqlstring As String)
        Dim objCmd As OleDbCommand
        Dim objData As DataSet
        Dim objAdapter As OleDbDataAdapter
        Dim objConn As New OleDbConnection(ConnString)
        Dim dReader As OleDbDataReader
        objConn.Open()
        objCmd = New OleDbCommand
        objData = New DataSet
        objAdapter = New OleDbDataAdapter
        objAdapter.SelectCommand = New OleDbCommand(Sqlstring, objConn)
        objAdapter.Fill(objData)
        objCmd.Connection = objConn
        objCmd.CommandText = Sqlstring
        dReader = objCmd.ExecuteReader()
        While dReader.Read
            Me.ListBox2.Items.Add(dReader.Item("HeadMystery"))
        End While
        dReader.Close()
        objConn.Close()
        objConn.Dispose()
    End Function

    ''' <summary>
    ''' Copies RiddleTopic, HeadMystery and Answer of the returned rows into the three text boxes.
    ''' Each row overwrites the previous one, so when several rows share a topic the last row read
    ''' wins. With zero rows the boxes keep whatever they showed before.
    ''' </summary>
    Public Function FillTextBox(ByVal Sqlstring As String)
        Dim objCmd As OleDbCommand
        Dim objConn As New OleDbConnection(ConnString)
        Dim dReader As OleDbDataReader
        objConn.Open()
        objCmd = New OleDbCommand
        objCmd.Connection = objConn
        objCmd.CommandText = Sqlstring
        dReader = objCmd.ExecuteReader()
        ' Only the reading loop is guarded. For example, a NULL Answer cannot be converted to
        ' text, so TextBox1 and TextBox2 are updated, TextBox3 keeps its old value, and the Catch
        ' closes the reader and connection.
        Try
            While dReader.Read()
                Me.TextBox1.Text = dReader.Item("RiddleTopic")
                Me.TextBox2.Text = dReader.Item("HeadMystery")
                Me.TextBox3.Text = dReader.Item("Answer")
            End While
            dReader.Close()
            objConn.Close()
            objConn.Dispose()
        Catch ex As Exception
            dReader.Close()
            objConn.Close()
            objConn.Dispose()
        End Try
    End Function


    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' Single quotes are doubled so the topic stays inside the SQL literal. A topic It's
        ' becomes 'It''s'.
        FillTextBox("Select * from Riddle where RiddleTopic = '" & Replace(ListBox1.Text, "'", "''") & "'")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        GroupBox1.Text = "搜索结果"
        ' MatchMode and SearchColumn come from the two combo boxes. If MatchMode is neither value, no
        ' query runs and ListBox1 keeps its old contents under the new title.
        Select Case MatchMode
            Case "精确"
                ' Exact mode compares with =. Fuzzy mode wraps the text in % wildcards, so a
                ' search for 花 becomes like '%花%' and matches the text anywhere in the column.
                FillListBox("Select * from Riddle where " & SearchColumn & " = '" & Replace(Me.TextBox4.Text, "'", "''") & "'")
            Case "模糊"
                FillListBox("Select * from Riddle where " & SearchColumn & " like '%" & Replace(Me.TextBox4.Text, "'", "''") & "%'")
        End Select
        ' FillListBox clears the items, so ListBox1 ends with no selection. The first hit's
        ' details are loaded directly instead. With no hits, the text boxes keep the previous
        ' riddle.
        If ListBox1.Items.Count > 0 Then
            FillTextBox("Select * from Riddle where RiddleTopic = '" & Replace(ListBox1.Items.Item(0).ToString(), "'", "''") & "'")
        End If
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        ' A string compared as greater than "" is true for any non-empty text. Nothing here
        ' disables ComboBox2 again if the text is cleared.
        If Me.TextBox4.Text > "" Then
            Me.ComboBox2.Enabled = True
        End If
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        SearchBy = ComboBox1.Text
        ' TextBox4 stays disabled until a search field is chosen, and ComboBox2 stays disabled
        ' until TextBox4 has text. Through this chain SearchColumn is always set before Button3 can
        ' be enabled.
        If SearchBy = "按谜面搜索" Or SearchBy = "按谜底搜索" Then
            TextBox4.Enabled = True
        End If
        ' Any other text leaves SearchColumn at its previous value.
        Select Case SearchBy
            Case "按谜面搜索"
                SearchColumn = "RiddleTopic"
            Case "按谜底搜索"
                SearchColumn = "Answer"
        End Select
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        MatchMode = ComboBox2.Text
        ' Button3 is only ever enabled here. No handler disables it again.
        If MatchMode = "精确" Or MatchMode = "模糊" And TextBox4.Text > "" And SearchBy = "按谜面搜索" Or SearchBy = "按谜底搜索" Then
            Me.Button3.Enabled = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' The button caption doubles as the state flag, so these literals must match the captions
        ' exactly. Any other caption falls into the Else branch and masks the answer.
        If Button5.Text = "显示谜底" Then
            TextBox3.PasswordChar = ""
            Button5.Text = "隐藏谜底"
        Else
            TextBox3.PasswordChar = "*"
            Button5.Text = "显示谜底"
        End If
    End Sub

    ''' <summary>
    ''' Switches the detail area into entry mode: it empties and unmasks the three boxes and makes
    ''' them editable. It enables Button1, which inserts, and Button7, which returns to browsing,
    ''' and disables Button6 and Button8 until Button7 is clicked.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GroupBox2.Text = "请按顺序输入谜面、谜目、谜底"
        TextBox1.Focus()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox3.PasswordChar = ""
        TextBox1.ReadOnly = False
        TextBox2.ReadOnly = False
        TextBox3.ReadOnly = False
        Button1.Enabled = True
        Button7.Enabled = True
        Button6.Enabled = False
        Button8.Enabled = False

    End Sub

    ''' <summary>
    ''' Inserts the three text box values as a new row. OLE DB binds ? placeholders by position and
    ''' ignores the parameter names, so the order of the AddWithValue calls must match the column
    ''' list. ListBox1 is not refilled, so the new riddle appears only after the list is reloaded.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim MyConn As New OleDbConnection(ConnString)
        Try
            MyConn.Open()
            Dim MySQLCommand As New OleDbCommand
            MySQLCommand.CommandText = "Insert Into Riddle (RiddleTopic,HeadMystery,Answer) Values (?, ?, ?)"
            MySQLCommand.Parameters.AddWithValue("@RiddleTopic", TextBox1.Text)
            MySQLCommand.Parameters.AddWithValue("@HeadMystery", TextBox2.Text)
            MySQLCommand.Parameters.AddWithValue("@Answer", TextBox3.Text)
            MySQLCommand.Connection = MyConn
            MySQLCommand.ExecuteNonQuery()
            MyConn.Close()
            TextBox1.ReadOnly = True
            TextBox2.ReadOnly = True
            TextBox3.ReadOnly = True
            ' Button7 stays enabled and Button6 and Button8 stay disabled, so the form remains
            ' half in entry mode until Button7 is clicked.
            Button1.Enabled = False
            TextBox3.PasswordChar = "*"
            GroupBox2.Text = "详细内容"
            Dialog1.TextBox1.Text = "新谜语已添加。"
            Dialog1.TextBox1.Height = 15
            Dialog1.TextBox1.Width = 158
            ' Worked size: a 158×15 text box gives a dialog of 173×101. The button panel sits at
            ' Left 158/2+10 = 89 and Top TextBox1.Top+20. The same layout is repeated in the Catch
            ' block and in ShowNotProvided.
            Dialog1.Height = Dialog1.TextBox1.Height + 86
            Dialog1.Width = Dialog1.TextBox1.Width + 15
            Dialog1.TableLayoutPanel1.Left = (Dialog1.TextBox1.Width / 2) + 10
            Dialog1.TableLayoutPanel1.Top = Dialog1.TextBox1.Top + Dialog1.TextBox1.Height + 5
            Dialog1.OK_Button.Left = Dialog1.TableLayoutPanel1.Left + 2
            Dialog1.OK_Button.Top = Dialog1.TableLayoutPanel1.Top + 1
            Dialog1.Show()
        Catch ex As Exception
            MyConn.Close()
            Dialog1.TextBox1.Text = ex.Message
            Dialog1.TextBox1.Height = 15
            Dialog1.TextBox1.Width = 158
            Dialog1.Height = Dialog1.TextBox1.Height + 86
            Dialog1.Width = Dialog1.TextBox1.Width + 15
            Dialog1.TableLayoutPanel1.Left = (Dialog1.TextBox1.Width / 2) + 10
            Dialog1.TableLayoutPanel1.Top = Dialog1.TextBox1.Top + Dialog1.TextBox1.Height + 5
            Dialog1.OK_Button.Left = Dialog1.TableLayoutPanel1.Left + 2
            Dialog1.OK_Button.Top = Dialog1.TableLayoutPanel1.Top + 1
            Dialog1.Show()
        End Try
    End Sub

    ''' <summary>
    ''' The counter runs 1 to 17. On the next tick it becomes 18, no case matches, and the label
    ''' keeps entry 17. The tick after that resets it to 1, so the cycle lasts 18 ticks, with the
    ''' last text shown for two of them.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If i > 17 Then
            i = 0
        End If
        i = i + 1
        Select Case i
            Case 1
                LinkText1 = "奥运珍藏版DVD低价首发"
            Case 2
                LinkText1 = "哈利波特7--50元我们找您钱"
            Case 3
                LinkText1 = "给你一身鸡皮疙瘩 惊险悬念 28折"
            Case 4
                LinkText1 = "泡沫仿真手工模型 全场5折"
            Case 5
                LinkText1 = "明朝那些事肆7折热销中"
            Case 6
                LinkText1 = "天下霸唱、南派三步、未六羊盗墓高手齐集一堂"
            Case 7
                LinkText1 = "427城市送货上门，64城市货到付款"
            Case 8
                LinkText1 = "品三国（下）7折疯狂热卖中"
            Case 9
                LinkText1 = "外研社图书专场8折促销"
            Case 10
                LinkText1 = "北京地区75所高校和科研院所免配送费"
            Case 11
                LinkText1 = "Java编程思想（英文第4版）78折火热订购"
            Case 12
                LinkText1 = "中国图书网58万种现货图书，品种最全的网上书店"
            Case 13
                LinkText1 = "到中国图书网找书，应有尽有！"
            Case 14
                LinkText1 = "北京五环内送货上门以及外地邮寄订单金额超过100元免配送费啦"
            Case 15
                LinkText1 = "中国图书网再掀读书热潮。好书6折起"
            Case 16
                LinkText1 = "考研69折热卖中"
            Case 17
                LinkText1 = "2万种特价书28折抢购"

        End Select
        Me.LinkLabel1.Text = LinkText1
    End Sub

    ''' <summary>
    ''' Setting SelectedIndex to a value it already has raises no event, so FillTextBox is called
    ''' explicitly to make sure the first riddle is reloaded even when index 0 was already selected.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ListBox1.SelectedIndex = 0
        FillTextBox("Select * from Riddle where RiddleTopic = '" & Replace(ListBox1.Text, "'", "''") & "'")
        TextBox3.PasswordChar = "*"
        GroupBox2.Text = "详细内容"
        TextBox1.ReadOnly = True
        TextBox2.ReadOnly = True
        TextBox3.ReadOnly = True
        Button1.Enabled = False
        Button7.Enabled = False
        Button6.Enabled = True
        Button8.Enabled = True
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Button6 and Button8 both show the same fixed message through ShowNotProvided.
        ShowNotProvided()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ShowNotProvided()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Process.Start hands the help file path to the shell, which opens it with the associated
        ' viewer.
        Process.Start(Apppath & "/soltemex.chm")
    End Sub

    ''' <summary>
    ''' The label's current text selects the address, so every text Timer1 can set needs an
    ''' identical Case string here. A text with no match does nothing when clicked.
    ''' </summary>
    Private Sub LinkLabel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        Select Case Me.LinkLabel1.Text
            Case "奥运珍藏版DVD低价首发"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/2990438.htm")
            Case "哈利波特7--50元我们找您钱"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Subject/harry7.asp")
            Case "给你一身鸡皮疙瘩 惊险悬念 28折"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/subject/071029dw.asp")
            Case "泡沫仿真手工模型 全场5折"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/subject/071030mx.asp")
            Case "明朝那些事肆7折热销中"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/2486147.htm")
            Case "天下霸唱、南派三步、未六羊盗墓高手齐集一堂"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Subject/rob.asp")
            Case "427城市送货上门，64城市货到付款"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Question/default7.asp")
            Case "中国图书网58万种现货图书，品种最全的网上书店"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/default.asp")
            Case "品三国（下）7折疯狂热卖中"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/2146153.htm")
            Case "北京地区75所高校和科研院所免配送费"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Question/default7.asp")
            Case "2万种特价书28折抢购"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/books/tejia/default.asp")
            Case "考研69折热卖中"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/subject/kaoyan.asp")
            Case "中国图书网再掀读书热潮。好书6折起"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Subject/readbooks.asp")
            Case "外研社图书专场8折促销"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/subject/fltrp.asp")
            Case "Java编程思想（英文第4版）78折火热订购"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/2155286.htm")
            Case "到中国图书网找书，应有尽有！"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/default.asp")
            Case "北京五环内送货上门以及外地邮寄订单金额超过100元免配送费啦"
                Process.Start("http://www.bookschina.com/union/hmlm.asp?adservice=353248&wsid=YOUR_SITE_ID&uid=&url=http://www.bookschina.com/Question/default7.asp")

        End Select
    End Sub

    Private Sub LinkLabel1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.MouseLeave
        ' Restarting the timer begins a full interval, so the next change comes 4.5 seconds after
        ' the mouse leaves.
        Timer1.Start()

    End Sub

    Private Sub LinkLabel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel1.MouseMove
        ' MouseMove fires repeatedly while the pointer is over the label. Stopping an already
        ' stopped timer has no effect, so the label holds still while it is being pointed at.
        Timer1.Stop()
    End Sub

    Private Sub LinkLabel2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click
        ' Matches the texts set by Timer2 character for character. All 17 of them have a case.
        Select Case Me.LinkLabel2.Text
            Case "五皇冠 牛来香 特纯酥脆奶泡 奶酥脆 店内招牌食品~！150g 特价"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqv8V4j4oFhE2%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "五皇冠 牛来香 ★天然草原食品★手工咖啡蜂蜜奶酪 250g 特价"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqz77XS%252FG7S2Z%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "5钻推荐_Bodycare野葛根软胶囊_天然丰胸食品_安全、健康"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqX907%252FbfKt82zw%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "皇冠 植物藻类提取物 天然健康食品  特价"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXKfcVxEO93x%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "牛来香 清醇羊奶干 最好吃的奶酪 浓香清甜 零食食品新秀250g"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqz0g%252Bl0NnlCd%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "蒙古奶酪第一店 酸奶奶酥 软滑细腻 展现奶酪经典 休闲零食食品"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqv8V4j%252BMy0y6%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "◆教你十招辨真假◆原单法国鳄鱼Lacoste POLO衫短袖T恤"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvYrs%252BolUXWYZw%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【单品销售冠军】独家首推40色法国鳄鱼lacoste情侣款短袖T恤"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvFW7q5sJtiVRA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "Dior Homme迪奥韩版男装09爆款百搭纯棉休闲运动裤子 黑/灰/红"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvLJI4s8KAD%252Bgg%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "皇冠 盒装正品 LACOSTE法国鳄鱼T恤/短袖 3码合1 买就送zippo"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqvex5Jct5LzR4w%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "三皇冠独家首推 09新款法国鳄鱼Lacoste短袖T恤 有男女款40色入"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvezLC7ZIMfC%252Bg%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "四冠鞋神 Mr.ing最新夏日凉爽懒人套脚式透气抗震休闲鞋091黑色"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXKYyI83IA4WJA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【591mmm夏热爆款】09夏季 松紧双用个性露趾 休闲沙滩凉鞋8002黑"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvLP9ZBoUAv2aA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "Dior Homme/迪奥韩版男鞋09夏装凉爽透气个性时尚休闲鞋 2色入"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXMUItkijvCcyw%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "Mr.ing 爆卖中原创韩国顶尖设计 09时尚款软牛皮透气休闲鞋060"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXMSmAbwXnY1BQ%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "591mmm品牌在网络卖疯了 09夏 渐变特效 简约 休闲鞋 110灰"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvMp0z0zT26U%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "特价英伦匡威Сonverse时尚个性情侣休闲男鞋女鞋皮鞋 热卖抢购中"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXKYxGVqzXhENw%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
        End Select

    End Sub

    Private Sub LinkLabel2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel2.MouseLeave
        ' Resumes LinkLabel2's rotation with a full 4.8 second interval.
        Timer2.Start()
    End Sub

    Private Sub LinkLabel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel2.MouseMove
        Timer2.Stop()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Shows the about box modelessly through its default form instance.
        AboutBox.Show()
    End Sub

    ''' <summary>
    ''' Sizes Dialog1 with the same layout as Button1_Click and then shows it modelessly. Calling it
    ''' while the dialog is already open updates the text in place.
    ''' </summary>
    Private Sub ShowNotProvided()
        Dialog1.TextBox1.Text = Msgx
        Dialog1.TextBox1.Height = 15
        Dialog1.TextBox1.Width = 158
        Dialog1.Height = Dialog1.TextBox1.Height + 86
        Dialog1.Width = Dialog1.TextBox1.Width + 15
        Dialog1.TableLayoutPanel1.Left = (Dialog1.TextBox1.Width / 2) + 10
        Dialog1.TableLayoutPanel1.Top = Dialog1.TextBox1.Top + Dialog1.TextBox1.Height + 5
        Dialog1.OK_Button.Left = Dialog1.TableLayoutPanel1.Left + 2
        Dialog1.OK_Button.Top = Dialog1.TableLayoutPanel1.Top + 1
        Dialog1.Show()
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        ' Same counting as Timer1: entries 1 to 17, one idle tick holding entry 17, then a reset
        ' back to 1.
        If j > 17 Then
            j = 0
        End If
        j = j + 1
        Select Case j
            Case 1
                LinkText2 = "五皇冠 牛来香 特纯酥脆奶泡 奶酥脆 店内招牌食品~！150g 特价"
            Case 2
                LinkText2 = "五皇冠 牛来香 ★天然草原食品★手工咖啡蜂蜜奶酪 250g 特价"
            Case 3
                LinkText2 = "5钻推荐_Bodycare野葛根软胶囊_天然丰胸食品_安全、健康"
            Case 4
                LinkText2 = "皇冠 植物藻类提取物 天然健康食品  特价"
            Case 5
                LinkText2 = "牛来香 清醇羊奶干 最好吃的奶酪 浓香清甜 零食食品新秀250g"
            Case 6
                LinkText2 = "蒙古奶酪第一店 酸奶奶酥 软滑细腻 展现奶酪经典 休闲零食食品"
            Case 7
                LinkText2 = "◆教你十招辨真假◆原单法国鳄鱼Lacoste POLO衫短袖T恤"
            Case 8
                LinkText2 = "【单品销售冠军】独家首推40色法国鳄鱼lacoste情侣款短袖T恤"
            Case 9
                LinkText2 = "Dior Homme迪奥韩版男装09爆款百搭纯棉休闲运动裤子 黑/灰/红"
            Case 10
                LinkText2 = "皇冠 盒装正品 LACOSTE法国鳄鱼T恤/短袖 3码合1 买就送zippo"
            Case 11
                LinkText2 = "三皇冠独家首推 09新款法国鳄鱼Lacoste短袖T恤 有男女款40色入"
            Case 12
                LinkText2 = "四冠鞋神 Mr.ing最新夏日凉爽懒人套脚式透气抗震休闲鞋091黑色"
            Case 13
                LinkText2 = "【591mmm夏热爆款】09夏季 松紧双用个性露趾 休闲沙滩凉鞋8002黑"
            Case 14
                LinkText2 = "Dior Homme/迪奥韩版男鞋09夏装凉爽透气个性时尚休闲鞋 2色入"
            Case 15
                LinkText2 = "Mr.ing 爆卖中原创韩国顶尖设计 09时尚款软牛皮透气休闲鞋060"
            Case 16
                LinkText2 = "591mmm品牌在网络卖疯了 09夏 渐变特效 简约 休闲鞋 110灰"
            Case 17
                LinkText2 = "特价英伦匡威Сonverse时尚个性情侣休闲男鞋女鞋皮鞋 热卖抢购中"

        End Select
        Me.LinkLabel2.Text = LinkText2
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' Opens a fixed web address in the default browser.
        Process.Start("http://www.amazon.cn/?source=heima8_YOUR_SITE_ID")
    End Sub

    ''' <summary>
    ''' Opens the key as writable, stores the skin name, then applies it. The key must exist, which
    ''' Load guarantees by creating it, because OpenSubKey returns Nothing for a missing key.
    ''' </summary>
    Private Sub WaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WaveToolStripMenuItem.Click
        Dim topLevel As RegistryKey = Registry.CurrentUser
        Dim soft As RegistryKey = topLevel.OpenSubKey("Software\Microsoft\Windows\Riddle", True)
        Dim pifu = "Wave.ssk"
        soft.SetValue("pifu", pifu)
        soft.Close()
        soft = Nothing
        topLevel.Close()
        topLevel = Nothing
        SkinEngine1.SkinFile = pifu
    End Sub

    ''' <summary>
    ''' Same steps as the Wave item, storing and applying a different skin name.
    ''' </summary>
    Private Sub Wave1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wave1ToolStripMenuItem.Click
        Dim topLevel As RegistryKey = Registry.CurrentUser
        Dim soft As RegistryKey = topLevel.OpenSubKey("Software\Microsoft\Windows\Riddle", True)
        Dim pifu = "WaveColor1.ssk"
        soft.SetValue("pifu", pifu)
        soft.Close()
        soft = Nothing
        topLevel.Close()
        topLevel = Nothing
        SkinEngine1.SkinFile = pifu
    End Sub

    ''' <summary>
    ''' Same steps again with a third skin name.
    ''' </summary>
    Private Sub Wave2ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wave2ToolStripMenuItem.Click
        Dim topLevel As RegistryKey = Registry.CurrentUser
        Dim soft As RegistryKey = topLevel.OpenSubKey("Software\Microsoft\Windows\Riddle", True)
        Dim pifu = "WaveColor2.ssk"
        soft.SetValue("pifu", pifu)
        soft.Close()
        soft = Nothing
        topLevel.Close()
        topLevel = Nothing
        SkinEngine1.SkinFile = pifu
    End Sub

    Private Sub 首页ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 首页ToolStripMenuItem.Click
        ' This handler and the menu items after it each pass a fixed address on the program's site
        ' to the shell, which opens it in the default browser.
        Process.Start("http://www.riddles.example")
    End Sub

    Private Sub 成语词典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 成语词典ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\IdiomDictionary.Html")
    End Sub

    Private Sub 新华字典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 新华字典ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\XinhuaDictionary.html")
    End Sub

    Private Sub 汉语辞海ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 汉语辞海ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\ModernChineseDictionary.Html")
    End Sub

    Private Sub 谜语大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 谜语大全ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\GuinnessRiddle.Html")
    End Sub

    Private Sub 名人名言ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 名人名言ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\Quotations.Html")
    End Sub

    Private Sub 歇后语大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 歇后语大全ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\XiehouyuDictionary.Html")
    End Sub

    Private Sub 英汉词典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 英汉词典ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\EnglishWords.Html")
    End Sub

    Private Sub 诗词大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 诗词大全ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\Poetry.html")
    End Sub

    Private Sub 脑筋急转弯ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 脑筋急转弯ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\FastThinking.html")
    End Sub

    Private Sub 自定义ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 自定义ToolStripMenuItem.Click
        ' A cancelled dialog changes nothing. On OK the skin is applied first and then its full
        ' path is stored, so Load restores the same file on the next start.
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            SkinEngine1.SkinFile = OpenFileDialog1.FileName
            Dim topLevel As RegistryKey = Registry.CurrentUser
            Dim soft As RegistryKey = topLevel.OpenSubKey("Software\Microsoft\Windows\Riddle", True)
            soft.SetValue("pifu", OpenFileDialog1.FileName)
            soft.Close()
            soft = Nothing
            topLevel.Close()
            topLevel = Nothing
        End If
    End Sub

    Private Sub 漪爱ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漪爱ToolStripMenuItem.Click
        ' These items open download pages on the program's site.
        Process.Start("http://www.riddles.example\soft_87.html")
    End Sub

    Private Sub 漪爱谜语大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漪爱谜语大全ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\soft_82.html")
    End Sub

    Private Sub 漪爱新华字典ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漪爱新华字典ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\soft_80.html")
    End Sub

    Private Sub 漪爱歇后语大全ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 漪爱歇后语大全ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\soft_81.html")
    End Sub

    Private Sub 反义词速查ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 反义词速查ToolStripMenuItem.Click
        Process.Start("http://www.riddles.example\soft_83.html")
    End Sub

    Private Sub 中华慈善总会ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 中华慈善总会ToolStripMenuItem.Click
        ' These two items open external websites.
        Process.Start("http://www.chinacharity.cn/")
    End Sub

    Private Sub 广东省希望工程ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 广东省希望工程ToolStripMenuItem.Click
        Process.Start("http://www.gdhope.cn/")
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        ' Lists the distinct topics whose HeadMystery equals the chosen entry. FillListBox clears
        ' the list, so setting index 0 raises ListBox1's event and loads the details. The explicit
        ' FillTextBox then loads the same riddle again. An entry with no topics makes index 0
        ' throw.
        FillListBox("Select DISTINCT RiddleTopic from Riddle where HeadMystery = '" & Replace(ListBox2.Text, "'", "''") & "'")
        ListBox1.SelectedIndex = 0
        FillTextBox("Select * from Riddle where RiddleTopic = '" & Replace(ListBox1.Text, "'", "''") & "'")
        ' The group box caption shows the chosen HeadMystery value in place of the earlier title.
        GroupBox1.Text = ListBox2.Text
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        ' Opens a fixed web address when the picture is clicked.
        Process.Start("http://www.drweb.com.cn/shop/Index.aspx?bid=101&sid=YOUR_SITE_ID")
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        Process.Start("http://211.147.222.24/kv/kv.htm?channel=10&cchannel=YOUR_SITE_ID")
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        ' Timer3 has 21 entries, so it cycles every 22 ticks: entries 1 to 21, then one idle tick
        ' at 22 that holds entry 21.
        If k > 21 Then
            k = 0
        End If
        k = k + 1
        Select Case k
            Case 1
                LinkText3 = "淘宝搜索"
            Case 2
                LinkText3 = "淘宝网"
            Case 3
                LinkText3 = "低价特卖"
            Case 4
                LinkText3 = "凉鞋"
            Case 5
                LinkText3 = "【买2送1】止痒 妊娠纹防护修复用金海棠茶花油"
            Case 6
                LinkText3 = "【十月天使授权】五钻信誉  嫩活亮彩眼部精华液 有防伪"
            Case 7
                LinkText3 = "【十月天使授权】五钻信誉  深层保湿凝露 50ML 有防伪"
            Case 8
                LinkText3 = "【十月天使授权】五钻信誉 淘宝先行赔付保障 澄净爽肤水 有防伪"
            Case 9
                LinkText3 = "七夕精选 925纯银Tiffany/蒂凡尼-简约心形项链(中)/不满包退"
            Case 10
                LinkText3 = "七夕特供 浪漫满屋Tiffany蒂凡尼/包退/情侣心扉项链 宋慧乔"
            Case 11
                LinkText3 = "TF热卖/Tiffany蒂凡尼/925纯银/不满包退/全水滴手链"
            Case 12
                LinkText3 = "四冠鞋神 Mr.ing最新夏日凉爽懒人套脚式透气抗震休闲鞋091黑色"
            Case 13
                LinkText3 = "09韩版女鞋李孝利休闲鞋全白色高帮女鞋 有男鞋可配搭情侣鞋 特价"
            Case 14
                LinkText3 = "耐克NIKE  VANDAL女子运动板鞋 全灰白雪公主312492-992女鞋"
            Case 15
                LinkText3 = "双皇冠 专柜正品 耐克 女鞋 时尚日韩风 潮女亲身示范 如假包退"
            Case 16
                LinkText3 = "09款专柜代购李宁正品运动鞋打折跑步鞋3折李宁男女鞋子A16"
            Case 17
                LinkText3 = "李宁运动鞋专柜代购李宁女鞋李宁板鞋打折09款专柜正品1元骆驼5折"
            Case 18
                LinkText3 = "七夕礼物 夏娃之秀 魔力挺文胸内衣*A罩变C罩 惊爆 65元  0.55kg"
            Case 19
                LinkText3 = "2周年店庆 夏娃-之秀 魔力-挺文胸内衣 最后100套 特价65元 0.45"
            Case 20
                LinkText3 = "小胸2倍加厚硅胶 隐形文胸隐形内衣胸贴 婚纱可游泳"
            Case 21
                LinkText3 = "皇冠卖断货★近万人推荐 侧推丰挺十足系列之  水画美人"


        End Select
        Me.LinkLabel3.Text = LinkText3
    End Sub

    Private Sub LinkLabel3_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LinkLabel3.MouseLeave
        ' Resumes LinkLabel3's rotation with a full 5.5 second interval.
        Timer3.Start()
    End Sub

    Private Sub LinkLabel3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LinkLabel3.MouseMove
        ' Holds LinkLabel3's text still while the pointer moves over it.
        Timer3.Stop()
    End Sub

    Private Sub LinkLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinkLabel3.Click
        ' Each of the 21 texts Timer3 can show has a case here. The strings must match exactly,
        ' including the doubled spaces in some entries.
        Select Case Me.LinkLabel3.Text
            Case "七夕礼物 夏娃之秀 魔力挺文胸内衣*A罩变C罩 惊爆 65元  0.55kg"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqX1b4TB3JcOFmA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "2周年店庆 夏娃-之秀 魔力-挺文胸内衣 最后100套 特价65元 0.45"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXMVZA4Hwe5S0A%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "小胸2倍加厚硅胶 隐形文胸隐形内衣胸贴 婚纱可游泳"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqv8Q5pYYDuSpyA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "皇冠卖断货★近万人推荐 侧推丰挺十足系列之  水画美人"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqX99JagBu3RJrA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "李宁运动鞋专柜代购李宁女鞋李宁板鞋打折09款专柜正品1元骆驼5折"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXn%252BATXJ%252B05pcA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "09款专柜代购李宁正品运动鞋打折跑步鞋3折李宁男女鞋子A16"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXjcBbT1rWViyg%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "双皇冠 专柜正品 耐克 女鞋 时尚日韩风 潮女亲身示范 如假包退"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqz7%252BNCBwSLVpyw%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "耐克NIKE  VANDAL女子运动板鞋 全灰白雪公主312492-992女鞋"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqv4yMYWOR6KtbQ%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "09韩版女鞋李孝利休闲鞋全白色高帮女鞋 有男鞋可配搭情侣鞋 特价"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqv46VPcQ3i7k%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "四冠鞋神 Mr.ing最新夏日凉爽懒人套脚式透气抗震休闲鞋091黑色"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXKYyI83IA4WJA%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "TF热卖/Tiffany蒂凡尼/925纯银/不满包退/全水滴手链"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvVmmVV2HgWOXg%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "七夕特供 浪漫满屋Tiffany蒂凡尼/包退/情侣心扉项链 宋慧乔"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvLNMCLLSg89BQ%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "七夕精选 925纯银Tiffany/蒂凡尼-简约心形项链(中)/不满包退"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqvVoP632JKph8A%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【十月天使授权】五钻信誉 淘宝先行赔付保障 澄净爽肤水 有防伪"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqve1FEz78s4%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【十月天使授权】五钻信誉  深层保湿凝露 50ML 有防伪"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqve1FEz78sY%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【十月天使授权】五钻信誉  嫩活亮彩眼部精华液 有防伪"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3Dqve1FEz784w%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "【买2送1】止痒 妊娠纹防护修复用金海棠茶花油"
                Process.Start("http://c.heima8.com/pv/pointer.htm?adid=20164&wsid=YOUR_SITE_ID&durl=http%3A%2F%2Fs.click.taobao.com%2Ft_1%3Fi%3DqXjbwfAUpbm3aQ%253D%253D%26p%3Dmm_YOUR_PID_0_0%26n%3D10%26u%3DYOUR_SITE_ID")
            Case "淘宝网"
                Process.Start("http://c.heima8.com/pv/mytaobaoke.htm?wsid=YOUR_SITE_ID&type=pindao")
            Case "淘宝搜索"
                Process.Start("http://c.heima8.com/pv/mytaobaoke.htm?wsid=YOUR_SITE_ID&type=search")
            Case "凉鞋"
                Process.Start("http://c.heima8.com/pv/mytaobaoke.htm?wsid=YOUR_SITE_ID&type=search&q=%C1%B9%D0%AC")
            Case "低价特卖"
                Process.Start("http://c.heima8.com/pv/mytaobaoke.htm?wsid=YOUR_SITE_ID&type=zhuti")


        End Select


    End Sub

    Private Sub 工作室介绍ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 工作室介绍ToolStripMenuItem.Click
        ' Both this item and the next show Dialog2 modelessly.
        Dialog2.Show()
    End Sub

    Private Sub 联系方式ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 联系方式ToolStripMenuItem.Click
        Dialog2.Show()
    End Sub
End Class
