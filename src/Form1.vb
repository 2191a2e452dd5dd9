''' <summary>
''' Acts as the hub window of a download tool: link handlers pass fixed web addresses to
''' explorer.exe through Shell so the system opens them, and navigation handlers hide this form and
''' show another form's default instance. On load, and again when the update button is pressed, a
''' CheckNew object runs its check and then returns a result code that the form turns into messages.
''' The load-time check reacts only to code "1", while the button handler also reports "0" and "2".
''' No state is shared between handlers; each one builds what it needs.
''' </summary>
Public Class Form1
    Private Sub PictureBox3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hide rather than Close leaves this form loaded, so it can be shown again with its
        ' controls as the user left them.
        Me.Hide()
        Form7.Show()
    End Sub

    Private Sub PictureBox3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        Form7.Show()
    End Sub

    Private Sub PictureBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox10.Click
        ' Shell starts explorer.exe with the address as its argument, and explorer hands it to the
        ' system's default handler. Shell does not wait for that process, so the click returns at
        ' once and the returned process id is discarded.
        Shell("explorer.exe http://down.360safe.com/360compkill5.1.0.1060-0206.zip", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox11.Click
        Shell("explorer.exe http://down.360safe.com/360compkill64.zip", vbMinimizedFocus)
    End Sub


    Private Sub PictureBox13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox13.Click
        Shell("explorer.exe http://cu003.www.duba.net/duba/tools/dubatools/ksm3/ksm3.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox12.Click
        ' This address is a web page rather than a file, so the user sees it in the browser
        ' instead of getting a download.
        Shell("explorer.exe http://bbs.forum.example/forum-81-1.html", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Shell("explorer.exe http://bbs.forum.example/thread-1472888-1-1.html", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        Shell("explorer.exe http://www.epoolsoft.com/pchunter/PCHunter_free.zip", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        ' The versioned file name is hard-coded, so a newer build on the server means editing this
        ' string.
        Shell("explorer.exe http://devbuilds.kaspersky-labs.com/devbuilds/AVPTool/avptool11/setup_11.0.0.1245.x01_2013_02_23_12_18.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox17.Click
        Shell("explorer.exe http://cu003.www.duba.net/duba/tools/dubatools/usb/kavudisk.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox18.Click
        Shell("explorer.exe http://cu003.www.duba.net/duba/tools/dubatools/usb/sysfixkill.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox19.Click
        Shell("explorer.exe http://cu003.www.duba.net/duba/tools/dubatools/usb/kavkillcad.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        Form13.Show()
    End Sub


    Private Sub PictureBox25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox25.Click
        MsgBox("若您只想安装防火墙，下载之后自定义只安装防火墙即可！", vbOKOnly + vbInformation, "提示")
        ' MsgBox is modal, so the download starts only after the user dismisses the note about
        ' choosing a custom install.
        Shell("explorer.exe http://download-cn.comodo.com/cis/download/installs/2000/standalone/cispremium_installer_x86.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox24.Click
        MsgBox("若您只想安装防火墙，下载之后自定义只安装防火墙即可！", vbOKOnly + vbInformation, "提示")
        ' This is the x64 counterpart of the handler above and shows the same note; change both
        ' handlers together.
        Shell("explorer.exe http://download-cn.comodo.com/cis/download/installs/2000/standalone/cispremium_installer_x64.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox23.Click
        Shell("explorer.exe http://download.opch.net/OutpostProInstall_CH.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox22_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox22.Click
        ' This is the 64-bit counterpart of PictureBox23_Click, and the two differ only in the
        ' file requested.
        Shell("explorer.exe http://download.opch.net/OutpostProInstall64_CH.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox26.Click
        Shell("explorer.exe http://www.218.cc/down/FyFw2013_Setup.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox27.Click
        Shell("explorer.exe http://dl.360safe.com/md_setup_chs.exe", vbMinimizedFocus)
    End Sub

    Private Sub TabPage1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPage1.Click

    End Sub

    Private Sub PictureBox2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ' The query string is part of the single argument passed to explorer; when editing it,
        ' keep its percent-encoding intact so the server can still read the parameters.
        Shell("explorer.exe https://download2.vmware.com/software/wkst/VMware-workstation-full-9.0.2-1031769.exe?HashKey=YOUR_HASH_KEY&filetype=.exe&params=%7B%22custnumber%22%3A%22YOUR_CUSTOMER_NUMBER%22%2C%22sourcefilesize%22%3A%22430M%22%2C%22dlgcode%22%3A%22WKST-902-WIN%22%2C%22evaldlgcode%22%3A%22EVAL-VMWARE-WORKSTATION9-CN-1003%22%2C%22languagecode%22%3A%22cn%22%2C%22source%22%3A%22EVALS%22%2C%22downloadtype%22%3A%22manual%22%2C%22downloaduuid%22%3A%22YOUR_DOWNLOAD_UUID%22%7D&AuthKey=YOUR_AUTH_KEY&ext=.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox29.Click
        Shell("explorer.exe http://www.sandboxie.com/SandboxieInstall.exe", vbMinimizedFocus)
    End Sub

    Private Sub PictureBox30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox30.Click
        Shell("explorer.exe http://www.truecrypt.org/download/transient/5691df9541debbee9dd1/TrueCrypt%20Setup%207.1a.exe", vbMinimizedFocus)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Hide()
        Form22.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The same URL and name are used again in ButtonCheckUpdate_Click. Change both together.
        Dim NewCheck As New CheckNew("http://update.example/CheckNew.txt", "CheckNew")
        ' Check runs before any getter is read, so GetCheckConsequence and
        ' GetCheckConsequenceNumber reflect this run.
        NewCheck.Check()
        Dim Result As String = NewCheck.GetCheckConsequence
        ' Only code "1" is acted on at startup. Code "2", which ButtonCheckUpdate_Click reports as
        ' a network problem, and any other value pass silently, so a failed check never interrupts
        ' loading.
        If Result = "1" Then
            ' The message gives only the latest version, taken from GetCheckConsequenceNumber, and
            ' points the user to the update button; nothing is downloaded here.
            MsgBox("检测到卡饭杀软下载工具有新版本" & vbCrLf _
                   & "您可以稍后再主界面中点击检查更新后下载更新包" _
                   & "   最新版本：" & NewCheck.GetCheckConsequenceNumber, vbOKOnly + vbInformation)
        End If

    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Hide()
        ' Button7_Click opens this same Form2, so both buttons lead to one default instance.
        Form2.Show()
    End Sub

    Private Sub Button21_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Me.Hide()
        ' Button22_Click also shows Form3.
        Form3.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
        ' Button23_Click also shows Form4.
        Form4.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Hide()
        ' Button24_Click also shows Form6.
        Form6.Show()
    End Sub

    Private Sub ButtonCheckUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonCheckUpdate.Click
        ' A fresh CheckNew is built on every click, so nothing from the load-time check is reused
        ' and each press checks again.
        Dim NewCheck As New CheckNew("http://update.example/CheckNew.txt", "CheckNew")
        NewCheck.Check()
        Dim Result As String = NewCheck.GetCheckConsequence
        ' Results are matched as strings. For example, "0" reports that this is the latest
        ' version, "1" reports both versions and opens the update page, and "2" shows a network
        ' error; any other value shows nothing.
        If Result = "0" Then
            MsgBox("您正在使用最新版本的卡饭杀软下载工具", vbOKOnly + vbInformation)
        ElseIf Result = "1" Then
            ' GetMyVersion supplies the running version and GetCheckConsequenceNumber the newest
            ' one, and both appear in the message.
            MsgBox("检测到新版本！点击确定转到下载页面！" & vbCrLf _
                   & "当前版本：" & NewCheck.GetMyVersion & vbCrLf _
                   & "最新版本：" & NewCheck.GetCheckConsequenceNumber, vbOKOnly + vbInformation)
            ' This runs only after the modal message is closed, so the update page opens once the
            ' user has read both version numbers.
            Shell("explorer.exe http://update.example/Update.html", vbMinimizedFocus)
        ElseIf Result = "2" Then
            ' vbCritical marks this as an error, unlike the informational messages for codes "0"
            ' and "1".
            MsgBox("更新失败！请检查网络！", vbOKOnly + vbCritical)
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Hide()
        Form5.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Hide()
        Form8.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Hide()
        Form9.Show()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Hide()
        Form2.Show()
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Me.Hide()
        Form3.Show()
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Me.Hide()
        Form4.Show()
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Me.Hide()
        Form6.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.Hide()
        Form15.Show()
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Me.Hide()
        Form21.Show()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Hide()
        ' Button10 is the handler here that opens Form22.
        Form22.Show()
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.Hide()
        Form10.Show()
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Me.Hide()
        Form11.Show()
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        Me.Hide()
        Form12.Show()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Me.Hide()
        Form14.Show()
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Me.Hide()
        Form19.Show()
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        ' Like the other navigation handlers, this uses the project's default instance. Form20
        ' therefore keeps its state between visits unless it has been closed, in which case a new
        ' instance is created on next access.
        Me.Hide()
        Form20.Show()
    End Sub
End Class
