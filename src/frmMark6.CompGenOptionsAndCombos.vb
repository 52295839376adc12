' Handles option buttons, spin boxes and drop-downs on the mark-six form: it relabels options,
' starts generation runs and keeps the cboTotal list consistent with the colour drop-downs. Option
' buttons act as one-shot triggers: checking one runs a generation routine, and the handler then
' unchecks it. comboChangetotal reads cboRed, cboBlue and cboGreen and rebuilds cboTotal through
' comboModify. A change to cboTotal or to nudLast ends in criteriaNoLastButton. Closing the form
' sets the form-level cancelGeneration flag.
Option Explicit On
Imports System
Imports VB = Microsoft.VisualBasic

Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form
#Region "Member variable declaration"
#End Region
#Region "使用最少配號組合 Event Handles"
    ''' <summary>
    ''' nudLast picks one of three caption wordings (0, 1 or 2), each combined with the period count
    ''' from nudCompGenNoLast. Any other value leaves the caption unchanged, but
    ''' criteriaNoLastButton still runs.
    ''' </summary>
    Private Sub nudLast_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudLast.ValueChanged
        If nudLast.Value = 0 Then
            optCompGenNoLast.Text = "絕無近" & nudCompGenNoLast.Value & "期"
        ElseIf nudLast.Value = 1 Then
            optCompGenNoLast.Text = "必有近" & nudCompGenNoLast.Value & "期"
        ElseIf nudLast.Value = 2 Then
            optCompGenNoLast.Text = "只有近" & nudCompGenNoLast.Value & "期"
        End If

        criteriaNoLastButton()
    End Sub
    Private Sub optCompGenNoLast_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCompGenNoLast.CheckedChanged
        If optCompGenNoLast.Checked = True Then
            compGeneration(False)
            ' Unchecking lets the button be clicked again. The event this raises re-enters the
            ' handler with Checked False, so it does nothing.
            optCompGenNoLast.Checked = False
        End If
    End Sub
#End Region
#Region "完全不重複號碼 Event Handles"
    Private Sub nudCompGenNoRepeat_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nudCompGenNoRepeat.ValueChanged
        optCompGenNoRepeat.Text = "無重複號碼" & nudCompGenNoRepeat.Value & "注"
    End Sub
    Private Sub optCompGenNoRepeat_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles optCompGenNoRepeat.CheckedChanged
        If optCompGenNoRepeat.Checked = True Then
            compGenerationNoRepeat()
            ' Same one-shot pattern as optCompGenNoLast, so each check triggers exactly one run.
            optCompGenNoRepeat.Checked = False
        End If
    End Sub
#End Region
#Region "自動修改下拉列"
    ''' <summary>
    ''' Adjusts cbo in place instead of rebuilding it. Index 0 is never compared or removed, items
    ''' outside min..max are dropped, and missing values are inserted at both ends so the numbers
    ''' stay ascending.
    ''' </summary>
    Private Sub comboModify_new_fail(ByRef cbo As ComboBox, ByVal min As Short, ByVal max As Short, ByVal ran As Boolean)
        Dim tempText As String
        Dim selectedItemIndex As Short, i As Short
        Dim j As Short

        tempText = CStr(cbo.Text)

        ' Walks backwards so that RemoveAt does not shift items that have not yet been checked.
        ' Stopping at 1 keeps index 0.
        For j = cbo.Items.Count - 1 To 1 Step -1    'delete out of range items
            If cbo.Items.Item(j) < min Or cbo.Items.Item(j) > max Then
                cbo.Items.RemoveAt(j)
            End If
        Next
        ' Each insert pushes the current first number one slot down, so j and i advance together.
        ' Example: items 隨機,3,4 with min 1 get 1 and then 2 inserted, giving 隨機,1,2,3,4; the loop
        ' stops when i reaches 3.
        j = 1   'insert items from min up to the first remaining item
        i = min
        Do While i < cbo.Items.Item(j)
            cbo.Items.Insert(j, i)
            j = j + 1
            i = i + 1
        Loop
        ' j stays on the last existing item, and values are inserted after it from max downward,
        ' so they end up ascending. With max 6 after 4, inserting 6 and then 5 at the same slot
        ' yields 4,5,6.
        j = cbo.Items.Count - 1     'insert items from max down to the last remaining item
        i = max
        Do While i > cbo.Items.Item(j)
            cbo.Items.Insert(j + 1, i)
            i = i - 1
        Loop

        ' Restores the previous selection by its text. If that text is no longer in the list, the
        ' first item is selected.
        selectedItemIndex = cbo.FindStringExact(tempText)
        If selectedItemIndex = -1 Then
            cbo.SelectedIndex = 0
        Else
            cbo.SelectedIndex = selectedItemIndex
        End If

    End Sub
    ''' <summary>
    ''' Rebuilds the list from scratch: an optional 隨機 entry at index 0, then every integer from min
    ''' to max. With ran True, a selection that is lost therefore falls back to 隨機.
    ''' </summary>
    Private Sub comboModify(ByRef cbo As ComboBox, ByVal min As Short, ByVal max As Short, ByVal ran As Boolean)    'ran: whether a '隨機' item is needed
        Dim tempText As String
        Dim selectedItemIndex As Short
        Dim i As Short

        tempText = CStr(cbo.Text)
        cbo.Items.Clear()
        If ran Then
            cbo.Items.Add("隨機")
        End If
        For i = min To max
            cbo.Items.Add(i)
        Next
        selectedItemIndex = cbo.FindStringExact(tempText)
        If selectedItemIndex = -1 Then
            cbo.SelectedIndex = 0
        Else
            cbo.SelectedIndex = selectedItemIndex
        End If

    End Sub
    ''' <summary>
    ''' Sets the range of cboTotal according to which colours hold a fixed number rather than 隨機.
    ''' The lower bound is the sum of the fixed values, but at least 6. The upper bound adds a
    ''' per-case constant (16, 17, 32 or 33) to that sum, or is 49 when all three are random.
    ''' </summary>
    Private Sub comboChangetotal()
        If cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            comboModify(cboTotal, 6, 49, True)
        ElseIf cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And Not cboGreen.Text.Equals("隨機") Then
            '綠
            If CShort(cboGreen.SelectedItem) < 6 Then
                ' Example: green 4 gives 6 to 37, and green 10 gives 10 to 43.
                comboModify(cboTotal, 6, 0 + 33 + CShort(cboGreen.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboGreen.SelectedItem), 33 + CShort(cboGreen.SelectedItem), True)
            End If
        ElseIf Not cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            '紅
            If CShort(cboRed.SelectedItem) < 6 Then
                comboModify(cboTotal, 6, 0 + 16 + 16 + CShort(cboRed.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboRed.SelectedItem), 16 + 16 + CShort(cboRed.SelectedItem), True)
            End If
        ElseIf cboRed.Text.Equals("隨機") And Not cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            '藍
            If CShort(cboBlue.SelectedItem) < 6 Then
                comboModify(cboTotal, 6, 0 + 16 + 17 + CShort(cboBlue.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboBlue.SelectedItem), 16 + 17 + CShort(cboBlue.SelectedItem), True)
            End If
        ElseIf cboRed.Text.Equals("隨機") And Not cboBlue.Text.Equals("隨機") And Not cboGreen.Text.Equals("隨機") Then
            '藍綠
            If CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem) < 6 Then
                comboModify(cboTotal, 6, 0 + 17 + CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem), 17 + CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem), True)
            End If
        ElseIf Not cboRed.Text.Equals("隨機") And cboBlue.Text.Equals("隨機") And Not cboGreen.Text.Equals("隨機") Then
            '紅綠
            If CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem) < 6 Then
                comboModify(cboTotal, 6, 0 + 16 + CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem), 16 + CShort(cboRed.SelectedItem) + CShort(cboGreen.SelectedItem), True)
            End If
        ElseIf Not cboRed.Text.Equals("隨機") And Not cboBlue.Text.Equals("隨機") And cboGreen.Text.Equals("隨機") Then
            '紅藍
            If CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem) < 6 Then
                comboModify(cboTotal, 6, 0 + 16 + CShort(cboBlue.SelectedItem) + CShort(cboRed.SelectedItem), True)
            Else
                comboModify(cboTotal, CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem), 16 + CShort(cboBlue.SelectedItem) + CShort(cboRed.SelectedItem), True)
            End If
        ElseIf Not cboRed.Text.Equals("隨機") And Not cboBlue.Text.Equals("隨機") And Not cboGreen.Text.Equals("隨機") Then
            ' With all three fixed, the total is forced: the list holds only their sum and no 隨機
            ' entry. Example: 2, 3 and 1 leave the single item 6.
            comboModify(cboTotal, CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem), CShort(cboRed.SelectedItem) + CShort(cboBlue.SelectedItem) + CShort(cboGreen.SelectedItem), False)
        End If
    End Sub
#End Region
    Private Sub cboTotal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTotal.SelectedIndexChanged
        ' Re-runs criteriaNoLastButton for the new total, as the nudLast handler does.
        criteriaNoLastButton()
    End Sub

    Private Sub frmMark6_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Closed
        ' Sets the shared cancelGeneration flag when the form closes, for generation code that
        ' reads it.
        cancelGeneration = True
    End Sub

#Region " Windows Form Designer generated code "

#End Region

End Class
