Imports System.Reflection

Partial Public Class frmSmart
    Inherits System.Windows.Forms.Form

    Private Const TICKETSPERPAGE As Integer = 1000
    Private ResultGenArray(1, 7) As Byte
    Private TotalTickets As Integer
    Private currentResultGenPage As Integer = 1
    Private titleResultGen As String = ""

    ''' <summary>
    ''' The main window the hub works through. The Combination classes read the picks from its
    ''' Result and write the set into its ResultGenArray.
    ''' </summary>
    Friend ReadOnly Property Mark6() As frmMark6
        Get
            Return Frm1.Mark6
        End Get
    End Property

    ''' <summary>
    ''' The methods of the Combination classes that make the set of n balls in the given style, in the
    ''' order they fill ResultGenArray: showTextN_S, or its parts showTextN_S_1, _2 ... which may run
    ''' on over several classes. Ball counts 43 to 48 have one set, showTextN, offered as style 1.
    ''' </summary>
    Private Function smartSetParts(ByVal n As Short, ByVal style As Short) As List(Of MethodInfo)
        Dim parts As New List(Of MethodInfo)
        Dim setName As String = "showText" & n & "_" & style
        Dim combType As Type
        Dim m As MethodInfo
        Dim i, part As Short

        If n >= 43 And n <= 48 Then
            If style > 1 Then Return parts
            setName = "showText" & n
        End If
        For i = 1 To 11
            combType = Type.GetType("Project1.Combination" & Format(i, "00"))
            If combType IsNot Nothing Then
                For part = 0 To 51
                    m = combType.GetMethod(setName & IIf(part = 0, "", "_" & part), BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.IgnoreCase)
                    If m IsNot Nothing Then parts.Add(m)
                Next part
            End If
        Next i
        Return parts
    End Function

    ''' <summary>
    ''' The styles that have a set for the number of balls picked are offered, none of them chosen.
    ''' </summary>
    Private Sub chkBall_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        chkBall1.CheckedChanged, chkBall2.CheckedChanged, chkBall3.CheckedChanged, chkBall4.CheckedChanged, chkBall5.CheckedChanged, chkBall6.CheckedChanged, chkBall7.CheckedChanged, _
        chkBall8.CheckedChanged, chkBall9.CheckedChanged, chkBall10.CheckedChanged, chkBall11.CheckedChanged, chkBall12.CheckedChanged, chkBall13.CheckedChanged, chkBall14.CheckedChanged, _
        chkBall15.CheckedChanged, chkBall16.CheckedChanged, chkBall17.CheckedChanged, chkBall18.CheckedChanged, chkBall19.CheckedChanged, chkBall20.CheckedChanged, chkBall21.CheckedChanged, _
        chkBall22.CheckedChanged, chkBall23.CheckedChanged, chkBall24.CheckedChanged, chkBall25.CheckedChanged, chkBall26.CheckedChanged, chkBall27.CheckedChanged, chkBall28.CheckedChanged, _
        chkBall29.CheckedChanged, chkBall30.CheckedChanged, chkBall31.CheckedChanged, chkBall32.CheckedChanged, chkBall33.CheckedChanged, chkBall34.CheckedChanged, chkBall35.CheckedChanged, _
        chkBall36.CheckedChanged, chkBall37.CheckedChanged, chkBall38.CheckedChanged, chkBall39.CheckedChanged, chkBall40.CheckedChanged, chkBall41.CheckedChanged, chkBall42.CheckedChanged, _
        chkBall43.CheckedChanged, chkBall44.CheckedChanged, chkBall45.CheckedChanged, chkBall46.CheckedChanged, chkBall47.CheckedChanged, chkBall48.CheckedChanged, chkBall49.CheckedChanged
        Dim i, n As Short
        Dim opt As RadioButton

        For i = 1 To 49
            If CType(Controls.Find("chkBall" & i, True)(0), CheckBox).Checked Then n += 1
        Next i
        lblTotalBalls.Text = n
        For i = 1 To 9
            opt = CType(Controls.Find("optStyle" & i, True)(0), RadioButton)
            opt.Checked = False
            opt.Enabled = smartSetParts(n, i).Count > 0
            opt.Text = IIf(opt.Enabled, CStr(i), "")
        Next i
    End Sub

    Private Sub optStyle_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        optStyle1.CheckedChanged, optStyle2.CheckedChanged, optStyle3.CheckedChanged, optStyle4.CheckedChanged, optStyle5.CheckedChanged, _
        optStyle6.CheckedChanged, optStyle7.CheckedChanged, optStyle8.CheckedChanged, optStyle9.CheckedChanged
        If CType(sender, RadioButton).Checked Then
            genSmartResult(CShort(CType(sender, RadioButton).Name.Substring(8)))
        End If
    End Sub

    ''' <summary>
    ''' Builds the set of the picked balls in the given style and shows its first page. The main
    ''' window's Result and ResultGenArray are given back afterwards, so it keeps its own set.
    ''' </summary>
    Private Sub genSmartResult(ByVal style As Short)
        Dim keepResult() As Byte = Mark6.Result.Clone()
        Dim keepResultGenArray(,) As Byte = Mark6.ResultGenArray
        Dim comb As Object = Nothing
        Dim tickets As Integer
        Dim picks As String = ""
        Dim i As Short
        Dim n As Short = 0

        For i = 1 To 49
            If CType(Controls.Find("chkBall" & i, True)(0), CheckBox).Checked Then
                n += 1
                Mark6.Result(n) = i
                picks = picks & Format(i, "00") & " "
            End If
        Next i

        ReDim Mark6.ResultGenArray(1, 7)
        For Each m As MethodInfo In smartSetParts(n, style)
            If comb Is Nothing OrElse comb.GetType() IsNot m.DeclaringType Then
                If comb IsNot Nothing Then comb.Close()
                comb = Activator.CreateInstance(m.DeclaringType)
                If TypeOf comb Is Combination01 Then comb.Instance2(Me) Else comb.Instance(Mark6)
            End If
            ' The tickets argument only sizes the array (a computed set grows it when it needs more
            ' rows), so every part is given the most that a Short parameter holds.
            tickets = Short.MaxValue - 1
            m.Invoke(comb, New Object() {Convert.ChangeType(tickets, m.GetParameters()(0).ParameterType)})
        Next m
        If comb IsNot Nothing Then comb.Close()

        ResultGenArray = Mark6.ResultGenArray
        Mark6.ResultGenArray = keepResultGenArray
        Mark6.Result = keepResult

        ' The set ends at the first row without a ball.
        TotalTickets = 0
        While TotalTickets < ResultGenArray.GetUpperBound(0) AndAlso ResultGenArray(TotalTickets + 1, 1) <> 0
            TotalTickets += 1
        End While
        titleResultGen = "六合彩聰明組合" & vbCrLf & "組合" & style & vbCrLf & vbCrLf & n & "個號碼: " & picks & vbCrLf & "共 " & TotalTickets & " 注" & vbCrLf & vbCrLf
        showResultGenPage(1)
    End Sub

    Private Sub showResultGenPage(ByVal page As Integer)
        Dim i As Integer
        Dim pages As Integer = Math.Max(1, (TotalTickets + TICKETSPERPAGE - 1) \ TICKETSPERPAGE)
        Dim text As New System.Text.StringBuilder(titleResultGen)

        currentResultGenPage = Math.Min(Math.Max(page, 1), pages)
        For i = (currentResultGenPage - 1) * TICKETSPERPAGE + 1 To Math.Min(currentResultGenPage * TICKETSPERPAGE, TotalTickets)
            text.Append(i & ")  " & Format(ResultGenArray(i, 1), "00") & ", " & Format(ResultGenArray(i, 2), "00") & ", " & Format(ResultGenArray(i, 3), "00") & ", " & Format(ResultGenArray(i, 4), "00") & ", " & Format(ResultGenArray(i, 5), "00") & ", " & Format(ResultGenArray(i, 6), "00") & vbCrLf)
        Next i
        rtbResult.Text = text.ToString()
        lblPage.Text = "全 " & pages & " 頁"
        txtPage.Text = currentResultGenPage
    End Sub

    Private Sub btnPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPageMin.Click, btnPreviousPage.Click, btnNextPage.Click, btnPageMax.Click
        If sender Is btnPageMin Then
            showResultGenPage(1)
        ElseIf sender Is btnPreviousPage Then
            showResultGenPage(currentResultGenPage - 1)
        ElseIf sender Is btnNextPage Then
            showResultGenPage(currentResultGenPage + 1)
        Else
            showResultGenPage(Integer.MaxValue)
        End If
    End Sub

End Class
