' Helpers that let the tests use the forms as a person does.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Class FormDriver
    Inherits Control

    ' Clicks a control even while its form is not visible (PerformClick would do nothing).
    Public Shared Sub Click(ByVal target As Control)
        Dim driver As New FormDriver
        driver.InvokeOnClick(target, EventArgs.Empty)
    End Sub

    ' Types each "name=value" into the form's control of that name ("name=on" ticks a box or an
    ' option), then clicks the button named.
    Public Shared Sub Calculate(ByVal form As Form, ByVal button As String, ByVal ParamArray inputs() As String)
        For Each pair In inputs
            Dim parts = pair.Split("="c)
            Dim target = form.Controls.Find(parts(0), True).Single()
            If parts(1) = "on" Then
                CallByName(target, "Checked", CallType.Let, True)
            Else
                target.Text = parts(1)
            End If
        Next
        Click(form.Controls.Find(button, True).Single())
    End Sub

    ' A new calculation form of the type named.
    Public Shared Function Make(ByVal formName As String) As Form
        Return CType(Activator.CreateInstance(GetType(frmCECalc).Assembly.GetType("CE_Calc_Design." & formName)), Form)
    End Function

    ' Opens the calculation form named, calculates, and returns what the output control shows.
    Public Shared Function Result(ByVal formName As String, ByVal button As String, ByVal output As String, ByVal inputs() As String) As String
        Using form = Make(formName)
            Calculate(form, button, inputs)
            Return Shown(form, output)
        End Using
    End Function

    ' An empty or non-numeric input leaves the shown result alone.
    Public Shared Sub AssertBadInputLeavesResult(ByVal form As Form, ByVal button As String, ByVal output As String, ByVal input As String)
        Dim before = Shown(form, output)
        Assert.NotEqual("", before)
        For Each bad In {"", "x"}
            Calculate(form, button, input & "=" & bad)
            Assert.Equal(before, Shown(form, output))
        Next
    End Sub

    Public Shared Function Shown(ByVal form As Form, ByVal name As String) As String
        Return form.Controls.Find(name, True).Single().Text
    End Function

    ' Runs action, answering the first form of type T that opens (modal ones included) with answer.
    Public Shared Sub Answer(Of T As Form)(ByVal action As Action, ByVal answer As Action(Of T), Optional ByVal typeName As String = Nothing)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   Dim found As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible And (typeName Is Nothing OrElse f.GetType().Name = typeName))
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

    Public Shared Function All(Of T As Control)(ByVal parent As Control) As List(Of T)
        Dim found = parent.Controls.OfType(Of T)().ToList()
        For Each child As Control In parent.Controls
            found.AddRange(All(Of T)(child))
        Next
        Return found
    End Function

    ' The File menu's item named command.
    Public Shared Function Menu(ByVal form As Form, ByVal command As String) As ToolStripMenuItem
        Dim file = All(Of MenuStrip)(form).Single().Items.OfType(Of ToolStripMenuItem)().Single(Function(m) m.Text = "File")
        Return file.DropDownItems.OfType(Of ToolStripMenuItem)().Single(Function(m) m.Text = command)
    End Function

    ' Clicks File > Save or File > Open and answers the file dialog with path.
    Public Shared Sub File(ByVal form As Form, ByVal command As String, ByVal path As String)
        Dim item = Menu(form, command)
        Answer(Of Form)(Sub() item.PerformClick(),
                        Sub(dialog)
                            All(Of ComboBox)(dialog).First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = path
                            All(Of Button)(dialog).First(Function(b) b.Text.Replace("&", "") = command).PerformClick()
                        End Sub, "DialogForm")
    End Sub
End Class
