Imports System.Reflection

' The forms share the program's module state, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms without a person at the screen.</summary>
Friend Module Ui

    ''' <summary>Sets MaxOrder from the table, as Sub main does before any form opens.</summary>
    Sub StartAsMain()
        MaxOrder = KanjiTbl.Length - 1
    End Sub

    ''' <summary>
    ''' Closes every other form that opens while the form under test lives (message boxes, the windows
    ''' a menu opens) and returns what it closed, once a form: a message box's text, else the form's name.
    ''' </summary>
    Function CloseOthers(underTest As Form) As List(Of String)
        Dim closed As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If f IsNot underTest AndAlso f.Visible AndAlso seen.Add(f) Then
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        closed.Add(If(text Is Nothing, f.Name, CStr(text.GetValue(f))))
                        f.Close()
                    End If
                Next
            End Sub
        AddHandler underTest.Disposed, Sub() closer.Dispose()
        closer.Start()
        Return closed
    End Function

    ''' <summary>Lets the forms run until the condition holds; fails after 30 seconds.</summary>
    Sub RunUntil(condition As Func(Of Boolean))
        Dim deadline = DateTime.Now.AddSeconds(30)
        Do Until condition()
            If DateTime.Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub
End Module
