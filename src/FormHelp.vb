''' <summary>
''' Shows the program's help window: a tree of topics on the left and a text area that fills with
''' the help text for whichever topic is picked. The load handler sets the window's icon, version
''' label, fixed border and horizontal position once. After that, each tree selection passes through
''' a single handler that matches the node's Name to a block of built-in text and writes both the
''' heading label and the body. No state is kept between selections, so topics can be chosen in any
''' order.
''' </summary>
Public Class FormHelp
    ''' <summary>
    ''' Sets up appearance and placement before the form is first shown.
    ''' </summary>
    Private Sub FormHelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Icon = My.Resources.MianOK
        ' Ver is not declared in this class, so it must come from module or shared scope; it is
        ' appended straight after the product title.
        Me.LabelVer.Text = "无忧桌面备忘录暨电子工作日志" & Ver
        ' FixedDialog keeps the user from resizing the window, so the fixed layout of tree, label
        ' and text box stays intact.
        Me.FormBorderStyle = Windows.Forms.FormBorderStyle.FixedDialog '固定窗体大小
        ' Puts the help window at the right edge of the screen, leaving room for Formmini's width
        ' beside it; with a 1920-pixel screen, a 400-pixel form and a 300-pixel Formmini, Left
        ' becomes 1220. Only Left is set, so the vertical position stays as the designer left it.
        Me.Left = My.Computer.Screen.Bounds.Width - Me.Width - Formmini.Width
    End Sub

    ''' <summary>
    ''' Builds the heading from the node's visible text and the body from a lookup on the node's
    ''' Name. A Name that matches no Case leaves NeiRong at "", so the body is cleared while the
    ''' heading still shows the node text.
    ''' </summary>
    Private Sub TreeViewMulu_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeViewMulu.AfterSelect
        Dim NeiRong As String = ""
        Dim BiaoTi As String
        Dim LiniHangFu, FenGe As String
        ' Blank-line separator used inside several topics to split the text into paragraphs.
        FenGe = vbCrLf & vbCrLf

        ' Padding the heading with line breaks above and below puts vertical space around it in
        ' the label.
        BiaoTi = vbCrLf & Me.TreeViewMulu.SelectedNode.Text & vbCrLf
        LiniHangFu = "------------------------------------------------------------------------------" & vbCrLf

        ' Matching is on the node's Name key, not its displayed text, and VB string comparison in
        ' Select Case is case-sensitive by default, so tree node names must match these literals
        ' exactly, such as "WithMe" and "rest".
        Select Case Me.TreeViewMulu.SelectedNode.Name

            Case "jianjie"
                NeiRong = "本软件适用于经常用电脑而又有许多事容易忘记，经常受到单位领导或家里领导责备的人士。可以将没有完成的任务集中起来用红字标注，支持任意格式通讯录。" & vbCrLf & _
                        "本软件用Vb2005编写，您可自已使用，若用于商业用途必须联系作者。" & vbCrLf & "作者：王小明  QQ：123456789" & vbCrLf & "电邮:author@memo.example" & vbCrLf & "主页：Http://www.memo.example"

            Case "jiemian"
                NeiRong = "标题栏下面有三个菜单：""日志-通讯录-帮助""，再下面有两个文本框，第一个文本框显示所有已经添加的备忘，第二个文本框显示没有完成的备忘" & vbCrLf & vbCrLf & _
                          "未完成任务框下面是几个常用的命令按钮：添加、保存、转到、浏览。再往下是当前备忘的具体信息：编号、完成状态、工作内容、时间、备注"

            Case "tianjia"
                NeiRong = "要添加一条新备忘，请单击""添加""按钮，光标自动定位在""工作内容""下面的文本框【】的中间，等待输入，为了以后查阅方便你可以先输入表示类别的文字，如【卫生：打扫会议室卫生】，输入完毕后，编号、完成状态及时间已自动完成，你只需要点""保存""按钮。"

            Case "wancheng"
                NeiRong = "如果序号为2的备忘（任务）已经完成，可以在未完成任务（备忘）框中它的序号2前双击鼠标选中该序号2，在弹出的对话框中选择""确定""，程序自动转到该条记录，并将该备忘移出，但不用担心会删除，可以在""浏览""或""修改""窗口中查看所有备忘。"
            Case "shanchu"
                NeiRong = "如果有条记录是你误添加的，想删除它，你可以先选中其序号，点""修改""按钮，在弹出的对话框中自动转向该备忘（如果事先没有选中，可以在工具栏中输入序号回车），然后点工具栏中的""×""按钮删除该条记录，然后保存即可。" & vbCrLf
            Case "liulan"
                NeiRong = "如果想全面查看备忘（任务）内容，建议点""浏览""按钮，或点""日志-浏览""，在浏览窗口中查看。如果想查找具有特定字符的记录，请在""工作内容""后的文本框中输入关键字按回车或点""查找""按钮，可以查找到内容中含有关键字的记录。" & FenGe & _
                       "如果单击""浏览""窗口中数据表的标题，则可以对本列进行排序，方便查看。"

            Case "beifen"
                NeiRong = "备份：在主窗体体中点击鼠标右键，在弹出的菜单中，可以选择""数据备份""。也可选择""保存到文本"" " & FenGe & "注意：右键点击只能点击命令按钮所在的区域。"
            Case "huanyuan"
                NeiRong = "还原：在主窗体体中点击鼠标右键，在弹出的菜单中，可以选择""数据数据还原""。 "

            Case "tongxunlu"
                NeiRong = "1.本程序支持任意格式通讯录，也就是打开你做好的通讯录。比如你在机器中保存了一个Excel的通讯录，则可在设置路径后点主窗体中""通讯录""直接打开，也可以右击任务栏选择相应命令。" & vbCrLf & _
                          "2.设置方法：点""日志－设置""，在设置对话框中输入通讯录路径或点""浏览""找到通讯录即可。"

            Case "zidongbeifen"
                NeiRong = "为了数据的安全性，可以设置在点""保存""按钮时自动备份数据，以便出现问题时还原数据，方法如下" & vbCrLf & _
                          "在主窗体体中点击鼠标右键，在弹出的菜单中，选择""程序设置""打开设置对话框，在""备份设置""里选中单击""自动""选项卡进行设置，默认为选中，路径为安装目录，这不安全（如重装等），你可以点""选择位置""，重新选择。"

            Case "wangluocunqu"
                NeiRong = "为了方便使用不同的计算机存取数据的方便（用U盘考来考去麻烦），可以在右键菜单中选择""网络存取""。这时你需要一个Ftp地址和用户名密码。" & vbCrLf & _
                        "你可以网上查找免费的Ftp网盘或空间，也可以使用作者为你提供的空间，但本人不承担由此给用户带来的任何风险。" & vbCrLf & _
                        "使用方法："

            Case "yincang"
                NeiRong = "在右键菜单中选择""缩小到任务栏""可以隐藏主窗体，减少内存占用。" & vbCrLf & "一些操作可以右击任务栏图标进行。"

            Case "chakan"
                NeiRong = "在主窗体隐藏时最常用的是查看未完成任务，一个最简单的方法，用鼠标单击任务栏图标，即可调出未完成任务。"

            Case "zidongtishi"
                ' These two separators are vbCr only, unlike the vbCrLf used elsewhere; each still
                ' starts a new line in the rich text box.
                NeiRong = "程序设置了自动提示功能，每隔一段时间弹出未完成任务。" & vbCr & vbCr & _
                         "更改提示时间：点击主界面""备注""右侧的下拉框，改成相应的时间." & FenGe & _
                         "取消提示功能：将提示时间设为0即可。"

            Case "rest"
                NeiRong = "定时休息功能即""护眼功能""，预定工作45分钟后自动休息10分钟，同时让未完成任务框占满全屏，字体变大，即可以休息，又不漏过要做的事。"

            Case "zanting"
                NeiRong = "如果你要做别的事想要暂停计时，可以将""定时休息""前的对勾点掉，也可以在它的上面点击鼠标右键，选择""暂停计时""，计时器停止工作。" & FenGe & _
                        "如果想继续计时，则单击""定时休息""打勾，计时器则在原来时间的基础上继续计时。"
            Case "chongxin"
                NeiRong = "重新计时：在""定时休息""复选框上点击鼠标右键，选择""重新计时""，计时器清零。"

            Case "jinji"
                NeiRong = "在休息时未完成任务全屏显示，关不掉，这也是为了稍加点强制性。如果确实想关掉可以采取以下非常规措施：" & _
                        FenGe & _
                        "方法一： 在任务栏图标上点右键，选择""退出""，退出备忘录" & _
                        FenGe & _
                        "方法二：按Ctrl+Alt+Del组合键调出任务管理器，在""进程""中结束""桌面备忘录.exe""。"

            Case "book"
                NeiRong = "可以将本程序安装在U盘上，添加文本方式的图书，以便随时阅读图书.方法如下：" & vbCrLf & _
                    "复制要添加的图书到粘贴板，然后在本程序中使用添加新备忘命令，在工作内容中按Ctrl+V粘贴图书内容，按保存按钮。" & FenGe & _
                    "示例：添加一本《三国演义》并阅读，多次阅读使用书签功能。" & FenGe & _
                    "1.添加图书：" & vbCrLf & _
                    "使用上面的方法新新建一个备忘，第一行输入图书名称及作者，【作品欣赏：《三国演义》罗贯中】。注：输入【作品欣赏】关键字是为了方便以后查找" & vbCrLf & _
                    "2.阅读图书：" & vbCrLf & _
                    "在【修改】窗口中的输入查找内容处输入图书名称《三国演义》，回车后可找到本书如果愿意可以设置适当的字体及颜色，看到某处可以输入一个不可能在文中出现的符号作为书签，如@" & vbCrLf & _
                    "3.从上次的位置阅读:" & vbCrLf & _
                    "在修改窗口,点查找按钮,输入上次输入的@,即可定位上次阅读的位置,删除这个符号以便本次阅读后添加,OK,继续阅读."

            Case "yasuo"
                NeiRong = "数据量多时或是保存的图书过大时会大幅增加数据库的体积,导致运行速度减慢,这时即使你将保存的图书删除后也可能无法减小数据库的体积.要解决这个问题,你可以压缩数据库." & FenGe & _
                "本程序目前并没有提供压缩数据库的命令,你可以用微软的Access打开安装目录下的Worklog.mdb数据库,选择Access""工具-数据库实用工具""菜单中的""修复与压缩数据库""命令,可以使数据库体积大为缩小."

            Case "WithMe"
                NeiRong = "我们可以让备忘数据在多台电脑上共享，以便随时更新你的备忘，方法如下:" & FenGe & _
                "方法一:利用网络" & vbCrLf & _
                "利用网络上传与下载数据:见上面的【网络存取】" & FenGe & _
                "方法二:利用U盘" & vbCrLf & _
                "把程序安装在U盘上,只要在需要的电脑上安装了Net框架或是Visat以上操作系统,即可直接打开U盘上安装目录下的主程序,实现备忘录随身携带."

        End Select
        ' Both controls are assigned after the Select, so every selection replaces whatever the
        ' previous topic showed.
        Me.LabelBiaoTi.Text = BiaoTi
        Me.RichTextBoxNeirong.Text = NeiRong
    End Sub
End Class
