Imports System.Data.SqlClient
Imports System.Reflection

Namespace tienda_Sql
    ''' <summary>
    ''' The ticket and screen texts in the ticket language (My.Settings.PrintTicketLang1): the
    ''' built-in texts of ClassTicketStrBase, replaced by the translations kept in TransString.
    ''' Each text has a row String1 = "LANG_" and its name; language n is column String(n + 2), as
    ''' FormCusLangConfig shows them. The row LANG_Lang_ver marks the rows as written: while its
    ''' String2 is empty (FormCusLangConfig's reset clears it), the built-in texts are written
    ''' again as language 0.
    ''' </summary>
    Public Class ClassTicketStr
        Inherits DORVOLIO.Models.ClassTicketStrBase

        Private Const VersionKey As String = "LANG_Lang_ver"

        Public Sub New(lang As Integer)
            Try
                Using con As New SqlConnection(ConPublic.ConnectionString)
                    con.Open()
                    If String.IsNullOrEmpty(ReadText(con, VersionKey, 0)) Then WriteDefaults(con)
                    For Each f As FieldInfo In TextFields()
                        Dim text = ReadText(con, "LANG_" & f.Name, lang)
                        If Not String.IsNullOrEmpty(text) Then f.SetValue(Me, text)
                    Next
                End Using
            Catch ex As Exception
                ' No database, or no column for this language: the built-in texts stand.
                Debug.WriteLine("ClassTicketStr: " & ex.Message)
            End Try
        End Sub

        ''' <summary>Translates the headers of the grid's columns into the language (the program's i18n texts).</summary>
        Public Sub Trans_DataGridHeaderText(dgv As DataGridView, Language As String, TransDgvHideCols As Boolean)
            For Each col As DataGridViewColumn In dgv.Columns
                DORVOLIO.i18nExtensions.翻译替换相应语言标签DGV(Language, col, TransDgvHideCols)
            Next
        End Sub

        Private Shared Function TextFields() As IEnumerable(Of FieldInfo)
            Return GetType(DORVOLIO.Models.ClassTicketStrBase).GetFields(BindingFlags.Public Or BindingFlags.Instance).Where(Function(f) f.FieldType Is GetType(String))
        End Function

        Private Shared Function ReadText(con As SqlConnection, key As String, lang As Integer) As String
            Using cmd As New SqlCommand("SELECT TOP 1 String" & (lang + 2).ToString() & " FROM TransString WHERE String1 = @key", con)
                cmd.Parameters.AddWithValue("@key", key)
                Dim v = cmd.ExecuteScalar()
                Return If(v Is Nothing OrElse IsDBNull(v), "", v.ToString())
            End Using
        End Function

        Private Sub WriteDefaults(con As SqlConnection)
            For Each f As FieldInfo In TextFields()
                SaveText(con, "LANG_" & f.Name, CStr(f.GetValue(Me)))
            Next
            SaveText(con, VersionKey, My.Application.Info.Version.ToString())
        End Sub

        Private Shared Sub SaveText(con As SqlConnection, key As String, text As String)
            Dim sql = "INSERT INTO TransString (String1, String2) VALUES (@key, @text)"
            Using cmd As New SqlCommand("SELECT COUNT(*) FROM TransString WHERE String1 = @key", con)
                cmd.Parameters.AddWithValue("@key", key)
                If CInt(cmd.ExecuteScalar()) > 0 Then sql = "UPDATE TransString SET String2 = @text WHERE String1 = @key"
            End Using
            Using cmd As New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@key", key)
                cmd.Parameters.AddWithValue("@text", If(text, ""))
                cmd.ExecuteNonQuery()
            End Using
        End Sub
    End Class

    Partial Module ModuleMain
        ''' <summary>The texts of the ticket language, read when the program first needs them.</summary>
        Friend multi_leng_str As ClassTicketStr = New ClassTicketStr(CInt(Val(My.Settings.PrintTicketLang1)))
    End Module
End Namespace
