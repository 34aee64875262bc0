Option Explicit On
Module kanken2Read

    Sub main()
        ' Highest valid index; KanaTbl must share KanjiTbl's indices for GetPair.
        MaxOrder = KanjiTbl.Length - 1

        PwdIn = False
        frmPwd.ShowDialog()
        frmPwd.Close()
        If Not PwdIn Then
            End
        End If

        Application.Run(New frmKanken)

    End Sub

    Sub GetPair(ByVal OO As Integer)
        Kanji = KanjiTbl(OO)
        Kana = KanaTbl(OO)
    End Sub

End Module
