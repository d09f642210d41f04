Imports tienda_Sql

' FormJiXiaoPing (绩效评): its start adds a new record and six rows to its grid.
Public Class JiXiaoPingTests
    <Fact>
    Public Sub The_form_opens_with_its_six_rows()
        Using f As New FormJiXiaoPing()
            f.Show()
            Assert.Equal({"jojojo1", "jojojo2", "jojojo3", "jojojo4", "jojojo5", "jojojo6"},
                         f.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells(0).Value)).ToArray())
        End Using
    End Sub
End Class
