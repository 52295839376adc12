''' <summary>
''' Runs the main form's startup steps in a fixed order while showing progress, centered over that
''' form. Each step appends a message to the text box, calls one method on the main form, appends a
''' result message and advances the progress bar. Some steps are gated or reworded by values read
''' from the HKLM Software\SmartMark6 registry key, which the Load handler creates first. All work
''' runs synchronously inside Load, so the DoEvents calls keep the window repainting between steps.
''' </summary>
Public Class frmLoading
    ''' <summary>
    ''' Must be set through Instance before the form loads, since Load reads it on its first lines.
    ''' </summary>
    Dim Frm1 As frmMark6

    Public Sub Instance(ByVal frm As frmMark6)
        Frm1 = frm
    End Sub

    ''' <summary>
    ''' Moves the caret to the end and focuses the box so the newest text stays in view, then pumps
    ''' messages to repaint mid-Load.
    ''' </summary>
    Private Sub loadingMessage(ByVal msg As String, ByVal nextLine As Boolean)
        If nextLine = True Then
            rtbLoading.Text = rtbLoading.Text + msg + vbNewLine
        Else
            rtbLoading.Text = rtbLoading.Text + msg
        End If
        rtbLoading.SelectionStart = rtbLoading.Text.Length - 1
        rtbLoading.Focus()
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Maximum is set before Value so Value stays in range; each call adds a 500 ms pause, so the
    ''' twelve calls add about six seconds.
    ''' </summary>
    Private Sub updateProgressBar(ByVal count As Int16, ByVal maxCount As Int16)
        ProgressBar1.Maximum = maxCount
        ProgressBar1.Value = count
        Application.DoEvents()
        System.Threading.Thread.Sleep(500)
    End Sub

    Private Sub frmLoading_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim RegKey As Microsoft.Win32.RegistryKey
        ' The bar starts at 1 and eleven steps each add 1, ending exactly at 12; an extra step
        ' would push Value past Maximum and throw.
        Dim MaxCount As Int16 = 12   '設定進度條最大值
        ' Example: main form at Left 100, Width 800 and this form Width 400 gives 100 + 400 - 200
        ' = 300.
        Me.Left = Frm1.Left + (Frm1.Width / 2) - (Me.Width / 2)
        Me.Top = Frm1.Top + (Frm1.Height / 2) - (Me.Height / 2)
        ProgressBar1.Maximum = MaxCount
        ProgressBar1.Value = 1
        RegKey = Microsoft.Win32.Registry.LocalMachine
        ' Creating SmartMark6 first, when missing, lets the later OpenSubKey calls return a key;
        ' this needs write access under HKLM.
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
        RegKey.CreateSubKey("SmartMark6").Close()
        RegKey.Close()
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

        ' Shown before the steps so the progress is visible while Load is still running.
        Me.Show()

        loadingMessage("顯示器解像度 檢查中!", False)  'i = 1
        Frm1.checkResolution(Frm1.Width, Frm1.Height, Frm1.Text)
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("程式年份 檢查中!", False)  'i = 2
        Frm1.initialNud()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("程式位置 檢查中!", False)  'i = 3
        Frm1.getProgramPath()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("登錄檔個人設定 讀取中!", False)  'i = 4
        Frm1.loadSetting()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("下期資訊 讀取中!", False)  'i = 5
        Frm1.nextDrawInformation()
        ' nextDrawInformation runs whatever the saved choice is; a value of "n" only changes the
        ' message shown.
        ' The steps close their own handles to this key, and under Mono that empties RegKey, so
        ' it is opened again before each read.
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        ' A missing value reads as "None", so only an explicit "n" gives the opt-out message.
        If RegKey.GetValue("shownextdrawinfo", "None") = "n" Then
            loadingMessage("...你選擇不取得下期資訊!", True)
        Else
            loadingMessage("...完成!", True)
        End If
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("更新攪珠結果 檢查中!", False)  'i = 6
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        ' Both a missing value and "y" run the update; any other value skips it. Or evaluates both
        ' reads.
        If RegKey.GetValue("autoupdate", "None") = "None" Or RegKey.GetValue("autoupdate", "None") = "y" Then
            Frm1.liveUpdate("A")
            loadingMessage("...完成!", True)
        Else
            loadingMessage("...你選擇不更新攪珠結果!", True)
        End If
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("最新版本 檢查中!", False)  'i = 7
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        If RegKey.GetValue("autochecknewversion", "None") = "None" Or RegKey.GetValue("autochecknewversion", "None") = "y" Then
            Frm1.checkNewVersion("A")
            loadingMessage("...完成!", True)
        Else
            loadingMessage("...你選擇不檢查最新版本!", True)
        End If
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("最新消息 讀取中!", False)  'i = 8
        Frm1.getNews()
        RegKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)
        ' getNews has already run above; this value only picks the message.
        If RegKey.GetValue("shownews", "None") = "n" Then
            loadingMessage("...你選擇不顯示最新消息!", True)
        Else
            loadingMessage("...完成!", True)
        End If
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("顯示 相關資訊!", False)  'i = 9
        Frm1.showHistory()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("顯示 最新一期攪珠結果!", False)  'i = 10
        Frm1.lastSixDrawResult()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("程式 初始化中!", False)  'i = 11
        Frm1.initialProgram()
        loadingMessage("...完成!", True)
        updateProgressBar(ProgressBar1.Value + 1, MaxCount)

        loadingMessage("啟動完成", True)
        ' Value stays at 12 here; the call just refreshes and pauses before closing.
        updateProgressBar(ProgressBar1.Value, MaxCount)
        Me.TopMost = False

        RegKey.Close()
        Me.Close()
    End Sub

End Class
