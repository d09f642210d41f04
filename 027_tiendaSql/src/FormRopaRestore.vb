' On load, deletes Data\Ropa.mdf under AppPath, then starts Data\Ropa.exe, reporting the outcome
' in a message box.
Imports IO = System.IO
Imports System.Windows.Forms
Namespace tienda_Sql
Public Class FormRopaRestore

    Private Sub FormRopaRestore_Load(sender As Object, e As EventArgs) Handles Me.Load


        ' A missing file means no action and no message.
        If IO.File.Exists(AppPath & "\Data\Ropa.mdf") Then
            Try
                IO.File.Delete(AppPath & "\Data\Ropa.mdf")
                Try
                    Process.Start(AppPath & "\Data\Ropa.exe")
                Catch ex2 As Exception
                    MsgBox("数据文件已删除，但启动 " & AppPath & "\Data\Ropa.exe 失败：" & ex2.Message)
                    ' Skips the success message, since the file is already deleted.
                    Exit Sub
                End Try
                MsgBox("恢复初始配置数据成功")
            Catch ex As Exception

                ' Only delete errors land here; launch errors are handled by the inner block.
                MsgBox("恢复初始配置数据失败，请手工删除" & AppPath & "\Data\Ropa.mdf 文件")
            End Try

        End If

    End Sub
End Class
End Namespace
