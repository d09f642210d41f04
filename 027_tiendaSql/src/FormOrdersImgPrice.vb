' Shows a product's picture, loaded on demand by loadpic rather than when the form loads.
Namespace tienda_Sql
Public Class FormOrdersImgPrice
  Friend pid As Integer = 0

  Public Sub New()
    InitializeComponent()
  End Sub

  ''' <summary>
  ''' Callers set pid first; it is passed to the Products1 fill.
  ''' </summary>
  Friend Sub loadpic()
    Me.Products1TableAdapter.Fill(Me.JalvitiaDataSet.Products1, pid)

    Me.PicturePictureBox.Visible = True
  End Sub

  Private Sub FormOrdersImgPrice_Load(sender As Object, e As EventArgs) Handles MyBase.Load


  End Sub

  Private Sub FormOrdersImgPrice_Resize(sender As Object, e As EventArgs) Handles MyBase.Resize

  End Sub
End Class
End Namespace
