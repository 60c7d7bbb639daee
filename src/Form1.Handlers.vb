Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Attribute fragments for the arclist tag that Button3 builds. Each one holds either Nothing
    ''' or a complete name='value' pair. Every press of Button3 assigns all ten, because each If and
    ''' its ElseIf test opposite conditions and exactly one branch runs. A value left over from an
    ''' earlier press therefore never reaches the output. When a field that is Nothing is joined
    ''' with &amp;, it adds no characters, but the spaces placed around it still appear.
    ''' </summary>
    Dim mk1row, mk2title, mk3id, mk4len, mk5pid, mk6picw, mk7pich, mk8day, mk9diy, mk10oder As String
    ''' <summary>
    ''' Fragments for the channel tag that Button7 builds: row, reid, type and typeid come from text
    ''' boxes, and the currentstyle attribute is chosen by CheckBox1. Like the arclist fields,
    ''' Button7 reassigns all five on every press, so they carry nothing from one click to the next.
    ''' </summary>
    Dim mknavrow, mknavreid, mknavtype, mktypeid, mknavstyle As String
    ''' <summary>
    ''' Fragments used by three different builders. mkctext, mkcrow and mkctype belong to the flink
    ''' tag of Button5_Click_1, mklist belongs to the pagesize list tag of Button14, and mkp belongs
    ''' to the perpage list tag of Button18. No two builders write the same field, so pressing one
    ''' builder cannot change another builder's parts.
    ''' </summary>
    Dim mkctext, mkcrow, mkctype, mklist, mkp As String
    ''' <summary>
    ''' Pieces of the pagelist tag that Button9 builds. The first seven hold one listitem word each,
    ''' with its trailing comma, or Nothing when the matching check box is clear. mklistsize holds
    ''' the whole listsize attribute. The order of words in the output is set by the order of the
    ''' final concatenation, not by the order of these declarations or of the check boxes.
    ''' </summary>
    Dim mkindex, mkpre, mkpageno, mknext, mkend, mkoption, mkinfo, mklistsize As String
    ''' <summary>
    ''' Fragments for the tag tag that Button20 builds: row comes from TextBox22, sort from
    ''' ComboBox1 and getall from ComboBox2. Each one is Nothing when its input is empty.
    ''' </summary>
    Dim mktagrow, mktagsort, mktaggetall As String

    ''' <summary>
    ''' Each RadioButton handler replaces the whole of RichTextBox1 with one fixed piece of text.
    ''' Nothing is appended, so only the last change shows. CheckedChanged fires when a button
    ''' becomes checked and again when it becomes unchecked. The handlers do not test Checked, so
    ''' they write their text in both cases.
    ''' </summary>
    Private Sub RadioButton24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton24.CheckedChanged
        ' The leading space is part of the output text and is copied along with the tag.
        RichTextBox1.Text = " {dede:field name='position'/}"
    End Sub

    ''' <summary>
    ''' Writes the prenext tag with get='pre'. RadioButton22 below writes the same tag with
    ''' get='next', so the two outputs differ only in that attribute value.
    ''' </summary>
    Private Sub RadioButton23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton23.CheckedChanged
        RichTextBox1.Text = "{dede:prenext get='pre'/}"
    End Sub

    Private Sub RadioButton22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton22.CheckedChanged
        RichTextBox1.Text = "{dede:prenext get='next'/}"
    End Sub

    ''' <summary>
    ''' Writes the field tag in its name-attribute form. RadioButton76 writes exactly the same text,
    ''' so a change to this string should be made in both handlers.
    ''' </summary>
    Private Sub RadioButton57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton57.CheckedChanged
        RichTextBox1.Text = "{dede:field name='image'/}"
    End Sub

    Private Sub RadioButton26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton26.CheckedChanged
        ' Uses the dotted field form. Other handlers in this file write fields with a name
        ' attribute instead, and each button keeps the form written in its own string.
        RichTextBox1.Text = "{dede:field.title/}"
    End Sub

    Private Sub RadioButton21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton21.CheckedChanged
        RichTextBox1.Text = "{dede:field.source/}"
    End Sub

    Private Sub RadioButton20_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton20.CheckedChanged
        RichTextBox1.Text = "{dede:field.writer/}"
    End Sub

    Private Sub RadioButton29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton29.CheckedChanged
        RichTextBox1.Text = "{dede:field.body/}"
    End Sub

    Private Sub RadioButton28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton28.CheckedChanged
        RichTextBox1.Text = "{dede:adminname/}"

    End Sub

    Private Sub RadioButton27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton27.CheckedChanged
        RichTextBox1.Text = "{dede:field.description/}"
    End Sub

    ''' <summary>
    ''' Close raises FormClosing before the form goes. A FormClosing handler that sets Cancel would
    ''' keep the form open.
    ''' </summary>
    Private Sub 退出程序ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出程序ToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub 学习视频ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 学习视频ToolStripMenuItem.Click
        ' Form3 is the Visual Basic default instance. Show opens it without blocking this form. A
        ' second click reuses the window that is already open, and once it has been closed the
        ' next access creates a new instance.
        Form3.Show() '显示新窗口
    End Sub

    ''' <summary>
    ''' Opens Form4 the same way Form3 is opened above: modeless, through the default instance, and
    ''' reusing a window that is already open on later clicks.
    ''' </summary>
    Private Sub Qq交流群ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Qq交流群ToolStripMenuItem.Click
        Form4.Show()
    End Sub

    Private Sub 仿站学习ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 仿站学习ToolStripMenuItem.Click
   
    End Sub

    ''' <summary>
    ''' The Handles clause lists two events, so the menu item and Label22 both open the same page
    ''' through this one method. Changing the address here changes it for both.
    ''' </summary>
    Private Sub VIP培训ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VIP培训ToolStripMenuItem.Click, Label22.Click
        ' Shell starts explorer with the address as its argument and returns without waiting.
        ' Shell throws FileNotFoundException when the program cannot be found, and nothing here
        ' catches it.
        Shell("explorer http://www.webtools.example/vip.html", vbMinimizedFocus)
    End Sub

    Private Sub RadioButton56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' This method has no Handles clause. RadioButton93's Handles clause is on
    ''' RadioButton93_CheckedChanged_1 further down, which writes a whole tag block rather than this
    ''' text.
    ''' </summary>
    Private Sub RadioButton93_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "搜索页_{dede:global.cfg_webname/}"
    End Sub

    Private Sub RadioButton92_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{dede:field name='keywords'/}"
    End Sub

    Private Sub RadioButton91_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{dede:field name='description' function='html2text(@me)'/}"
    End Sub

    ''' <summary>
    ''' The method with RadioButton74's Handles clause is RadioButton74_CheckedChanged_1 below, and
    ''' it writes this same text.
    ''' </summary>
    Private Sub RadioButton74_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{dede:global name='keyword' function='RemoveXSS(@me)'/}"
    End Sub

    Private Sub RadioButton73_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton73.CheckedChanged
        RichTextBox1.Text = "[field:stime/]"
    End Sub

    Private Sub RadioButton72_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton72.CheckedChanged
        ' The two trailing spaces are part of the output text.
        RichTextBox1.Text = "{dede:pagelist listsize='4'/}  "
    End Sub

    ''' <summary>
    ''' RadioButton39 and RadioButton63 write the same [field:typename/] text, so a change to the
    ''' tag text means editing all three strings.
    ''' </summary>
    Private Sub RadioButton71_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton71.CheckedChanged
        RichTextBox1.Text = "[field:typename/]"
    End Sub

    Private Sub RadioButton70_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton70.CheckedChanged
        RichTextBox1.Text = "[field:typeurl/]"
    End Sub

    Private Sub RadioButton69_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton69.CheckedChanged
        ' The three dots after the tag are literal text and are copied with it. RadioButton82's
        ' handler without a Handles clause has the same string.
        RichTextBox1.Text = "[field:description/]..."
    End Sub

    ''' <summary>
    ''' Show returns at once, so this form stays usable while search is open.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        search.Show()
    End Sub

    Private Sub RadioButton68_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton68.CheckedChanged
        RichTextBox1.Text = "[field:click/]"
    End Sub

    Private Sub RadioButton65_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton65.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_basehost/}"
    End Sub

    Private Sub RadioButton38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton38.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_indexurl/}"
    End Sub

    Private Sub RadioButton37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton37.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_indexname/}"
    End Sub

    Private Sub RadioButton36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton36.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_webname/}"
    End Sub

    Private Sub RadioButton34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton34.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_powerby/}"
    End Sub

    Private Sub RadioButton33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton33.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_keywords/}"
    End Sub

    Private Sub RadioButton32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton32.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_description/}"
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
     
    End Sub

    ''' <summary>
    ''' Builds the opening arclist tag from ten text boxes in this output order: row (TextBox1),
    ''' titlelen (TextBox3), typeid (TextBox2), infolen (TextBox4), typeid again (TextBox11),
    ''' imgwidth (TextBox5), imgheight (TextBox6), subday (TextBox8), flag (TextBox9) and orderby
    ''' (TextBox10). The box numbers do not follow the output order. Values are not checked, so
    ''' letters typed into a numeric box pass straight into the tag.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        '单条件
        If TextBox1.Text = Nothing Then
            ' For a String, = Nothing is true for "" as well, so this branch runs for an empty
            ' box. A box holding only spaces counts as filled, and its spaces go into the
            ' attribute. Every branch below follows the same rule.
            mk1row = Nothing
        ElseIf TextBox1.Text <> Nothing Then
            ' The text is inserted as typed, with no trimming or escaping. A single quote in the
            ' box ends the attribute value early.
            mk1row = "row='" & TextBox1.Text & "'"
        End If
        If TextBox3.Text = Nothing Then
            mk2title = Nothing
        ElseIf TextBox3.Text <> Nothing Then
            mk2title = "titlelen='" & TextBox3.Text & "'"
        End If
        If TextBox2.Text = Nothing Then
            mk3id = Nothing
        ElseIf TextBox2.Text <> Nothing Then
            mk3id = "typeid='" & TextBox2.Text & "'"
        End If
        If TextBox4.Text = Nothing Then
            mk4len = Nothing
        ElseIf TextBox4.Text <> Nothing Then
            mk4len = "infolen='" & TextBox4.Text & "'"
        End If
        If TextBox11.Text = Nothing Then
            mk5pid = Nothing
        ElseIf TextBox11.Text <> Nothing Then
            ' TextBox2 and TextBox11 both produce a typeid attribute. When both are filled the tag
            ' carries typeid twice, with TextBox2's value first.
            mk5pid = "typeid='" & TextBox11.Text & "'"
        End If
        If TextBox5.Text = Nothing Then
            mk6picw = Nothing
        ElseIf TextBox5.Text <> Nothing Then
            mk6picw = "imgwidth='" & TextBox5.Text & "'"
        End If
        If TextBox6.Text = Nothing Then
            mk7pich = Nothing
        ElseIf TextBox6.Text <> Nothing Then
            mk7pich = "imgheight='" & TextBox6.Text & "'"
        End If
        If TextBox8.Text = Nothing Then
            mk8day = Nothing
        ElseIf TextBox8.Text <> Nothing Then
            mk8day = "subday='" & TextBox8.Text & "'"
        End If
        If TextBox9.Text = Nothing Then
            mk9diy = Nothing
        ElseIf TextBox9.Text <> Nothing Then
            ' flag and orderby are the only arclist attributes written with a space before the
            ' equals sign, and that space goes into the output. For example, TextBox9 = "c" gives
            ' flag ='c'.
            mk9diy = "flag ='" & TextBox9.Text & "'"
        End If
        ' After this last test the ten fields are joined with single spaces. With all ten boxes
        ' empty the result is "{dede:arclist" followed by ten spaces and "}": one space after the
        ' tag name and nine separators.
        If TextBox10.Text = Nothing Then
            mk10oder = Nothing
        ElseIf TextBox10.Text <> Nothing Then
            mk10oder = "orderby ='" & TextBox10.Text & "'"
        End If
        ' Every part is joined with one space whether or not it is empty. For example, TextBox1 =
        ' "10" and TextBox3 = "30" with the other eight boxes empty gives "{dede:arclist row='10'
        ' titlelen='30'" followed by eight spaces and "}". The tag is left open; RadioButton55
        ' writes "{/dede:arclist}".
        RichTextBox1.Text = "{dede:arclist " & mk1row & " " & mk2title & " " & mk3id & " " & mk4len & " " & mk5pid & " " & mk6picw & " " & mk7pich & " " & mk8day & " " & mk9diy & " " & mk10oder & "}"

    End Sub

    Private Sub RadioButton60_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Opens flag without blocking this form. No code in this file reads any value back from it.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        flag.Show()

    End Sub
   
    ''' <summary>
    ''' This method has no Handles clause. Button5's Click event is bound to Button5_Click_1 further
    ''' down, which builds the flink tag.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        arclist.Show()
    End Sub

    ''' <summary>
    ''' Opens oderby with the same modeless pattern as flag. No code in this file reads any value
    ''' back from it.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        oderby.Show()
    End Sub

    ''' <summary>
    ''' Builds the opening channel tag: row from TextBox12, reid from TextBox14, type from TextBox15
    ''' and typeid from TextBox21.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If TextBox12.Text = Nothing Then
            mknavrow = Nothing
        ElseIf TextBox12.Text <> Nothing Then
            mknavrow = "row='" & TextBox12.Text & "'"
        End If
        If TextBox14.Text = Nothing Then
            mknavreid = Nothing
        ElseIf TextBox14.Text <> Nothing Then
            mknavreid = "reid='" & TextBox14.Text & "'"
        End If
        If TextBox15.Text = Nothing Then
            mknavtype = Nothing
        ElseIf TextBox15.Text <> Nothing Then
            ' type and typeid are written with a space before the equals sign, unlike row and
            ' reid, and that space appears in the output.
            mknavtype = "type ='" & TextBox15.Text & "'"
        End If
        If TextBox21.Text = Nothing Then
            mktypeid = Nothing
        ElseIf TextBox21.Text <> Nothing Then
            mktypeid = "typeid ='" & TextBox21.Text & "'"
        End If

        ' CheckBox1 is read only when Button7 is pressed. Toggling it by itself does not change
        ' the output.
        If CheckBox1.Checked = False Then
            ' Example: TextBox12 = "8", the other three boxes empty and CheckBox1 clear give
            ' "{dede:channel row='8'" followed by six spaces and "}". The four separators add five
            ' spaces and the space before the closing brace adds one more, and all of them stay
            ' even when their fields are empty.
            mknavstyle = Nothing
        ElseIf CheckBox1.Checked = True Then
            ' The currentstyle value is wrapped in double quotes, so the single quotes in the HTML
            ' inside it do not end it. ~typelink~ and ~typename~ are written literally; this tool
            ' does not replace them.
            mknavstyle = "currentstyle=""<li><a href='~typelink~' class='thisclass'>~typename~</a> </li>"""
        End If
        ' With every input empty the result is "{dede:channel" followed by seven spaces and "}".
        ' The tag is left open; RadioButton54 writes "{/dede:channel}".
        RichTextBox1.Text = "{dede:channel " & mknavrow & " " & mknavreid & " " & mknavtype & " " & mktypeid & "  " & mknavstyle & " }"

    End Sub

    Private Sub RadioButton39_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton39.CheckedChanged
        RichTextBox1.Text = "[field:typename/]"
    End Sub

    Private Sub RadioButton58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton58.CheckedChanged

        RichTextBox1.Text = "[field:typelink/]"

    End Sub

    ''' <summary>
    ''' This _1 method carries RadioButton60's Handles clause. The RadioButton60_CheckedChanged
    ''' declared earlier has none.
    ''' </summary>
    Private Sub RadioButton60_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton60.CheckedChanged
        RichTextBox1.Text = "[field:title/]"
    End Sub

    Private Sub RadioButton59_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton59.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub RadioButton61_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton61.CheckedChanged
        ' The function attribute is wrapped in double quotes, so the single quotes inside MyDate
        ' stand as they are.
        RichTextBox1.Text = "[field:pubdate function=""MyDate('m-d',@me)""/]"
    End Sub

    Private Sub RadioButton63_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton63.CheckedChanged
        RichTextBox1.Text = "[field:typename/]"
    End Sub

    Private Sub RadioButton62_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton62.CheckedChanged
        RichTextBox1.Text = "[field:typeurl/]"
    End Sub

    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
 
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub RadioButton53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton53.CheckedChanged
        ' The space before "/]" is part of the output text.
        RichTextBox1.Text = "[field:pubdate function=""GetDateTimeMK(@me)"" /]"
    End Sub

    ''' <summary>
    ''' The trailing space is part of the output. RadioButton52 and RadioButton49 below also end
    ''' their text with a space.
    ''' </summary>
    Private Sub RadioButton51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton51.CheckedChanged
        RichTextBox1.Text = "[field:scores/] "
    End Sub

    Private Sub RadioButton52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton52.CheckedChanged
        RichTextBox1.Text = "[field:click/] "

    End Sub

    Private Sub RadioButton49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton49.CheckedChanged
        RichTextBox1.Text = "[field:language/] "
    End Sub

    ''' <summary>
    ''' This method has no Handles clause. RadioButton48's bound handler,
    ''' RadioButton48_CheckedChanged_1, writes [field:title/] instead of this pubdate tag.
    ''' </summary>
    Private Sub RadioButton48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        RichTextBox1.Text = "[field:pubdate function=""GetDateTimeMK(@me)"" /]"
    End Sub

    Private Sub RadioButton47_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton47.CheckedChanged
        ' Unlike the pubdate handlers, this function attribute is wrapped in single quotes.
        ' GetRankStar(@me) contains no quote of its own, so the value needs no outer double
        ' quotes.
        RichTextBox1.Text = "[field:softrank function='GetRankStar(@me)'/]"
    End Sub

    ''' <summary>
    ''' Opens navtype modelessly. No code in this file reads any value back from it.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        navtype.Show()

    End Sub

    ''' <summary>
    ''' Every handler replaces the whole box, so the opening channel tag from Button7 and this
    ''' closing tag can never be in the box at the same time. Each piece has to be taken out before
    ''' the next button is used.
    ''' </summary>
    Private Sub RadioButton54_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton54.CheckedChanged
        RichTextBox1.Text = "{/dede:channel}"
    End Sub

    ''' <summary>
    ''' This is the closing tag for the block that Button3 opens. As with the channel pair, the
    ''' opening and closing tags are produced by separate clicks.
    ''' </summary>
    Private Sub RadioButton55_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton55.CheckedChanged
        RichTextBox1.Text = "{/dede:arclist}"
    End Sub

    ''' <summary>
    ''' Clears every text box, both combo boxes and the output box. Check box states and radio
    ''' selections are kept, so Button7 and Button9 still see the old ticks. Clicking a radio button
    ''' that is already checked raises no CheckedChanged, so it will not refill the box.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' Setting Text to Nothing leaves the box empty. Both the = Nothing tests and the = ""
        ' tests in the builders then treat the box as unfilled.
        TextBox1.Text = Nothing
        TextBox3.Text = Nothing
        TextBox2.Text = Nothing
        TextBox4.Text = Nothing
        TextBox11.Text = Nothing
        TextBox5.Text = Nothing
        TextBox6.Text = Nothing
        TextBox8.Text = Nothing
        TextBox9.Text = Nothing
        TextBox10.Text = Nothing
        TextBox12.Text = Nothing
        TextBox14.Text = Nothing
        TextBox15.Text = Nothing
        ' TextBox18, TextBox19 and TextBox17 are the titlelen, row and type inputs that
        ' Button5_Click_1 reads.
        TextBox18.Text = Nothing
        TextBox19.Text = Nothing
        TextBox17.Text = Nothing
        TextBox16.Text = Nothing
        ' TextBox7 feeds Button9's listsize, TextBox13 feeds Button18's perpage and TextBox16
        ' feeds Button14's pagesize.
        TextBox7.Text = Nothing
        RichTextBox1.Text = Nothing
        TextBox13.Text = Nothing
        TextBox20.Text = Nothing
        TextBox21.Text = Nothing
        TextBox22.Text = Nothing
        ' ComboBox1 and ComboBox2 are the sort and getall inputs that Button20 reads.
        ComboBox1.Text = Nothing
        ComboBox2.Text = Nothing
        

    End Sub

    Private Sub TextBox12_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox12.TextChanged

    End Sub

    Private Sub 记事本ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 记事本ToolStripMenuItem.Click
        ' The path is fixed to C:\WINDOWS\system32. On a system where Windows is installed
        ' elsewhere, Shell throws FileNotFoundException, which this handler does not catch.
        ' vbMaximizedFocus opens Notepad maximized and in front.
        Shell("C:\WINDOWS\system32\notepad.exe ", vbMaximizedFocus)
    End Sub

    Private Sub 计算器ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' vbMinimizedNoFocus starts the program minimized and leaves focus on this tool. The same
        ' path rule applies here as for Notepad.
        Shell("C:\WINDOWS\system32\calc.exe ", vbMinimizedNoFocus)
    End Sub

    ''' <summary>
    ''' Launches the program the same way as Notepad above, with a fixed system32 path, and opens it
    ''' maximized and in front.
    ''' </summary>
    Private Sub 画图ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("C:\WINDOWS\system32\mspaint.exe ", vbMaximizedFocus)

    End Sub

   ''' <summary>
   ''' The run of spaces before the greeting is literal and shifts it to the right in the output
   ''' box. Any handler here that writes the box replaces the greeting.
   ''' </summary>
   Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs)
       RichTextBox1.Text = "                   欢迎使用Monkey建站工具箱！"
   End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Opens flink modelessly. The flink tag itself is built on this form by Button5_Click_1.
        flink.Show()
    End Sub

    Private Sub RadioButton75_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton75.CheckedChanged
        ' Opening product image list tag. RadioButton56's bound handler writes the matching
        ' closing tag.
        RichTextBox1.Text = "{dede:productimagelist}"
    End Sub

    Private Sub RadioButton56_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton56.CheckedChanged
        RichTextBox1.Text = "{/dede:productimagelist}"
    End Sub

    Private Sub RadioButton67_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton67.CheckedChanged
        RichTextBox1.Text = "[field:imgsrc/]"
    End Sub

    Private Sub RadioButton66_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton66.CheckedChanged
        ' Produces a javascript: call as text. Both of its arguments are in single quotes, and the
        ' first argument is the [field:imgsrc/] placeholder.
        RichTextBox1.Text = "javascript:ChangePic('[field:imgsrc/]', '#bigpicimg');"
    End Sub

    Private Sub RadioButton64_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton64.CheckedChanged
        RichTextBox1.Text = "[field:text/]"
    End Sub

    Private Sub RadioButton76_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton76.CheckedChanged
        ' Produces the same text as RadioButton57's handler.
        RichTextBox1.Text = "{dede:field name='image'/}"
    End Sub

    Private Sub RadioButton19_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton19.CheckedChanged
        ' The href value is wrapped in double quotes, so the single quotes inside the nested tags
        ' do not end it. A space is kept after "href=".
        RichTextBox1.Text = "<a href= ""{dede:global name='cfg_phpurl'/}/stow.php?aid={dede:field.id/}"">收藏</a>"
    End Sub

    Private Sub RadioButton85_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton85.CheckedChanged
        ' The space before the slash in [field:tag /] is kept. RadioButton93 embeds the same text
        ' inside its tag block.
        RichTextBox1.Text = "[field:tag /]"
    End Sub

    Private Sub RadioButton86_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton86.CheckedChanged
        RichTextBox1.Text = "[field:link/]"
    End Sub

    ''' <summary>
    ''' The Handles clauses for RadioButton77, 78, 79, 80, 82 and 83 are on the _1 methods further
    ''' down, and those methods write different text from the methods here that have no Handles
    ''' clause.
    ''' </summary>
    Private Sub RadioButton81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:title/]"
    End Sub

    Private Sub RadioButton80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub RadioButton79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{@me['litpic']}"
    End Sub

    Private Sub RadioButton78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{@me['arcurl']}"
    End Sub

    Private Sub RadioButton77_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:pubdate function=""GetDateTimeMK(@me)""/]"

    End Sub

    Private Sub RadioButton84_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:click/]"
    End Sub

    Private Sub RadioButton83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:scores/]"
    End Sub

    Private Sub RadioButton82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "[field:description/]..."
    End Sub

    ''' <summary>
    ''' Opens mksj modelessly through the same Show pattern as the other windows.
    ''' </summary>
    Private Sub 软件升级ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 软件升级ToolStripMenuItem.Click
        mksj.Show()
    End Sub

    Private Sub 命令提示符ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Starts minimized without focus, so the console window stays behind this tool.
        Shell("C:\WINDOWS\system32\cmd.exe ", vbMinimizedNoFocus)
    End Sub

    ''' <summary>
    ''' Starts mstsc.exe minimized and without focus, using the same fixed system32 path rule as the
    ''' other system tools.
    ''' </summary>
    Private Sub 远程桌面连接ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("C:\WINDOWS\system32\mstsc.exe ", vbMinimizedNoFocus)
    End Sub

    Private Sub 菜单3ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        
    End Sub


    Private Sub 菜单1ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 菜单1ToolStripMenuItem.Click
        ' Does the same as the exit menu item and closes this form.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens articleshow modelessly. Nothing in this file reads any value back from it.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        articleshow.Show()
    End Sub

    ''' <summary>
    ''' Writes a complete flink block in one step: the opening tag, one [field:link /] item and the
    ''' closing tag. TextBox18 gives titlelen, TextBox19 gives row, and TextBox17 gives type. Empty
    ''' boxes leave their separating spaces behind, as in Button3.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        If TextBox18.Text = Nothing Then
            mkctext = Nothing
        ElseIf TextBox18.Text <> Nothing Then
            mkctext = "titlelen='" & TextBox18.Text & "'"
        End If
        If TextBox19.Text = Nothing Then
            mkcrow = Nothing
        ElseIf TextBox19.Text <> Nothing Then
            mkcrow = "row='" & TextBox19.Text & "'"
        End If
        If TextBox17.Text = Nothing Then
            mkctype = Nothing
        ElseIf TextBox17.Text <> Nothing Then
            mkctype = "type='" & TextBox17.Text & "'"
        End If
        ' Example: TextBox19 = "10" with TextBox18 and TextBox17 empty gives "{dede:flink
        ' row='10' } [field:link /] {/dede:flink}". That output has two spaces after flink and one
        ' space before the first closing brace.
        RichTextBox1.Text = "{dede:flink " & mkctext & " " & mkcrow & " " & mkctype & "} [field:link /] {/dede:flink}"
      
    End Sub

    ''' <summary>
    ''' Visual Basic names are case-insensitive, so show here calls the same Show method used
    ''' elsewhere.
    ''' </summary>
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        list_art.show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        list_soft.Show()
    End Sub

    Private Sub RadioButton99_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton99.CheckedChanged
        RichTextBox1.Text = "[field:title/]"

    End Sub

    Private Sub RadioButton98_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton98.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub RadioButton95_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton95.CheckedChanged
        RichTextBox1.Text = "[field:typelink/]"
    End Sub

    Private Sub RadioButton97_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton97.CheckedChanged
        RichTextBox1.Text = "[field:picname/]"
    End Sub

    ''' <summary>
    ''' RadioButton98 above writes the same [field:arcurl/] text.
    ''' </summary>
    Private Sub RadioButton96_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton96.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    ''' <summary>
    ''' Writes only the opening list tag; RadioButton77 and RadioButton79 write "{/dede:list}". An
    ''' empty TextBox16 gives "{dede:list }".
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        If TextBox16.Text = Nothing Then
            mklist = Nothing
        ElseIf TextBox16.Text <> Nothing Then
            ' pagesize is written with a space before the equals sign. Button18 writes perpage
            ' without one. For example, TextBox16 = "10" gives "{dede:list pagesize ='10'}".
            mklist = "pagesize ='" & TextBox16.Text & "'"
        End If
        RichTextBox1.Text = "{dede:list " & mklist & "}"
    End Sub

    Private Sub RadioButton77_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton77.CheckedChanged
        RichTextBox1.Text = "{/dede:list}"
    End Sub

    ''' <summary>
    ''' Opens list_pages modelessly.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        list_pages.Show()

    End Sub

    Private Sub CheckBox7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged

    End Sub

    ''' <summary>
    ''' Opens pges modelessly.
    ''' </summary>
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        pges.Show()
    End Sub

    ''' <summary>
    ''' Builds the listitem value from the check boxes. The order is always index, pre, pageno,
    ''' next, end, option, info, whatever order the boxes were ticked in. Every item except info
    ''' ends with a comma, so without info the list ends in a comma. For example, CheckBox3,
    ''' CheckBox6 and CheckBox2 ticked with TextBox7 = "5" gives {dede:pagelist
    ''' listitem="index,next,info" listsize="5"/}. With no box ticked listitem is "".
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The box numbers do not follow the output order: CheckBox3 gives index, 5 gives pre, 7
        ' pageno, 6 next, 4 end, 8 option and 2 info. To move a word in the output, change its
        ' place in the final concatenation, not the order of these tests.
        If CheckBox3.Checked = False Then
            mkindex = Nothing
        ElseIf CheckBox3.Checked = True Then
            mkindex = "index,"
        End If
        If CheckBox5.Checked = False Then
            mkpre = Nothing
        ElseIf CheckBox5.Checked = True Then
            mkpre = "pre,"
        End If
        If CheckBox7.Checked = False Then
            mkpageno = Nothing
        ElseIf CheckBox7.Checked = True Then
            mkpageno = "pageno,"
        End If
        If CheckBox6.Checked = False Then
            mknext = Nothing
        ElseIf CheckBox6.Checked = True Then
            mknext = "next,"
        End If
        If CheckBox4.Checked = False Then
            mkend = Nothing
        ElseIf CheckBox4.Checked = True Then
            mkend = "end,"
        End If
        If CheckBox8.Checked = False Then
            mkoption = Nothing
        ElseIf CheckBox8.Checked = True Then
            mkoption = "option,"
        End If
        ' Example without info: with only CheckBox5 and CheckBox4 ticked and TextBox7 empty, the
        ' result is {dede:pagelist listitem="pre,end," /}. The trailing comma stays and a space
        ' comes before the slash.
        If CheckBox2.Checked = False Then
            mkinfo = Nothing
        ElseIf CheckBox2.Checked = True Then
            mkinfo = "info"
        End If
        ' This test compares with "" rather than Nothing. For a String both tests give the same
        ' result.
        If TextBox7.Text = "" Then
            mklistsize = Nothing
        ElseIf TextBox7.Text <> "" Then
            ' listsize is written in double quotes, unlike the single-quoted attributes from Button3.
            mklistsize = "listsize=""" & TextBox7.Text & """"
        End If
        ' When TextBox7 is empty, a lone space remains before "/}".
        RichTextBox1.Text = "{dede:pagelist listitem=""" & mkindex & mkpre & mkpageno & mknext & mkend & mkoption & mkinfo & """ " & mklistsize & "/}"

    End Sub

    Private Sub RadioButton50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' The date format sits inside a double-quoted function attribute, so its single quotes stay
    ''' inside it. This is the curly-brace form. RadioButton100 and RadioButton112 write the same
    ''' format inside square-bracket field tags.
    ''' </summary>
    Private Sub RadioButton25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton25.CheckedChanged
        RichTextBox1.Text = "{dede:field.pubdate function=""MyDate('Y-m-d H:i',@me)""/}"
    End Sub

  
    Private Sub RadioButton11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton11.CheckedChanged
        ' Writes one long script element. The src value is double-quoted so the nested
        ' single-quoted field names survive, type is single-quoted and language is double-quoted.
        ' The & characters in the query string are written as they are.
        RichTextBox1.Text = "<script src=""{dede:field name='phpurl'/}/count.php?view=yes&aid={dede:field name='id'/}&mid={dede:field name='mid'/}"" type='text/javascript' language=""javascript""></script>"
    End Sub

    Private Sub RadioButton18_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton18.CheckedChanged
        ' Built like RadioButton19's link, with the title tag added as a second query parameter
        ' after &title=.
        RichTextBox1.Text = "<a href= ""{dede:global name='cfg_phpurl'/}/erraddsave.php?aid={dede:field.id/}&title={dede:field.title/}"">挑错</a>"
    End Sub

    Private Sub RadioButton17_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton17.CheckedChanged
        ' Follows the same href pattern as RadioButton19 and RadioButton18, pointing at a
        ' different script.
        RichTextBox1.Text = "<a href= ""{dede:global name='cfg_phpurl'/}/recommend.php?aid={dede:field.id/}"">推荐</a>"
    End Sub

    Private Sub RadioButton16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton16.CheckedChanged
        RichTextBox1.Text = "标签未整理"
    End Sub

    Private Sub RadioButton40_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton40.CheckedChanged
        ' RadioButton40, RadioButton35 and RadioButton30 write the same texts as RadioButton36,
        ' RadioButton33 and RadioButton32 above.
        RichTextBox1.Text = "{dede:global.cfg_webname/}"

    End Sub

    Private Sub RadioButton35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton35.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_keywords/}"
    End Sub

    Private Sub RadioButton30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton30.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_description/}"
    End Sub

    Private Sub RadioButton43_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton43.CheckedChanged
        ' RadioButton43 and RadioButton46 write identical text: the title tag, an underscore, then
        ' the site-name tag.
        RichTextBox1.Text = "{dede:field.title/}_{dede:global.cfg_webname/}"
    End Sub

    Private Sub RadioButton42_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton42.CheckedChanged
        RichTextBox1.Text = "{dede:field name='keywords'/}"
    End Sub

    Private Sub RadioButton41_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton41.CheckedChanged
        ' The two spaces before function are part of the output. RadioButton91's handler without a
        ' Handles clause writes the same tag with one space.
        RichTextBox1.Text = "{dede:field name='description'  function='html2text(@me)'/}"
    End Sub

    Private Sub RadioButton46_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton46.CheckedChanged
        RichTextBox1.Text = "{dede:field.title/}_{dede:global.cfg_webname/}"
    End Sub

    Private Sub RadioButton45_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton45.CheckedChanged
        ' Uses the dotted keywords form, while RadioButton42 writes keywords through a name
        ' attribute.
        RichTextBox1.Text = "{dede:field.keywords/}"

    End Sub

    Private Sub RadioButton44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton44.CheckedChanged
        RichTextBox1.Text = "{dede:field.description  function='html2text(@me)'/}"
    End Sub

    Private Sub RadioButton48_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton48.CheckedChanged
        RichTextBox1.Text = "[field:title/]"
    End Sub

    ''' <summary>
    ''' This _1 method carries RadioButton50's Handles clause.
    ''' </summary>
    Private Sub RadioButton50_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton50.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub ToolStripStatusLabel3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripStatusLabel3.Click
        ' Opens an address through explorer in the same way as Label22's handler.
        ' ToolStripStatusLabel3 has its own address string, so the two must be edited separately.
        Shell("explorer http://www.webtools.example/vip.htm", vbMinimizedFocus)

    End Sub

    Private Sub RadioButton78_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton78.CheckedChanged
        ' Writes the global base-URL tag followed by a fixed path, so the output is a complete
        ' address for the template.
        RichTextBox1.Text = "{dede:global.cfg_cmsurl/}/plus/heightsearch.php"

    End Sub

    ''' <summary>
    ''' Writes the same list tag as Button14, but with perpage in single quotes taken from
    ''' TextBox13. Both buttons write into the same output box, so only the last one pressed shows.
    ''' </summary>
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        If TextBox13.Text = "" Then
            ' Here the code compares with "" and assigns "" instead of Nothing. Both add no
            ' characters in the concatenation, so an empty box gives "{dede:list }", and TextBox13
            ' = "20" gives "{dede:list perpage='20'}".
            mkp = ""
        ElseIf TextBox13.Text <> "" Then
            mkp = "perpage='" & TextBox13.Text & "'"
        End If
        RichTextBox1.Text = "{dede:list " & mkp & "}"
    End Sub

    ''' <summary>
    ''' This _1 method carries RadioButton74's Handles clause and writes the same text as the
    ''' earlier method without one.
    ''' </summary>
    Private Sub RadioButton74_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton74.CheckedChanged
        RichTextBox1.Text = "{dede:global name='keyword' function='RemoveXSS(@me)'/}"
    End Sub

    ''' <summary>
    ''' RadioButton77's bound handler writes this same closing tag.
    ''' </summary>
    Private Sub RadioButton79_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton79.CheckedChanged
        RichTextBox1.Text = "{/dede:list}"
    End Sub

    Private Sub RadioButton83_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton83.CheckedChanged
        ' Writes the skin tag followed by a fixed folder name and a trailing slash. RadioButton82
        ' below does the same for its own folder.
        RichTextBox1.Text = "{dede:global.cfg_templets_skin/}/style/"
    End Sub

    Private Sub RadioButton82_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton82.CheckedChanged
        RichTextBox1.Text = "{dede:global.cfg_templets_skin/}/images/"
    End Sub

    Private Sub RadioButton80_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton80.CheckedChanged
        ' The file name is fixed in the string, so every press writes the same include.
        RichTextBox1.Text = "{dede:include filename=""head.htm""/}"
    End Sub

   
    Private Sub RadioButton87_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton87.CheckedChanged
        ' This is the closing tag for the opening tag that Button20 builds.
        RichTextBox1.Text = "{/dede:tag}"
    End Sub

    Private Sub RadioButton93_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton93.CheckedChanged
        ' Writes a complete block with fixed sort and getall values and one link item. Button20
        ' writes only the opening tag, but takes row, sort and getall from the inputs.
        RichTextBox1.Text = "{dede:tag sort='new' getall='0'}<a href='[field:link/]'>[field:tag /]</a> {/dede:tag}"
    End Sub

    Private Sub RadioButton88_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton88.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub RadioButton89_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton89.CheckedChanged
        RichTextBox1.Text = "[field:litpic/]"
    End Sub

    Private Sub RadioButton90_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton90.CheckedChanged
        RichTextBox1.Text = "[field:title/]"
    End Sub

    ''' <summary>
    ''' RadioButton108 writes the matching closing tag. As with the other pairs, the two are
    ''' produced by separate clicks.
    ''' </summary>
    Private Sub RadioButton109_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton109.CheckedChanged
        RichTextBox1.Text = "{dede:datalist}"
    End Sub

    Private Sub RadioButton108_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton108.CheckedChanged
        RichTextBox1.Text = "{/dede:datalist}"
    End Sub

    ''' <summary>
    ''' RadioButton107 and RadioButton102 write the same pagelist tag with listsize='5'.
    ''' RadioButton72 uses '4' and adds two trailing spaces.
    ''' </summary>
    Private Sub RadioButton107_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton107.CheckedChanged
        RichTextBox1.Text = "{dede:pagelist listsize='5'/}"
    End Sub

    Private Sub RadioButton101_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton101.CheckedChanged
        RichTextBox1.Text = "[field:uname/]"
    End Sub

    Private Sub RadioButton100_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton100.CheckedChanged
        RichTextBox1.Text = "[field:dtime function=""MyDate('Y-m-d H:i',@me)""/]"
    End Sub

    Private Sub RadioButton94_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton94.CheckedChanged
        RichTextBox1.Text = "[field:title/]"
    End Sub

    Private Sub RadioButton92_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton92.CheckedChanged
        RichTextBox1.Text = "[field:face/]"
    End Sub

    Private Sub RadioButton91_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton91.CheckedChanged
        RichTextBox1.Text = "[field:ip/]"
    End Sub

    Private Sub RadioButton103_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton103.CheckedChanged
        RichTextBox1.Text = "[field:homepage/]"
    End Sub

    Private Sub RadioButton104_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton104.CheckedChanged
        RichTextBox1.Text = "[field:email/]"
    End Sub

    Private Sub RadioButton105_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton105.CheckedChanged
        RichTextBox1.Text = "[field:msg/]"
    End Sub

    Private Sub RadioButton106_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton106.CheckedChanged
        RichTextBox1.Text = "[field:qq/]"
    End Sub

    Private Sub RadioButton120_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton120.CheckedChanged
        RichTextBox1.Text = "{dede:global name='g_isadmin'/}"
    End Sub

    Private Sub RadioButton124_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton124.CheckedChanged
        ' Writes query-string text with the record id placeholder, plus job=delete. RadioButton125
        ' writes the same text without job=delete.
        RichTextBox1.Text = "guestbook.php?action=admin&job=delete&id=[field:id/]"
    End Sub

    Private Sub RadioButton125_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton125.CheckedChanged
        RichTextBox1.Text = "guestbook.php?action=admin&id=[field:id/]"
    End Sub

    Private Sub RadioButton116_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton116.CheckedChanged
        ' All attributes are double-quoted. The src value joins the site-root tag with a fixed
        ' script path.
        RichTextBox1.Text = "<script language=""javascript"" type=""text/javascript"" src=""{dede:global.cfg_cmsurl/}/include/dedeajax2.js""></script>"
    End Sub

    Private Sub RadioButton117_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton117.CheckedChanged
        RichTextBox1.Text = "[field:arctitle/]"
    End Sub

    Private Sub RadioButton119_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton119.CheckedChanged
        RichTextBox1.Text = "[field:arcurl/]"
    End Sub

    Private Sub RadioButton113_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton113.CheckedChanged
        RichTextBox1.Text = "[field:username/]"
    End Sub

    Private Sub RadioButton115_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton115.CheckedChanged
        RichTextBox1.Text = "[field:mface/]"
    End Sub

    Private Sub RadioButton114_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton114.CheckedChanged
        ' Writes an address made of the member-URL tag, a fixed path, and the username placeholder
        ' as the uid value.
        RichTextBox1.Text = "{dede:global.cfg_memberurl/}/index.php?uid=[field:username/]"
    End Sub

    Private Sub RadioButton110_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton110.CheckedChanged
        RichTextBox1.Text = "[field:face/]"
    End Sub

    Private Sub RadioButton118_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton118.CheckedChanged
        RichTextBox1.Text = "[field:ftype/]"
    End Sub

    Private Sub RadioButton111_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton111.CheckedChanged
        RichTextBox1.Text = "[field:msg/]"
    End Sub

    Private Sub RadioButton112_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton112.CheckedChanged
        RichTextBox1.Text = "[field:dtime function=""MyDate('Y-m-d H:i',@me)""/]"
    End Sub

    Private Sub RadioButton121_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton121.CheckedChanged
        ' The id placeholder is passed as the JavaScript argument without quotes.
        RichTextBox1.Text = "javascript:quoteCommet([field:id/]);"
    End Sub

    Private Sub RadioButton123_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton123.CheckedChanged
        RichTextBox1.Text = "[field:good/]"
    End Sub

    Private Sub RadioButton122_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton122.CheckedChanged
        RichTextBox1.Text = "[field:bad/]"
    End Sub

    Private Sub RadioButton102_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton102.CheckedChanged
        RichTextBox1.Text = "{dede:pagelist listsize='5'/}"
    End Sub

    ''' <summary>
    ''' Builds only the opening tag; RadioButton87 writes {/dede:tag}. ComboBox.Text is whatever the
    ''' box shows, typed or picked, so a typed value that is not in the list is used as it stands.
    ''' Example: TextBox22 = "10", ComboBox1 = "new" and ComboBox2 empty give "{dede:tag row='10'
    ''' sort='new' }". If all three inputs are empty, the result is "{dede:tag" followed by three
    ''' spaces and "}".
    ''' </summary>
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        If TextBox22.Text = Nothing Then
            mktagrow = Nothing
        ElseIf TextBox22.Text <> Nothing Then
            mktagrow = "row='" & TextBox22.Text & "'"
        End If
        If ComboBox1.Text = Nothing Then
            mktagsort = Nothing
        ElseIf ComboBox1.Text <> Nothing Then
            mktagsort = "sort='" & ComboBox1.Text & "'"
        End If
        If ComboBox2.Text = Nothing Then
            mktaggetall = Nothing
        ElseIf ComboBox2.Text <> Nothing Then
            mktaggetall = "getall='" & ComboBox2.Text & "'"
        End If
        RichTextBox1.Text = "{dede:tag " & mktagrow & " " & mktagsort & " " & mktaggetall & "}"
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        ' Opens lunbo1 modelessly.
        lunbo1.Show()
    End Sub

    ''' <summary>
    ''' Uses the same explorer launch pattern as the VIP item. The call returns without waiting.
    ''' </summary>
    Private Sub DedecmsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DedecmsToolStripMenuItem.Click
        Shell("explorer http://www.dedecms.example", vbMinimizedFocus)
    End Sub

    ''' <summary>
    ''' The Handles clause lists the menu item and ToolStripStatusLabel1, so both open the same
    ''' address.
    ''' </summary>
    Private Sub 软件官网ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 软件官网ToolStripMenuItem.Click, ToolStripStatusLabel1.Click
        Shell("explorer http://www.quatarex.example", vbMinimizedFocus)
    End Sub

    Private Sub 意见反馈ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 意见反馈ToolStripMenuItem.Click
        ' Uses the same explorer launch pattern. The address is fixed in the string.
        Shell("explorer http://www.quatarex.example/plus/guestbook.php", vbMinimizedFocus)
    End Sub

    Private Sub 软件帮助ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 软件帮助ToolStripMenuItem.Click
        ' With OkOnly the message box shows a single OK button and blocks until it is pressed. The
        ' doubled quotes in the message become literal quotation marks around the two quoted
        ' phrases.
        MsgBox("在各标签页中选择要用的标签，或填写好各项后点击""生成标签""，再点击""复制标签""即可复制生成的标签。", MsgBoxStyle.OkOnly, "Monkey提示")
    End Sub

End Class
