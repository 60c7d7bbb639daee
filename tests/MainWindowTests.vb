''' <summary>
''' Exercises Form1, the tag-building main window, through the Ui helpers. Each test gets its own
''' shown Form1 and clicks buttons, radio buttons, menu items or links. It then checks one of four
''' results: the text left in RichTextBox1, the clipboard, the titles of windows that open, or the
''' address handed to a recording explorer. Dispose closes every open form after each test, so
''' windows counted by OtherWindows never carry over. Controls are found by name through Part, so
''' names in the test data must match Form1's members exactly.
''' </summary>
Public Class MainWindowTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new test-class instance per test, so this initializer gives every test a
    ''' fresh, already shown Form1.
    ''' </summary>
    Private ReadOnly main As Form1 = MainWindow()

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing every open form, including a window a click left behind, keeps OtherWindows
        ' empty for the next test.
        CloseAll()
    End Sub

    <Fact>
    Public Sub StartOpensTheMainWindowWithItsSixTabs()
        ' Closes the field's Form1 so the check below sees only the window made by the startup
        ' path.
        CloseAll()
        Dim start As New Global.monkey_tools.My.MyApplication()
        Dim hidden As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        ' OnCreateMainForm and MainForm are non-public members of the VB application framework, so
        ' reflection runs the startup's main-form creation without starting a message loop.
        start.GetType().GetMethod("OnCreateMainForm", hidden).Invoke(start, Nothing)
        Dim shown As Form1 = Assert.IsType(Of Form1)(start.GetType().GetProperty("MainForm", hidden).GetValue(start))
        shown.Show()
        ' Both sides are sorted, so only the set of six tab titles is compared, not their order.
        Assert.Equal({"首页标签", "列表页标签", "内容页标签", "系统标签", "搜索页标签", "留言板标签"}.OrderBy(Function(t) t),
                     shown.TabControl1.TabPages.Cast(Of TabPage)().Select(Function(p) p.Text).OrderBy(Function(t) t))
    End Sub

    <Theory>
    <InlineData("RadioButton61", "[field:pubdate function=""MyDate('m-d',@me)""/]")>
    <InlineData("RadioButton47", "[field:softrank function='GetRankStar(@me)'/]")>
    <InlineData("RadioButton8", "{dede:field.pubdate function=""GetDateMk('@me')""/}")>
    <InlineData("RadioButton80", "{dede:include filename=""head.htm""/}")>
    <InlineData("RadioButton73", "[field:stime/]")>
    <InlineData("RadioButton85", "[field:tag /]")>
    <InlineData("RadioButton87", "{/dede:tag}")>
    <InlineData("RadioButton93", "{dede:tag sort='new' getall='0'}<a href='[field:link/]'>[field:tag /]</a> {/dede:tag}")>
    <InlineData("RadioButton88", "[field:arcurl/]")>
    <InlineData("RadioButton89", "[field:litpic/]")>
    <InlineData("RadioButton109", "{dede:datalist}")>
    <InlineData("RadioButton101", "[field:uname/]")>
    <InlineData("RadioButton92", "[field:face/]")>
    <InlineData("RadioButton125", "guestbook.php?action=admin&id=[field:id/]")>
    <InlineData("RadioButton116", "<script language=""javascript"" type=""text/javascript"" src=""{dede:global.cfg_cmsurl/}/include/dedeajax2.js""></script>")>
    <InlineData("RadioButton114", "{dede:global.cfg_memberurl/}/index.php?uid=[field:username/]")>
    <InlineData("RadioButton112", "[field:dtime function=""MyDate('Y-m-d H:i',@me)""/]")>
    Public Sub FixedTagRadioButtonWritesItsTag(ByVal button As String, ByVal tag As String)
        ' Press first brings the radio button's tab to front, then clicks it; the click must
        ' replace RichTextBox1's text with exactly this tag.
        Press(main, Part(main, button))
        Assert.Equal(tag, main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ArclistBuilderJoinsFilledBoxesAndKeepsTheSpacesOfEmptyOnes()
        main.TextBox1.Text = "10"
        main.TextBox3.Text = "30"
        Press(main, main.Button3)
        ' Only row and titlelen are filled; the run of spaces before the brace is what the empty
        ' boxes leave, and it must match exactly.
        Assert.Equal("{dede:arclist row='10' titlelen='30'        }", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ChannelBuilderAddsCurrentStyleOnlyWhenItsBoxIsTicked()
        Press(main, main.Button7)
        ' With every box empty and CheckBox1 clear, only the separating spaces remain.
        Assert.Equal("{dede:channel       }", main.RichTextBox1.Text)
        main.TextBox12.Text = "8"
        main.CheckBox1.Checked = True
        Press(main, main.Button7)
        ' Ticking CheckBox1 adds currentstyle with its fixed list-item template, and row comes
        ' from TextBox12.
        Assert.Equal("{dede:channel row='8'     currentstyle=""<li><a href='~typelink~' class='thisclass'>~typename~</a> </li>"" }", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub FlinkBuilderWritesTheWholeBlock()
        main.TextBox18.Text = "20"
        main.TextBox19.Text = "10"
        main.TextBox17.Text = "text"
        Press(main, main.Button5)
        ' Button5 takes titlelen from TextBox18, row from TextBox19 and type from TextBox17, and
        ' wraps one [field:link /] in the closing tag.
        Assert.Equal("{dede:flink titlelen='20' row='10' type='text'} [field:link /] {/dede:flink}", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub ListBuildersWritePagesizeOrPerpage()
        main.TextBox16.Text = "10"
        Press(main, main.Button14)
        ' Button14 builds from TextBox16, while Button18 builds its own perpage form from
        ' TextBox13.
        Assert.Equal("{dede:list pagesize ='10'}", main.RichTextBox1.Text)
        main.TextBox13.Text = "12"
        Press(main, main.Button18)
        Assert.Equal("{dede:list perpage='12'}", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub PagelistBuilderListsTickedItemsInItsOwnOrder()
        main.CheckBox2.Checked = True
        main.CheckBox6.Checked = True
        main.CheckBox3.Checked = True
        main.TextBox7.Text = "5"
        Press(main, main.Button9)
        ' The boxes are ticked as CheckBox2, CheckBox6, CheckBox3, yet the expected list follows
        ' the builder's fixed order; listsize comes from TextBox7.
        Assert.Equal("{dede:pagelist listitem=""index,next,info"" listsize=""5""/}", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub TagBuilderJoinsRowSortAndGetall()
        main.TextBox22.Text = "30"
        main.ComboBox1.Text = "new"
        main.ComboBox2.Text = "1"
        Press(main, main.Button20)
        Assert.Equal("{dede:tag row='30' sort='new' getall='1'}", main.RichTextBox1.Text)
        ' Button12 clears the boxes, so building again leaves only the spaces between row, sort
        ' and getall.
        Press(main, main.Button12)
        Press(main, main.Button20)
        Assert.Equal("{dede:tag   }", main.RichTextBox1.Text)
    End Sub

    <Fact>
    Public Sub CopyPutsTheTagOnTheClipboard()
        Press(main, main.RadioButton73)
        ' Answering closes the message box raised by Button1 and returns its title; exactly one
        ' box is expected.
        Assert.Equal({"Monkey提示"}, Answering(Sub() Press(main, main.Button1)))
        Assert.Equal("[field:stime/]", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub CopyWithAnEmptyBoxOnlyWarns()
        ' Seeding the clipboard proves an empty RichTextBox1 leaves it untouched while the warning
        ' still appears.
        Clipboard.SetText("before")
        main.RichTextBox1.Text = ""
        Assert.Equal({"Monkey提示"}, Answering(Sub() Press(main, main.Button1)))
        Assert.Equal("before", Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ResetClearsTheBoxes()
        main.TextBox1.Text = "10"
        main.ComboBox1.Text = "new"
        main.RichTextBox1.Text = "{/dede:list}"
        Press(main, main.Button12)
        ' Joining the three texts checks in one assertion that all of them are empty.
        Assert.Equal("", main.TextBox1.Text & main.ComboBox1.Text & main.RichTextBox1.Text)
    End Sub

    <Theory>
    <InlineData("Button4", "flag 的属性值")>
    <InlineData("Button6", "orderby 的属性值")>
    <InlineData("Button11", "导航类型属性值")>
    <InlineData("Button13", "type 的属性")>
    <InlineData("Button17", "分页标签说明")>
    <InlineData("Button2", "搜索页效果展示")>
    <InlineData("Button8", "文章列表效果展示")>
    <InlineData("Button10", "分页符效果图")>
    <InlineData("Button15", "文章列表页效果展示")>
    <InlineData("Button16", "软件列表页效果展示")>
    <InlineData("Button21", "lunbo1")>
    Public Sub ButtonOpensItsWindow(ByVal button As String, ByVal title As String)
        Press(main, Part(main, button))
        ' Single fails if the click opens no extra window or more than one.
        Assert.Equal(title, OtherWindows().Single().Text)
    End Sub

    <Theory>
    <InlineData("版权声明ToolStripMenuItem", "版权声明")>
    <InlineData("学习视频ToolStripMenuItem", "学习视频")>
    <InlineData("Qq交流群ToolStripMenuItem", "qq交流群")>
    <InlineData("软件升级ToolStripMenuItem", "软件升级")>
    Public Sub MenuOpensItsWindow(ByVal item As String, ByVal title As String)
        ' Menu items sit outside any TabPage, so they are clicked directly instead of through
        ' Press.
        Part(main, item).PerformClick()
        Assert.Equal(title, OtherWindows().Single().Text)
    End Sub

    <Fact>
    Public Sub CtrlXInTheTagBoxIsLeftToTheBoxToCut()
        ' &H100 is the Win32 key-down message; ProcessCmdKey is protected, so it is invoked
        ' through reflection with Ctrl+X.
        Dim key As Message = Message.Create(main.RichTextBox1.Handle, &H100, New IntPtr(Keys.X), IntPtr.Zero)
        Dim taken As Boolean = GetType(Control).GetMethod("ProcessCmdKey", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.RichTextBox1, {key, Keys.Control Or Keys.X})
        ' False means no shortcut handler took Ctrl+X, leaving cutting to the box, and no window
        ' may open.
        Assert.False(taken)
        Assert.Empty(OtherWindows())
    End Sub

    <Fact>
    Public Sub HelpShowsItsMessage()
        Assert.Equal({"Monkey提示"}, Answering(Sub() main.软件帮助ToolStripMenuItem.PerformClick()))
    End Sub

    <Theory>
    <InlineData("DedecmsToolStripMenuItem", "http://www.dedecms.example")>
    <InlineData("软件官网ToolStripMenuItem", "http://www.quatarex.example")>
    <InlineData("ToolStripStatusLabel1", "http://www.quatarex.example")>
    <InlineData("意见反馈ToolStripMenuItem", "http://www.quatarex.example/plus/guestbook.php")>
    <InlineData("Label22", "http://www.webtools.example/vip.html")>
    Public Sub LinkHandsItsAddressToExplorer(ByVal link As String, ByVal address As String)
        Dim item As Object = Part(main, link)
        ' Explored puts a recording explorer script first on PATH, runs the click, and returns the
        ' arguments it received, or Nothing after ten seconds.
        Assert.Equal(address, Explored(Sub()
                                           If TypeOf item Is ToolStripItem Then
                                               item.PerformClick()
                                           Else
                                               ' A Label has no PerformClick, so the protected
                                               ' OnClick is invoked to raise its Click event.
                                               GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(item, {EventArgs.Empty})
                                           End If
                                       End Sub))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        main.退出程序ToolStripMenuItem.PerformClick()
        Assert.True(main.IsDisposed)
    End Sub
End Class
