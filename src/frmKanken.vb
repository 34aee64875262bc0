''' <summary>
''' Menu form that ends the program or opens the rehearsal or test form as a modal dialog.
''' </summary>
Public Class frmKanken
    Private Sub btnC_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnC.Click
        End
    End Sub

    Private Sub btnR_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnR.Click
        ' ShowDialog blocks until the user dismisses the form; closing it afterwards means the
        ' next click gets a fresh instance.
        frmRehearsal.ShowDialog()
        frmRehearsal.Close()
    End Sub

    Private Sub btnT_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnT.Click
        frmTest.ShowDialog()
        frmTest.Close()
    End Sub

End Class
