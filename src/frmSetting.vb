' Edits the application's settings and applies saved changes to the frmMark6 form passed to
' Instance. The settings are stored as string values under SOFTWARE\SmartMark6 in
' HKEY_LOCAL_MACHINE. On Load the window is centred over that form, and readSetting fills the
' controls from the registry, treating a missing value as the default choice. btnSave_Click writes
' the controls back, updates the matching fields on frmMark6 and calls its refresh methods only
' for choices that changed; Reset touches only the controls. Closing through Save or Cancel runs
' the Closed handler, which reloads the ball images and re-enables the settings button on
' frmMark6.
Imports Microsoft.Win32
Imports VB = Microsoft.VisualBasic

Public Class frmSetting
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Set through Instance; Load, Save, Closed and the proxy checks all dereference it, so
	''' Instance must be called before the form is shown.
	''' </summary>
	Dim Frm1 As frmMark6
	Dim Frm2 As frmMain
	Dim animationButtonCount As Short
	Dim animationButtonSelect As Short
	Public Sub Instance(ByVal frm As frmMark6)
		Frm1 = frm
	End Sub
	Public Sub Instance2(ByVal frm As frmMain)
		Frm2 = frm
	End Sub


	''' <summary>
	''' Runs after both Save and Cancel, so the images btnSave_Click assigns are loaded here; it
	''' also re-enables the button on frmMark6 that opened this form.
	''' </summary>
	Private Sub frmSetting_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
		Frm1.loadBallImage()
		Frm1.btnSetting.Enabled = True
	End Sub

	''' <summary>
	''' Only resets the controls; nothing reaches the registry until Save is clicked.
	''' </summary>
	Private Sub btnReset_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnReset.Click
		optRandom.Checked = True
		optAutoUpdateYes.Checked = True
		optAutoCheckNewVersionYes.Checked = True
		optShowNextDrawInfoYes.Checked = True
		nudTicketPrice.Value = 5
		optShowNewsYes.Checked = True
		optShowSummaryYes.Checked = True
		nud1stPrize.Value = 8000000
		nud2ndPrize.Value = 38400
		nud3rdPrize.Value = 19200

		chkEnableProxy.Checked = False
		txtProxyAddress.Text = ""
		txtProxyPort.Text = ""
	End Sub

	Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
		Me.Close()
	End Sub

	Private Sub btnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSave.Click

		Me.Hide()

		Dim setVal As RegistryKey

		' Opens SOFTWARE for writing, makes sure the SmartMark6 subkey exists, then reopens it
		' writable. This needs write access to HKEY_LOCAL_MACHINE.
		setVal = Registry.LocalMachine
		setVal = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
		setVal.CreateSubKey("SmartMark6").Close()
		setVal.Close()
		setVal = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

		' An empty name is stored as the same fixed default name that readSetting shows when no
		' value exists.
		If txtUsername.Text = "" Then
			setVal.SetValue("username", "六合朋友")
		Else
			setVal.SetValue("username", txtUsername.Text)
		End If

		' For the random style, a new style is drawn only when the stored value was a fixed style,
		' "1" to "4". If the value was already "0" or missing, the current images are kept. In
		' every case "0" is stored.
		If optRandom.Checked = True Then
			If setVal.GetValue("ballstyle", "None") <> "0" And setVal.GetValue("ballstyle", "None") <> "None" Then
				Randomize()
				' Rnd() is in [0, 1), so Int(Rnd() * 4) + 1 is 1 to 4; for example Rnd() = 0.6
				' gives Int(2.4) + 1 = 3.
				Select Case CByte(Int(Rnd() * 4) + 1)
					Case 1
						Frm1.imageButtonOff = Frm1.ImageStyle1Off
						Frm1.imageButtonOn = Frm1.ImageStyle1On
					Case 2
						Frm1.imageButtonOff = Frm1.ImageStyle2Off
						Frm1.imageButtonOn = Frm1.ImageStyle2On
					Case 3
						Frm1.imageButtonOff = Frm1.ImageStyle3Off
						Frm1.imageButtonOn = Frm1.ImageStyle3On
					Case 4
						Frm1.imageButtonOff = Frm1.ImageStyle4Off
						Frm1.imageButtonOn = Frm1.ImageStyle4On
				End Select
			End If
			setVal.SetValue("ballstyle", "0")
		ElseIf optStyle1.Checked = True Then
			setVal.SetValue("ballstyle", "1")
			Frm1.imageButtonOff = Frm1.ImageStyle1Off
			Frm1.imageButtonOn = Frm1.ImageStyle1On
		ElseIf optStyle2.Checked = True Then
			setVal.SetValue("ballstyle", "2")
			Frm1.imageButtonOff = Frm1.ImageStyle2Off
			Frm1.imageButtonOn = Frm1.ImageStyle2On
		ElseIf optStyle3.Checked = True Then
			setVal.SetValue("ballstyle", "3")
			Frm1.imageButtonOff = Frm1.ImageStyle3Off
			Frm1.imageButtonOn = Frm1.ImageStyle3On
		ElseIf optStyle4.Checked = True Then
			setVal.SetValue("ballstyle", "4")
			Frm1.imageButtonOff = Frm1.ImageStyle4Off
			Frm1.imageButtonOn = Frm1.ImageStyle4On
		End If

		If optAutoUpdateYes.Checked = True Then
			setVal.SetValue("autoupdate", "y")
		ElseIf optAutoUpdateNo.Checked = True Then
			setVal.SetValue("autoupdate", "n")
		End If

		If optAutoCheckNewVersionYes.Checked = True Then
			setVal.SetValue("autochecknewversion", "y")
		ElseIf optAutoCheckNewVersionNo.Checked = True Then
			setVal.SetValue("autochecknewversion", "n")
		End If

		' The refresh runs only when the stored value differs from the choice. A missing value
		' reads as "None", so the first save with Yes writes "y" and refreshes.
		If optShowNextDrawInfoYes.Checked = True And setVal.GetValue("shownextdrawinfo", "None") <> "y" Then
			setVal.SetValue("shownextdrawinfo", "y")
			Frm1.nextDrawInformation()
		ElseIf optShowNextDrawInfoNo.Checked = True And setVal.GetValue("shownextdrawinfo", "None") <> "n" Then
			setVal.SetValue("shownextdrawinfo", "n")
			Frm1.nextDrawInformation()
		End If
		' Under Mono a handle on this key stops working once another handle on it is closed, as these
		' calls do, so it is opened again.
		setVal = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

		' Same change-only rule as the next-draw option, calling getNews when the stored value is
		' switched.
		If optShowNewsYes.Checked = True And setVal.GetValue("shownews", "None") <> "y" Then
			setVal.SetValue("shownews", "y")
			Frm1.getNews()
		ElseIf optShowNewsNo.Checked = True And setVal.GetValue("shownews", "None") <> "n" Then
			setVal.SetValue("shownews", "n")
			Frm1.getNews()
		End If
		setVal = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

		If optShowSummaryYes.Checked = True Then
			setVal.SetValue("showsummary", "y")
		ElseIf optShowSummaryNo.Checked = True Then
			setVal.SetValue("showsummary", "n")
		End If

		' The NumericUpDown display text is stored. Because these four values were just written,
		' the GetValue defaults passed to updatePrizeStatus are not used here.
		setVal.SetValue("ticketprice", nudTicketPrice.Text)
		setVal.SetValue("1stprize", nud1stPrize.Text)
		setVal.SetValue("2ndprize", nud2ndPrize.Text)
		setVal.SetValue("3rdprize", nud3rdPrize.Text)
		Frm1.updatePrizeStatus(setVal.GetValue("ticketprice", "5"), setVal.GetValue("1stprize", "5,000,000"), setVal.GetValue("2ndprize", "1,000,000"), setVal.GetValue("3rdprize", "60,000"))
		Frm1.chargeForTicket = setVal.GetValue("ticketprice", "None")
		Frm1.firstPrize = CDbl(setVal.GetValue("1stprize", "None"))
		Frm1.secondPrize = CDbl(setVal.GetValue("2ndprize", "None"))
		Frm1.thirdPrize = CDbl(setVal.GetValue("3rdprize", "None"))

		' The proxy counts as enabled only when the box is ticked and both host and port are
		' non-empty; host and port are stored either way.
		If chkEnableProxy.Checked = True And txtProxyAddress.Text <> "" And txtProxyPort.Text <> "" Then
			setVal.SetValue("enableproxy", "y")
			Frm1.enableProxyValue = "y"
		Else
			setVal.SetValue("enableproxy", "n")
			Frm1.enableProxyValue = "n"
		End If
		setVal.SetValue("proxyhost", txtProxyAddress.Text)
		setVal.SetValue("proxyport", txtProxyPort.Text)
		Frm1.proxyHostValue = setVal.GetValue("proxyhost", "")
		' An empty port leaves the port value on frmMark6 as it was.
		If setVal.GetValue("proxyport", "") <> "" Then
			Frm1.proxyPortValue = setVal.GetValue("proxyport", "0")
		End If

		setVal.Close()

		Me.Close()
	End Sub

	Private Sub frmSetting_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Centres over frmMark6: Frm1.Left 100, Frm1.Width 800 and Me.Width 400 give 100 + 400 -
		' 200 = 300. If that puts the form off the primary screen, it is centred on the screen
		' instead; the vertical position follows the same rule.
		Me.Left = ((Frm1.Left + (Frm1.Width / 2)) - (Me.Width / 2))

		If Me.Left < 1 Or Me.Right > Screen.PrimaryScreen.Bounds.Width Then
			Me.Left = Screen.PrimaryScreen.Bounds.Width / 2 - Me.Width / 2
		End If

		Me.Top = ((Frm1.Top + (Frm1.Height / 2)) - (Me.Height / 2))

		If Me.Top < 1 Or Me.Bottom > Screen.PrimaryScreen.Bounds.Height Then
			Me.Top = Screen.PrimaryScreen.Bounds.Height / 2 - Me.Height / 2
		End If

		Me.Show()
		readSetting()
	End Sub

	Private Sub readSetting()
		Dim setVal As RegistryKey

		setVal = Registry.LocalMachine
		setVal = Registry.LocalMachine.OpenSubKey("SOFTWARE", True)
		setVal.CreateSubKey("SmartMark6").Close()
		setVal.Close()
		setVal = Registry.LocalMachine.OpenSubKey("Software\SmartMark6", True)

		' Each missing value falls back to a default: the fixed name here, the random style, "y"
		' for the yes/no options, literal prize strings and an empty proxy host and port.
		If setVal.GetValue("username", "None") = "None" Then
			txtUsername.Text = "六合朋友"
		Else
			txtUsername.Text = setVal.GetValue("username", "None")
		End If

		' A stored value other than missing or "0" to "4" checks no style button, so the
		' designer's selection stays.
		If setVal.GetValue("ballstyle", "None") = "None" Or setVal.GetValue("ballstyle", "None") = "0" Then
			optRandom.Checked = True
		ElseIf setVal.GetValue("ballstyle", "None") = "1" Then
			optStyle1.Checked = True
		ElseIf setVal.GetValue("ballstyle", "None") = "2" Then
			optStyle2.Checked = True
		ElseIf setVal.GetValue("ballstyle", "None") = "3" Then
			optStyle3.Checked = True
		ElseIf setVal.GetValue("ballstyle", "None") = "4" Then
			optStyle4.Checked = True
		End If

		If setVal.GetValue("autoupdate", "None") = "None" Or setVal.GetValue("autoupdate", "None") = "y" Then
			optAutoUpdateYes.Checked = True
		Else
			optAutoUpdateNo.Checked = True
		End If

		If setVal.GetValue("autochecknewversion", "None") = "None" Or setVal.GetValue("autochecknewversion", "None") = "y" Then
			optAutoCheckNewVersionYes.Checked = True
		Else
			optAutoCheckNewVersionNo.Checked = True
		End If

		If setVal.GetValue("shownextdrawinfo", "None") = "None" Or setVal.GetValue("shownextdrawinfo", "None") = "y" Then
			optShowNextDrawInfoYes.Checked = True
		Else
			optShowNextDrawInfoNo.Checked = True
		End If

		If setVal.GetValue("shownews", "None") = "None" Or setVal.GetValue("shownews", "None") = "y" Then
			optShowNewsYes.Checked = True
		Else
			optShowNewsNo.Checked = True
		End If

		If setVal.GetValue("showsummary", "None") = "None" Or setVal.GetValue("showsummary", "None") = "y" Then
			optShowSummaryYes.Checked = True
		Else
			optShowSummaryNo.Checked = True
		End If

		nudTicketPrice.Text = setVal.GetValue("ticketprice", "5")
		nud1stPrize.Text = setVal.GetValue("1stprize", "5,000,000")
		nud2ndPrize.Text = setVal.GetValue("2ndprize", "1,000,000")
		nud3rdPrize.Text = setVal.GetValue("3rdprize", "60,000")

		txtProxyAddress.Text = setVal.GetValue("proxyhost", "")
		txtProxyPort.Text = setVal.GetValue("proxyport", "")

		' The box is ticked only with a stored "y" and both host and port present, the same rule
		' btnSave_Click uses. A change of Checked raises chkEnableProxy_CheckedChanged, which sets
		' the fields' enabled state.
		If setVal.GetValue("enableproxy", "None") = "y" And txtProxyAddress.Text <> "" And txtProxyPort.Text <> "" Then
			chkEnableProxy.Checked = True
		Else
			chkEnableProxy.Checked = False
		End If
		setVal.Close()
	End Sub

	''' <summary>
	''' The proxy fields are editable only while the box is ticked, and the test button also needs
	''' both fields filled.
	''' </summary>
	Private Sub chkEnableProxy_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkEnableProxy.CheckedChanged
		If chkEnableProxy.Checked = True Then
			txtProxyAddress.Enabled = True
			txtProxyPort.Enabled = True
			If (txtProxyAddress.Text <> "" And txtProxyPort.Text <> "") Then
				btnProxyTest.Enabled = True
			Else
				btnProxyTest.Enabled = False
			End If
		Else
			txtProxyAddress.Enabled = False
			txtProxyPort.Enabled = False
			btnProxyTest.Enabled = False
		End If
	End Sub

	''' <summary>
	''' Validates TB as a number from 0 to max and disables B on any failure. Checks run in order,
	''' and the first one that fails reports through frmMark6.errorOK and stops. B is enabled only
	''' when every check passes and the proxy box is ticked with both fields filled; otherwise B
	''' keeps its current state.
	''' </summary>
	Private Sub numberCheckInput(ByRef TB As System.Windows.Forms.TextBox, ByVal max As Integer, ByRef B As System.Windows.Forms.Button)
		If TB.Text = "" Then
			B.Enabled = False
			TB.Focus()
			Exit Sub
		End If

		' Rejects a sign as the second character, for example "8-"; Mid counts from 1.
		If Mid(TB.Text, 2, 1) = "+" Or Mid(TB.Text, 2, 1) = "-" Then
			Frm1.errorOK(TB, "'" & TB.Text & "' 不是數字! 請輸入數字!", "提示")
			B.Enabled = False
			Exit Sub
		End If

		If Not IsNumeric(TB.Text) Then
			Frm1.errorOK(TB, "'" & TB.Text & "' 不是數字! 請輸入數字!", "提示")
			B.Enabled = False
			Exit Sub
		End If

		' Comparing a String with an Integer makes VB convert the text to a number, so "70000" >
		' 65535 is caught here.
		If TB.Text > max Then
			Frm1.errorOK(TB, "'" & TB.Text & "' 的數值太大!", "提示")
			B.Enabled = False
			Exit Sub
		End If

		If TB.Text < 0 Then
			Frm1.errorOK(TB, "'" & TB.Text & "' 的數值太小!", "提示")
			B.Enabled = False
			Exit Sub
		End If

		If txtProxyAddress.Text <> "" And txtProxyPort.Text <> "" And chkEnableProxy.Checked = True Then
			B.Enabled = True
		End If
	End Sub

	''' <summary>
	''' 65535 is the highest TCP port. This limit also keeps the CUShort conversion in
	''' btnProxyTest_Click within range.
	''' </summary>
	Private Sub txtProxyPort_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProxyPort.TextChanged
		numberCheckInput(txtProxyPort, 65535, btnProxyTest)
	End Sub

	Private Sub txtProxyAddress_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtProxyAddress.TextChanged
		If txtProxyAddress.Text <> "" And txtProxyPort.Text <> "" And chkEnableProxy.Checked = True Then
			btnProxyTest.Enabled = True
		Else
			btnProxyTest.Enabled = False
		End If
	End Sub

	''' <summary>
	''' Tries a connection through the entered proxy host and port and reports the outcome in a
	''' message box.
	''' </summary>
	Private Sub btnProxyTest_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnProxyTest.Click
		If Frm1.IsConnectionAvailable("http://update.example/Update.dat", txtProxyAddress.Text, CUShort(txtProxyPort.Text), True) = False Then
			MsgBox("連線失敗!", MsgBoxStyle.Critical, "測試")
		Else
			MsgBox("連線成功!", MsgBoxStyle.Information, "測試")
		End If
	End Sub
End Class
