' Works as a template-tag picker. Each handled radio button's CheckedChanged handler overwrites
' RichTextBox1 with one fixed tag string in the {dede:...} syntax, and Button1 copies whatever
' that box holds to the clipboard. RichTextBox1 is the only state these handlers share, so the
' copy step picks up the text written by the most recent handler. The two menu handlers work apart
' from that flow: one opens a second form and the other hands a web address to the shell.
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These are declared WithEvents so that Handles clauses can bind to their events. Visual Basic
    ''' rejects a Handles clause that names a control field without WithEvents.
    ''' </summary>
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton107 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton108 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton109 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton91 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton92 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton94 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton100 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton101 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton103 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton104 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton105 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton106 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton113 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton114 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton115 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton116 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton117 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton121 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton122 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton123 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton102 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton110 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton111 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton112 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton118 As System.Windows.Forms.RadioButton
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents RadioButton119 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton120 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton124 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton125 As System.Windows.Forms.RadioButton

#Region " 建站基础 "
    '域名地址
    Private Sub RadioButton39_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RichTextBox1.Text = "{dede:global.cfg_basehost/}"
    End Sub
    '网站备案号
    Private Sub RadioButton31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton31.CheckedChanged
        ' The handler does not test RadioButton31.Checked, so it also runs when the button is
        ' cleared. It rewrites the same tag then, and the box keeps whichever tag was written
        ' last.
        RichTextBox1.Text = "{dede:global.cfg_beian/}"
    End Sub

    Private Sub MenuStrip1_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuStrip1.VisibleChanged

    End Sub

    Private Sub RadioButton54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
#End Region

#Region "顶部菜单代码"

    Private Sub 版权声明ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 版权声明ToolStripMenuItem.Click
        ' Form2 here is the Visual Basic default form instance, so repeated clicks bring up that
        ' same instance. Once it has been closed, the next access creates a new default instance.
        Form2.Show()
    End Sub

    Private Sub 作者博客ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 作者博客ToolStripMenuItem.Click
        ' Shell starts explorer with the web address as its only argument, and explorer passes the
        ' address on to the system's default handler. The process id that Shell returns is
        ' discarded.
        Shell("explorer http://author-blog.example")
    End Sub
#End Region

#Region "Button代码"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The empty check comes before any clipboard call because Clipboard.SetText throws on an
        ' empty string. With no tag chosen, the user gets a prompt instead of an exception.
        If RichTextBox1.Text = "" Then
            MsgBox("请先选择要生成的标签！", MsgBoxStyle.OkOnly, "Monkey提示")
        Else
            If RichTextBox1.Text <> "" Then
                Clipboard.Clear()
                ' The box's full text is copied exactly as shown, including braces, quotes and any
                ' surrounding markup the tag carries.
                Clipboard.SetText(RichTextBox1.Text)
                MsgBox("标签复制成功！", MsgBoxStyle.OkOnly, "Monkey提示")
            End If
        End If
    End Sub
#End Region


    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Each handler in this block writes a single field tag, where the text between "field."
        ' and "/}" selects the field. None of them checks Checked, so clearing a button rewrites
        ' its own tag too.
        RichTextBox1.Text = "{dede:field.softtype/}"
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        RichTextBox1.Text = "{dede:field.accredit/}"
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        RichTextBox1.Text = "{dede:field.language/}"
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        RichTextBox1.Text = "{dede:field.softsize/}"
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        RichTextBox1.Text = "{dede:field.filetype/}"
    End Sub

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton10.CheckedChanged
        RichTextBox1.Text = "{dede:field.os/}"
    End Sub

    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        ' The function attribute names GetRankStar with @me as its argument. It uses single quotes
        ' inside the tag, so no Visual Basic quote escaping is needed here.
        RichTextBox1.Text = "{dede:field.softrank function='GetRankStar(@me)'/}"
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ' Each doubled quote is a Visual Basic escape for one quote character. The box therefore
        ' receives {dede:field.pubdate function="GetDateMk('@me')"/}, with single quotes around
        ' @me nested inside double quotes.
        RichTextBox1.Text = "{dede:field.pubdate function=""GetDateMk('@me')""/}"
    End Sub
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        RichTextBox1.Text = "{dede:field.officialurl/}"
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        RichTextBox1.Text = "{dede:field.officialdemo/}"
    End Sub


    Private Sub RadioButton15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton15.CheckedChanged
        ' This produces a script element whose src joins two tags, and the doubled quotes become
        ' the attribute quotes. For example, with phpurl rendered as /php and id as 42, the
        ' address reads /php/disdls.php?aid=42.
        RichTextBox1.Text = "<script src=""{dede:field.phpurl/}/disdls.php?aid={dede:field.id/}"" language=""javascript""></script>"
    End Sub

    Private Sub RadioButton14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton14.CheckedChanged
        ' Unlike the dotted field tags around it, this tag names its field through a name
        ' attribute in single quotes.
        RichTextBox1.Text = "{dede:field name='softlinks'/}"
    End Sub

    Private Sub RadioButton13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton13.CheckedChanged
        RichTextBox1.Text = "{dede:field.introduce/}"
    End Sub

    Private Sub RadioButton12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton12.CheckedChanged
        ' This is a standalone tag with no field prefix, so it does not follow the field.name
        ' pattern used by the other handlers in this block.
        RichTextBox1.Text = "{dede:softmsg/}"
    End Sub


End Class
