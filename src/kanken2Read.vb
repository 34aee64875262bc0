' Sets MaxOrder from the kanji table, ends unless the password dialog sets PwdIn, then runs
' frmKanken; GetPair copies one kanji-reading pair.
Option Explicit On
Module kanken2Read

    Sub main()
        MaxOrder = KanjiTbl.Length - 1

        PwdIn = False
        frmPwd.ShowDialog()
        frmPwd.Close()
        If Not PwdIn Then
            End
        End If

        Application.Run(New frmKanken)

    End Sub

    Sub GetPair(ByVal Index As Integer)
        Kanji = KanjiTbl(Index)
        Kana = KanaTbl(Index)
    End Sub

End Module
