' Shows one product's record for the user code the caller puts in Edit_Usercode and, when the
' ProductNoInportImage setting is on, its photo file. Load fills Products for that code, then
' looks up the photo from the code plus the barcode and supplier labels. It passes the found path
' to the locate button through its Tag.
Imports DORVOLIO.Extensions

Namespace tienda_Sql
Public Class FormProductImage
    ''' <summary>
    ''' Must be set before the form is shown; if it is Nothing, Load closes the form at once.
    ''' </summary>
    Public Edit_Usercode As String
    Private Sub FormProductImage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' A product with no Image leaves the picture as it is and no longer stops the barcode from showing.
        EnableFormatting(Me)
        Try
            If Edit_Usercode IsNot Nothing Then
                Me.ProductsTableAdapter.FillByUserCode(Me.JalvitiaDataSet.Products, Edit_Usercode)
                If My.Settings.ProductNoInportImage Then
                    Try
                        ' Runs after the fill and reads the barcode and supplier labels as they
                        ' stand then; an empty path means no photo was found.
                        Dim fullname = IsExistPhoto(Edit_Usercode, LabelBarCode.Text, LabelSupplierID.Text)
                        If fullname.Length > 0 Then
                            Try
                                PictureBox1.Image = DORVOLIO.Tools.FileToImage(fullname)
                                PictureBox1.Visible = True
                            Catch ex As Exception
                                PictureBox1.Visible = False
                            End Try
                        Else
                            PictureBox1.Visible = False
                        End If
                        btn定位.Visible = PictureBox1.Visible
                        ' Keeps the path for the locate button, which is shown only when the
                        ' picture loaded.
                        btn定位.Tag = fullname
                    Catch ex As Exception
                        PictureBox1.Visible = False
                    End Try
                End If
                ' Cleared after each load, so showing the form again without a new code closes it.
                Edit_Usercode = Nothing
            Else
                Close()
            End If
        Catch ex As Exception
            MsgBox("FormProductImage_Load错误." + vbCrLf + ex.Message)
        End Try
    End Sub

    Private Sub PicturePictureBox_Click(sender As Object, e As EventArgs) Handles PicturePictureBox.Click
        Close()
    End Sub

    Private Sub btn定位_Click(sender As Object, e As EventArgs) Handles btn定位.Click
        DORVOLIO.FileExtensions.Locatefile(btn定位.Tag)
    End Sub
End Class
End Namespace
