' Toggles a saved lock on the order screen: locking needs no input, unlocking needs the unlock
' code stored in settings, and the reset, config and update controls are enabled only while
' unlocked.
Imports DSMF

Namespace tienda_Sql
Partial Public Class FormOrderPic2013
    Inherits System.Windows.Forms.Form


    Private Sub Button1_Click_2(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            If My.Settings.isLock = True Then
                If My.Settings.Language = "es-ES" Then
                    msg1 = "Codigo"
                    msg2 = "Pregundar"
                Else
                    msg1 = "代码"
                    msg2 = "询问"
                End If
                ' A wrong code or a cancelled prompt leaves the lock on and saves nothing.
                If InputBox(msg1, msg2, "") = My.Settings.PicOrderUnlockCode Then
                    My.Settings.isLock = False
                    My.Settings.Save()
                End If
            Else
                My.Settings.isLock = True
                My.Settings.Save()
            End If
            ' Runs after either branch, so the controls match the saved lock state even when an
            ' unlock attempt fails.
            ButtonReset.Enabled = Not My.Settings.isLock
            LinkLabelConfig.Enabled = Not My.Settings.isLock
            LinkLabelUpdate.Enabled = Not My.Settings.isLock

        Catch ex As Exception

        End Try


    End Sub


End Class
End Namespace
