Public Class frmInitial
    Dim Frm1 As frmMain
    '同步Frm1 object
    Public Sub Instance(ByVal frm As frmMain)
        ' This must be called before the form loads, because Load reads Frm1's position.
        Frm1 = frm
    End Sub

    Private Sub loadingMessage(ByVal msg As String, ByVal nextLine As Boolean)
        If nextLine Then
            rtbLoading.Text = rtbLoading.Text + msg + vbNewLine
        Else
            rtbLoading.Text = rtbLoading.Text + msg
        End If
        rtbLoading.SelectionStart = rtbLoading.Text.Length - 1
        rtbLoading.Focus()
        Application.DoEvents()
    End Sub

    Private Sub updateProgressBar(ByVal count As Short, ByVal maxCount As Short)
        ' Maximum is set before Value so Value never goes past the limit.
        ProgressBar1.Maximum = maxCount
        ProgressBar1.Value = count
        Application.DoEvents()
        ' Each of the nine steps adds 500 ms, about 4.5 seconds of startup in all.
        System.Threading.Thread.Sleep(500)
    End Sub

    Private Sub frmInitial_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim totalStep As Short = 9

        '讀取完才顯示Form
        Me.Left = Frm1.Left + Frm1.Width / 2 - Me.Width / 2
        ' Centers over Frm1: Left 100, Width 800, own width 370 gives 100 + 400 - 185 = 315.
        Me.Top = Frm1.Top + Frm1.Height / 2 - Me.Height / 2


        '初始化 ProgressBar1
        ProgressBar1.Maximum = totalStep
        ' Starting at 1, eight increments reach totalStep 9; the last call keeps 9.
        ProgressBar1.Value = 1

        Dim regkey As Microsoft.Win32.RegistryKey
        regkey = Microsoft.Win32.Registry.LocalMachine
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        ' Creating the key first lets the next OpenSubKey find it.
        regkey.CreateSubKey("SmartMark6").Close()
        regkey.Close()
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        '--程式顯示
        Me.Show()
        '--程式位置 檢查
        loadingMessage("程式位置 檢查中!", False)
        Frm1.getProgramPath()
        loadingMessage("...完成!", True)
        '--ProgressBar1 進度1
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--登錄檔個人設定 讀取
        loadingMessage("登錄檔個人設定 讀取中!", False)
        Frm1.loadSetting()
        loadingMessage("...完成!", True)
        '--ProgressBar1 進度2
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--更新攪珠結果 檢查
        loadingMessage("更新攪珠結果 檢查中!", False)
        ' A missing value reads as "None" and counts as yes, so the update runs unless the setting
        ' holds something other than "y".
        ' Under Mono a handle on this key stops working once another handle on it is closed, as
        ' the steps above do, so it is opened again before each read.
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        If regkey.GetValue("autoupdate", "None") = "None" Or regkey.GetValue("autoupdate", "None") = "y" Then
            Frm1.liveUpdate("A")
            loadingMessage("...完成!", True)
        Else
            loadingMessage("...你選擇不更新攪珠結果!", True)
        End If
        '--ProgressBar1 進度3
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--最新版本 檢查
        loadingMessage("最新版本 檢查中!", False)
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        If regkey.GetValue("autochecknewversion", "None") = "None" Or regkey.GetValue("autochecknewversion", "None") = "y" Then
            Frm1.checkNewVersion("A")
            loadingMessage("...完成!", True)
        Else
            loadingMessage("...你選擇不檢查最新版本!", True)
        End If
        '--ProgressBar1 進度4
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--下期資訊 讀取
        loadingMessage("下期資訊 讀取中!", False)
        ' This always runs; the "shownextdrawinfo" setting only changes the message shown.
        Frm1.nextDrawInformation()
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        If regkey.GetValue("shownextdrawinfo", "None") = "n" Then
            loadingMessage("...你選擇不取得下期資訊!", True)
        Else
            loadingMessage("...完成!", True)
        End If
        '--ProgressBar1 進度5
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--最新消息 讀取
        loadingMessage("最新消息 讀取中!", False)
        ' Always runs; "shownews" only picks the message.
        Frm1.getNews()
        regkey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        If regkey.GetValue("shownews", "None") = "n" Then
            loadingMessage("...你選擇不顯示最新消息!", True)
        Else
            loadingMessage("...完成!", True)
        End If
        '--ProgressBar1 進度6
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--顯示器解像度 檢查
        loadingMessage("顯示器解像度 檢查中!", False)
        Frm1.checkResolution(Frm1.Width, Frm1.Height, Frm1.Text)
        loadingMessage("...完成!", True)
        '--ProgressBar1 進度7
        updateProgressBar(ProgressBar1.Value + 1, totalStep)

        '--顯示 最新一期攪珠結果
        loadingMessage("顯示 最新一期攪珠結果!", False)
        Frm1.lastSixDrawResult()
        loadingMessage("...完成!", True)
        '--ProgressBar1 進度8
        updateProgressBar(ProgressBar1.Value + 1, totalStep)


        '--啟動完成
        loadingMessage("啟動完成", True)
        '--ProgressBar1 進度9
        updateProgressBar(ProgressBar1.Value, totalStep)

        Me.TopMost = False
        regkey.Close()


        Me.Close()
    End Sub

End Class
