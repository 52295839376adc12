' Once generation ends, this resets the paging for both generated results and prize checking to
' page 1 of the given count, puts the result text and a red cancellation notice into the check
' box, and turns off prize display and ticket colouring.
Partial Public Class frmMark6
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "



#End Region

    ''' <summary>
    ''' pageCount sets the total for both result paging and prize-check paging, so the two always
    ''' start at page 1 of the same total.
    ''' </summary>
    Private Sub generationEnd(ByVal pageCount As Short)
        ''''''''''''''''''''''''''''''''''''''''''''' generation related
        currentResultGenPage = 1 : totalResultGenPage = pageCount

        lblPage.Text = "全 " & CStr(totalResultGenPage) & " 頁" : txtPage.Text = currentResultGenPage

        ''''''''''''''''''''''''''''''''''''''''''''' checking prize related
        currentResultCheckPage = 1
        totalResultCheckPage = pageCount

        lblCheckPage.Text = "全 " & CStr(totalResultGenPage) & " 頁"

        rtbText(rtbCheckResult, rtbResult.Text, Color.Black)
        colorText(rtbCheckResult, "計算被取消了...", Color.Red)
        showingPrize = False
        'txtPage不設為設包計算己完成時之共幾頁


        chkColorWinTickets.Enabled = False
    End Sub

End Class
