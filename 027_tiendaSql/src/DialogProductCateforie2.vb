' Edits the backslash-separated nested category path stored in CategoryName2 for the category
' selected on FormProductDetails. On load, the current path is read and split into one simple
' ComboBox per level, and ComboBoxCategory2 is filled with every existing path. Each level box
' lists the distinct names found at its depth. Typing in or clicking a level box rebuilds the
' joined path in ComboBoxCategory2, while choosing a path there splits it back into the boxes.
' ComboBox1Array links both directions, and OK writes the joined path back to the Categories row.
Imports System.Data.SqlClient
Imports System.Drawing.Imaging

Namespace tienda_Sql
Public Class DialogProductCateforie2
    Public constr As String
    ''' <summary>
    ''' Level boxes in left-to-right order, where index i shows path segment i. Boxes are only
    ''' appended and never removed, so leftover boxes keep their old text when a shorter path is
    ''' split.
    ''' </summary>
    Private ComboBox1Array As ArrayList = New ArrayList()
    Private myStream As System.IO.FileStream = Nothing


    Private Sub OK_Button_Click(sender As Object, e As EventArgs) Handles OK_Button.Click
        Try
            ' Single quotes are doubled so the name stays inside the N'...' literal, and the row
            ' is chosen by the CategoryID currently selected on FormProductDetails.
            SQL_quiry1("update Categories set  CategoryName2=N'" & Replace(ComboBoxCategory2.Text, "'", "''") & "' where CategoryID=" & FormProductDetails.CategoryIDComboBox.SelectedValue, True, False)


            MsgBox("成功保存.")
        Catch ex As Exception

        End Try
        ' Reached whether or not the update threw, since the Catch is empty, so the caller sees OK
        ' in both cases.
        DialogResult = DialogResult.OK
        Me.Close()

    End Sub

    Private Sub Cancel_Button_Click(sender As Object, e As EventArgs) Handles Cancel_Button.Click
        DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub DialogProductCateforie2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ComboBoxCategory2.Text = SQL_quiry1("SELECT CategoryName2 FROM Categories where CategoryID=" & FormProductDetails.CategoryIDComboBox.SelectedValue, True, False)
            TextBoxCategory.Text = FormProductDetails.CategoryIDComboBox.Text
            ' Builds the level boxes from the stored path before the full path list below is
            ' filled.
            SplitComboBoxCategory2()
            Dim sqlquiry As String = "SELECT  [CategoryName2]  FROM [Categories]  where [CategoryName2] IS NOT NULL Order by [CategoryName2]"
            Dim sqlcom1 As SqlCommand
            Dim sqlRed1 As SqlDataReader
            Dim ConPublic3 As SqlConnection

            ConPublic3 = New SqlConnection(ConPublic.ConnectionString)
            ConPublic3.Open()
            sqlcom1 = New SqlCommand(sqlquiry, ConPublic3)
            sqlRed1 = sqlcom1.ExecuteReader()

            While sqlRed1.Read()
                If Not sqlRed1.IsDBNull(0) Then
                    Dim categoryname2 As String = sqlRed1.GetString(0)
                    ComboBoxCategory2.Items.Add(categoryname2)
                End If
            End While
            sqlRed1.Close()
            ConPublic3.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub SplitComboBoxCategory2()
        Try
            ' A path such as "A\B\C" yields three segments, so three level boxes are needed.
            Dim dr As String() = ComboBoxCategory2.Text.Split("\")
            Dim i As Integer
            Dim blnFound As Boolean = False
            For i = 0 To dr.Length - 1
                ' A box is created only while there are fewer boxes than segments; existing boxes
                ' are reused and just receive new text below.
                If ComboBox1Array.Count < dr.Length Then
                    Dim cmbx = New ComboBox
                    cmbx.DropDownStyle = ComboBoxStyle.Simple
                    cmbx.Width = 121
                    ' Boxes sit side by side with 5-pixel gaps, so the third box (Count 2) gets
                    ' Left = 2*121 + 5*3 = 257.
                    cmbx.Left = ComboBox1Array.Count * cmbx.Width + 5 * (ComboBox1Array.Count + 1)
                    cmbx.Top = 51

                    Dim sqlquiry As String = "SELECT  [CategoryName2]  FROM [Categories]  where [CategoryName2] IS NOT NULL Order by [CategoryName2]"
                    Dim sqlcom1 As SqlCommand
                    Dim sqlRed1 As SqlDataReader
                    Dim ConPublic3 As SqlConnection

                    ConPublic3 = New SqlConnection(ConPublic.ConnectionString)
                    ConPublic3.Open()
                    sqlcom1 = New SqlCommand(sqlquiry, ConPublic3)
                    sqlRed1 = sqlcom1.ExecuteReader()

                    While sqlRed1.Read()
                        If Not sqlRed1.IsDBNull(0) Then
                            Dim categoryname2 As String = sqlRed1.GetString(0)

                            ' Strips one leading segment per existing box so the name starts at
                            ' this box's depth; for Count 1, "A\B\C" becomes "B\C". Because the
                            ' test is IndexOf > 0, a path that starts with a backslash is not
                            ' stripped.
                            For ii = 1 To ComboBox1Array.Count
                                If categoryname2.IndexOf("\") > 0 Then categoryname2 = categoryname2.Substring(categoryname2.IndexOf("\") + 1, categoryname2.Length - categoryname2.IndexOf("\") - 1)
                            Next

                            ' Keeps only the segment at this depth, so "B\C" becomes "B". A path
                            ' with too few segments contributes its last segment.
                            If categoryname2.IndexOf("\") > 0 Then categoryname2 = categoryname2.Substring(0, categoryname2.IndexOf("\"))

                            ' Names shared by several categories are listed once.
                            If cmbx.Items.IndexOf(categoryname2) = -1 Then cmbx.Items.Add(categoryname2)
                        End If
                    End While
                    sqlRed1.Close()
                    ConPublic3.Close()

                    Me.Controls.Add(cmbx)
                    AddHandler cmbx.KeyUp, AddressOf ComboBox1_SelectedIndexChanged
                    AddHandler cmbx.MouseClick, AddressOf ComboBox1_SelectedIndexChanged

                    ComboBox1Array.Add(cmbx)


                End If
                ComboBox1Array(i).Text = dr(i)
            Next
            ' The title shows how many level boxes exist, which can exceed the current segment
            ' count.
            Me.Text = "嵌套类别:" & ComboBox1Array.Count
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Handler for every level box; it ignores sender and rebuilds the whole path from all boxes in
    ''' array order.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(sender As Object, e As EventArgs)


        ComboBoxCategory2.Text = ""
        Dim iCount As Integer
        For iCount = 0 To ComboBox1Array.Count - 1
            ' Each box is checked and only boxes with text are joined, so "A", "", "C" gives "A\C".
            If ComboBox1Array(iCount).Text.Length > 0 Then
                If ComboBoxCategory2.Text.Length = 0 Then
                    ComboBoxCategory2.Text = ComboBox1Array(iCount).Text
                Else
                    ComboBoxCategory2.Text = ComboBoxCategory2.Text & "\" & ComboBox1Array(iCount).Text
                End If
            End If

        Next

    End Sub
    Private Sub ComboBoxCategory2_KeyUp(sender As Object, e As KeyEventArgs)
        SplitComboBoxCategory2()
    End Sub

    ''' <summary>
    ''' Appends an empty level box after the existing ones; it adds nothing to the path until text
    ''' is typed into it.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click


        Dim cmbx = New ComboBox
        cmbx.DropDownStyle = ComboBoxStyle.Simple
        cmbx.Width = 121
        cmbx.Left = ComboBox1Array.Count * cmbx.Width + 5 * (ComboBox1Array.Count + 1)
        cmbx.Top = 51
        Me.Controls.Add(cmbx)

        AddHandler cmbx.KeyUp, AddressOf ComboBox1_SelectedIndexChanged
        AddHandler cmbx.MouseClick, AddressOf ComboBox1_SelectedIndexChanged

        ComboBox1Array.Add(cmbx)

        ComboBox1Array(ComboBox1Array.Count - 1).Focus()
        Me.Text = "嵌套类别:" & ComboBox1Array.Count
    End Sub

    ''' <summary>
    ''' Picking an existing path from the list splits it back into the level boxes.
    ''' </summary>
    Private Sub ComboBoxCategory2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxCategory2.SelectedIndexChanged
        SplitComboBoxCategory2()
    End Sub

    Private Sub LinkLabel2_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        FormProductCatalogPhotoAdmin.Show()
    End Sub
End Class
End Namespace
