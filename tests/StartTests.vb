<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub EntryPointOpensMainFormAsMainWindow()
        Dim opened As New List(Of Form)
        ' The timer fires once the entry point's message loop is running. It records every open
        ' form and closes them, which lets the invoked entry point return.
        Dim timer As New Timer With {.Interval = 500}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   opened.AddRange(Application.OpenForms.Cast(Of Form)())
                                   For Each f As Form In opened
                                       f.Close()
                                   Next
                               End Sub
        timer.Start()
        GetType(MainForm).Assembly.EntryPoint.Invoke(Nothing, New Object() {New String() {}})
        ' Exactly one form must have been open, and it must be a MainForm.
        Assert.IsType(Of MainForm)(Assert.Single(opened))
    End Sub

End Class
