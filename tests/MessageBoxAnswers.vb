''' <summary>
''' Message boxes (and Mono's colour dialog) that open while a test runs are answered from a Timer,
''' in the order of the results given; boxes beyond them get OK. Disposing the timer stops it.
''' </summary>
Friend Module MessageBoxAnswers

    Public Function Answer(ParamArray results() As DialogResult) As Timer
        Return Answer(Nothing, results)
    End Function

    ''' <summary>The same, with a step run just before each answer (a colour to choose, say).</summary>
    Public Function Answer(ByVal before As Action, ParamArray results() As DialogResult) As Timer
        Dim pending As New Queue(Of DialogResult)(results)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   For Each open As Form In Application.OpenForms
                                       If open.GetType().Name = "MessageBoxForm" OrElse open.GetType().Name = "DialogForm" Then
                                           If before IsNot Nothing Then before()
                                           open.DialogResult = If(pending.Count > 0, pending.Dequeue(), DialogResult.OK)
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Return timer
    End Function

End Module
