' Gatekeeps the level 2 reading quiz with a fixed password. A correct entry in txtPwd sets the
' shared PwdIn flag and closes the form. A wrong entry plays the embedded error sound and explains
' that only people who finish the level 3 reading get the password.
Option Strict Off
Option Explicit On
Imports System.Runtime.InteropServices

Public Class frmPwd

    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Integer


    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If txtPwd.Text = "Cocoa" Then
            PwdIn = True
            Me.Close()
        Else
            With New Media.SoundPlayer(My.Resources._ERROR)
                .Play()
                MsgBox("パスワードが違います。" & vbCrLf & _
                    "漢検3級読みを完成させた人だけがパスワードを入手出来、" & vbCrLf & _
                    "漢検2級読みに挑戦出来ます(^^)。", MsgBoxStyle.OkOnly, "漢検2級読み")
                .Dispose()
            End With
        End If
    End Sub
End Class
