Imports System.Data.SqlClient

Namespace DORVOLIO.vb
''' <summary>
''' The settings of this shop kept in the database (table configLocal: keyname, kevalue, Descr),
''' read with a default that is stored the first time, and all of them in cfgs.
''' </summary>
Public NotInheritable Class ConfigLocalOld
    ''' <summary>
    ''' keyname → kevalue of every setting read so far (loadCfg_ConfigLocal reads them all).
    ''' </summary>
    Public Shared cfgs As New Hashtable

    Public Shared Sub loadCfg_ConfigLocal(Optional table As String = "configLocal")
        Try
            Using cnn As New SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString), cmd As New SqlCommand($"SELECT keyname, kevalue FROM [{table}]", cnn)
                cnn.Open()
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        cfgs(Convert.ToString(rd(0))) = Convert.ToString(rd(1))
                    End While
                End Using
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The setting's text; a setting not stored yet is stored with the default and its description.
    ''' When the database cannot be read, the default.
    ''' </summary>
    Public Shared Function load_configLocalStr(keyname As String, Descr As String, defaultValue As String, Optional table As String = "configLocal") As String
        Dim value = defaultValue
        Try
            Using cnn As New SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString), cmd As New SqlCommand($"SELECT kevalue FROM [{table}] WHERE keyname = @keyname", cnn)
                cmd.Parameters.AddWithValue("@keyname", keyname)
                cnn.Open()
                Dim stored = cmd.ExecuteScalar()
                If stored Is Nothing Then
                    cmd.CommandText = $"INSERT INTO [{table}] (keyname, kevalue, Descr) VALUES (@keyname, @kevalue, @Descr)"
                    cmd.Parameters.AddWithValue("@kevalue", If(defaultValue, ""))
                    cmd.Parameters.AddWithValue("@Descr", If(Descr, ""))
                    cmd.ExecuteNonQuery()
                Else
                    value = Convert.ToString(stored)
                End If
            End Using
        Catch ex As Exception
        End Try
        cfgs(keyname) = value
        Return value
    End Function

    Public Shared Function load_configLocal(keyname As String, Descr As String, defaultValue As Boolean, Optional table As String = "configLocal") As Boolean
        Dim value As Boolean
        Return If(Boolean.TryParse(load_configLocalStr(keyname, Descr, defaultValue.ToString(), table), value), value, defaultValue)
    End Function

    Public Shared Sub save_configLocal(keyname As String, value As String, Descr As String, Optional table As String = "configLocal")
        Try
            Using cnn As New SqlConnection(tienda_Sql.ModuleMain.ConPublic.ConnectionString), cmd As New SqlCommand($"UPDATE [{table}] SET kevalue = @kevalue WHERE keyname = @keyname", cnn)
                cmd.Parameters.AddWithValue("@keyname", keyname)
                cmd.Parameters.AddWithValue("@kevalue", If(value, ""))
                cmd.Parameters.AddWithValue("@Descr", If(Descr, ""))
                cnn.Open()
                If cmd.ExecuteNonQuery() = 0 Then
                    cmd.CommandText = $"INSERT INTO [{table}] (keyname, kevalue, Descr) VALUES (@keyname, @kevalue, @Descr)"
                    cmd.ExecuteNonQuery()
                End If
            End Using
            cfgs(keyname) = value
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>Stores a setting's text (the customer screen's region fill).</summary>
    Public Shared Sub save_configLocalStr(keyname As String, value As String, Descr As String, Optional table As String = "configLocal")
        save_configLocal(keyname, value, Descr, table)
    End Sub
End Class
End Namespace
