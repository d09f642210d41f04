' A user control where each of ten combo boxes picks a named color for one area of the program,
' and that choice is kept in the TransString table under a key made from the box's name.
' LoadColors builds the box list, fills each box with the names from 全局缓存.颜色列表, and reads or
' creates each key's row. SetColors writes the boxes' text back. Because LoadColors creates the
' list, it has to run before SetColors. The draw handler paints each item as a color swatch, a
' selection recolors its box, and reset deletes the stored rows and reloads them.
Namespace tienda_Sql
Public Class UcColorSettings
    Private ListComboBox As List(Of ComboBox)


    ''' <summary>
    ''' Each box gets its own SetColor task, and WaitAll blocks until all ten have finished. When
    ''' ctrl is passed, its text is written under every box's key, not each box's own text.
    ''' </summary>
    Friend Sub SetColors(Optional ctrl As ComboBox = Nothing)

        Dim tasks As New List(Of Task)
        For Each cmbx In ListComboBox
            tasks.Add(Task.Run(Sub()
                         ' Key example: SetColor_ComboBoxOrderList becomes OrderListBG.
                         SetColor((If(ctrl, cmbx)), cmbx.Name.Replace("SetColor_ComboBox", "") & "BG")
                     End Sub))
        Next
        Task.WaitAll(tasks.ToArray)
    End Sub
    Friend Sub LoadColors()
        ' The list is built only once, on the first call.
        If ListComboBox Is Nothing Then ListComboBox = New List(Of ComboBox)({SetColor_ComboBoxGlobal, SetColor_ComboBoxLogin, SetColor_ComboBoxOrder, SetColor_ComboBoxOrderList,
                                                                 SetColor_ComboBoxPurchase, SetColor_ComboBoxPurchaseList, SetColor_ComboBoxCustomer, SetColor_ComboBoxProduct,
                                                                 SetColor_ComboBoxReport, SetColor_ComboBoxConfig})


        For Each cmbx In ListComboBox
            ' The fill is queued on the thread pool and then marshalled back to the box's own
            ' thread by Invoke. LoadColors does not wait for it to finish.
            Task.Run(Sub()
                         cmbx.Invoke(Sub()
                                         Filllistboxwithcolors((cmbx), cmbx.Name.Replace("SetColor_ComboBox", "") & "BG")
                                     End Sub)

                     End Sub)
        Next
    End Sub

    Private Sub Filllistboxwithcolors(ByVal ComboB As ComboBox, ByVal colorname As String)


        ' Owner drawing routes item painting to DrawItemColors.
        ComboB.DrawMode = DrawMode.OwnerDrawFixed
        ComboB.BeginUpdate()
        ComboB.Items.Clear()
        ComboB.Items.AddRange(全局缓存.颜色列表.ToArray)
        ComboB.EndUpdate()

        Dim result1 As String = ""
        Try

            ' An empty ID result means the key has no row yet, so a row with no String2 is
            ' inserted and the box is left blank. Any exception is swallowed after the items have
            ' already been filled.
            result1 = SQL_quiry1("SELECT ID  FROM TransString WHERE  String1 like '" & colorname & "'", True, False)
            If result1.Length = 0 Then
                result1 = SQL_quiry1("INSERT INTO TransString ([String1]) VALUES ('" & colorname & "')", True, False)
                ComboB.Text = ""
            Else
                result1 = SQL_quiry1("SELECT String2  FROM TransString WHERE  String1 like '" & colorname & "'", True, False)
                If result1.Length > 0 Then
                    ComboB.Text = result1
                End If
            End If

        Catch ex As Exception

        End Try

    End Sub
    Private Sub SetColor(ByVal ComboB As ComboBox, ByVal colorname As String)


        Try

            Dim result1 As String = ""

            ' A blank box leaves the stored value unchanged.
            If ComboB.Text.Length > 0 Then
                result1 = SQL_quiry1("update TransString set String2='" & ComboB.Text.Replace("'", "''") & "' WHERE String1 like '" & colorname & "'", False, True)


            End If


        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Draws one item as a swatch of its named color with the name on top. An index below zero
    ''' means there is no item to draw.
    ''' </summary>
    Private Sub DrawItemColors(sender As DrawItemEventArgs, ByVal ComboB As Object)

        If sender.Index < 0 Then Exit Sub
        Dim rect As Rectangle = sender.Bounds
        If (sender.State And DrawItemState.Selected) = DrawItemState.Selected Then
            sender.Graphics.FillRectangle(SystemBrushes.Highlight, rect)
        Else
            sender.Graphics.FillRectangle(SystemBrushes.Window, rect)
        End If
        Dim Txt = ComboB.Items(sender.Index).ToString

        Dim brush = New SolidBrush(Color.FromName(Txt))
        ' Insets the swatch by 16 pixels on each side and 2 pixels at the top and bottom.
        rect.Inflate(-16, -2)
        sender.Graphics.FillRectangle(brush, rect)
        sender.Graphics.DrawRectangle(Pens.Black, rect)

        ' CInt makes the sum an Integer (0 to 765). Yellow gives 255+255+0=510, which is above
        ' 384, so black text. Blue gives 255, so white text.
        Dim txtBrush = If(CInt(brush.Color.R) + brush.Color.G + brush.Color.B > 384, Brushes.Black, Brushes.White)
        sender.Graphics.DrawString(Txt, ComboB.Font, txtBrush, rect.X, rect.Y)
        brush.Dispose()

    End Sub
    Private Sub SetColor_ComboBox1_DrawItem(sender As Object, e As DrawItemEventArgs) Handles SetColor_ComboBoxGlobal.DrawItem,
                                     SetColor_ComboBoxConfig.DrawItem, SetColor_ComboBoxReport.DrawItem, SetColor_ComboBoxProduct.DrawItem,
                                     SetColor_ComboBoxCustomer.DrawItem, SetColor_ComboBoxPurchaseList.DrawItem, SetColor_ComboBoxPurchase.DrawItem,
                                     SetColor_ComboBoxOrderList.DrawItem, SetColor_ComboBoxOrder.DrawItem, SetColor_ComboBoxLogin.DrawItem
        DrawItemColors(e, sender)
    End Sub
    Private Sub SetColor_ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles SetColor_ComboBoxGlobal.SelectedIndexChanged,
                                                          SetColor_ComboBoxConfig.SelectedIndexChanged, SetColor_ComboBoxReport.SelectedIndexChanged, SetColor_ComboBoxProduct.SelectedIndexChanged,
                                                          SetColor_ComboBoxCustomer.SelectedIndexChanged, SetColor_ComboBoxPurchaseList.SelectedIndexChanged, SetColor_ComboBoxPurchase.SelectedIndexChanged,
                                                          SetColor_ComboBoxOrderList.SelectedIndexChanged, SetColor_ComboBoxOrder.SelectedIndexChanged, SetColor_ComboBoxLogin.SelectedIndexChanged
        SelectedColors(sender)
    End Sub
    Private Sub SelectedColors(ByVal ComboB As Object)

        Try
            Dim cmbx As Color = Color.FromName(ComboB.Text.ToString)
            ' Transparent is skipped because a ComboBox refuses a transparent back color. Other
            ' errors are swallowed.
            If cmbx = Color.Transparent Then Exit Sub
            ComboB.BackColor = cmbx
        Catch ex As Exception

        End Try
    End Sub
    'SET BEGIN
    Private Sub SetColor_ButtonSet_Click(sender As Object, e As EventArgs) Handles SetColor_ButtonSet.Click
        SetColors()
    End Sub
    Private Sub SetColor_ButtonReset_Click(sender As Object, e As EventArgs) Handles SetColor_ButtonReset.Click
        ' The LIKE pattern removes every key containing "bg". LoadColors then recreates blank rows
        ' for them.
        SQL_quiry1("delete TransString where String1 like '%bg%'", False, False)
        MsgBox("ok")
        LoadColors()

    End Sub
    Private Sub SetColor_LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SetColor_LinkLabel1.LinkClicked
        FormConfigDB.Show()
    End Sub
    Private Sub SetColor_LinkLabelSetAll_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles SetColor_LinkLabelSetAll.LinkClicked
        ' Copies the Global box's color to all keys, then reloads so every box shows it.
        SetColors(SetColor_ComboBoxGlobal)
        LoadColors()
    End Sub
End Class
End Namespace
'SET ENDs
