' Helpers that let the tests use the forms as a person does.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class FormDriver
    Inherits Control

    ' Clicks a control even while its form is not visible (PerformClick would do nothing).
    Public Shared Sub Click(ByVal target As Control)
        Dim driver As New FormDriver
        driver.InvokeOnClick(target, EventArgs.Empty)
    End Sub

    ' Runs action, answering the first form of type T that opens (modal ones included) with answer.
    Public Shared Sub Answer(Of T As Form)(ByVal action As Action, ByVal answer As Action(Of T))
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim found As T = Application.OpenForms.OfType(Of T)().FirstOrDefault()
                                   If found IsNot Nothing Then
                                       timer.Stop()
                                       answer(found)
                                   End If
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
    End Sub
End Class
