Namespace tienda_Sql
Public Class UcInterfaceSettings
    Private Sub LinkLabel刷新读取接口授权_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel刷新读取接口授权.LinkClicked
        初始化()
    End Sub
    ''' <summary>
    ''' 首次加载
    ''' </summary>
    Friend Sub 初始化()
        ' Both calls only start background tasks and return at once, so a refresh click does not
        ' wait for either check.
        checkAutCode()
        checkAutCodeLoop()
    End Sub

    Friend Sub checkAutCodeLoop()
        If Me.ListLinkLabel Is Nothing Then
            ' The label list is built once, on the first call, and reused on every later refresh.
            Me.ListLinkLabel = New List(Of LinkLabel) From {LinkLabel广告副屏, LinkLabel停车票, LinkLabel订货单分批发货, LinkLabel单一商品多条码, LinkLabel高级销售员提成, LinkLabel价格对比, LinkLabel使用优惠券, LinkLabel多发票序列, LinkLabel单据多次编辑查询, LinkLabel1, LinkLabel2, LinkLabel3}
        End If
        For Each item In Me.ListLinkLabel
            ' Each label gets its own task, so the licence checks for different features run at
            ' the same time.
            Task.Run(Sub()
                         xx(item)
                     End Sub)
        Next
    End Sub

    Public Sub xx(item As LinkLabel)
        ' Tag keeps the label's first text, the feature name, so later runs still parse that name
        ' after Text has been replaced with a status.
        If String.IsNullOrEmpty(item.Tag) Then
            item.Tag = item.Text
        End If
        Dim i As DORVOLIO.Enums.付费功能
        ' If the tag does not name a 付费功能 member, i keeps the enum's default zero value.
        [Enum].TryParse(item.Tag, i)
        Dim a = 付费接口.checkVer("", i)
        ' A result with zero or fewer remaining days shows the feature name plus "[未激活]";
        ' otherwise the returned feature text is shown.
        If a.剩余天数 <= 0 Then
            item.Text = i.ToString & "[未激活]"
        Else
            item.Text = a.功能
        End If
        AddHandler item.Click, Sub()
                                   Dim res = 付费接口.checkVer(InputBox(i.ToString & "激活" & vbCrLf &
               "*不更改则留空", i.ToString & "激活"), i)
                                   If res.剩余天数 <= 0 Then
                                       item.Text = i.ToString & "[未激活]"
                                   Else
                                       item.Text = res.功能
                                   End If
                               End Sub
    End Sub
    Private Sub checkAutCode()
        Try
            Task.Run(Sub()
                         ' The stored web code is read from configLocal; an empty result shows
                         ' "激活" instead.
                         LinkLabelWeb授权二维码.Text = SQL_quiry1("select kevalue from configLocal where keyname= 'WebAutCode'", True, False)
                         If LinkLabelWeb授权二维码.Text.Length = 0 Then
                             LinkLabelWeb授权二维码.Text = "激活"
                         End If
                     End Sub)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub LinkLabel广告副屏_LinkClicked_1(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel广告副屏.LinkClicked
        LinkLabel广告副屏.Text = 付费接口.checkVer(InputBox("不更改则留空", "广告副屏激活", ""), "AutCode").功能
    End Sub

    Private Sub LinkLabelWeb授权二维码_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabelWeb授权二维码.LinkClicked
        LinkLabelWeb授权二维码.Text = InputBox("", "Web授权码", LinkLabelWeb授权二维码.Text)
        ' Single quotes are doubled so the entered text stays inside the SQL string literal.
        SQL_quiry1($"update configLocal set kevalue='{LinkLabelWeb授权二维码.Text.Replace("'", "''")}' where keyname= 'WebAutCode'", False, False)
    End Sub

    Private ListLinkLabel As List(Of LinkLabel)
End Class
End Namespace
