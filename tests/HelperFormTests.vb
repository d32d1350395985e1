''' <summary>
''' Covers the unit-conversion form and how the start form and a calculation form open their helper
''' windows. Convert drives one conversion through the combo and text inputs, checks the bad-input
''' guard and returns the shown text. The window test opens references and conversions from both
''' owners, then checks ownership and the references list.
''' </summary>
Public Class HelperFormTests

    ''' <summary>
    ''' The form is shown before the combos are set. The result is read after the bad-input check,
    ''' which must leave the good value in place. Using disposes the form even when an assertion
    ''' throws.
    ''' </summary>
    Private Function Convert(ByVal category As String, ByVal value As String, ByVal fromUnit As String, ByVal toUnit As String) As String
        Using form As New frmUnitConversion
            form.Show()
            FormDriver.Calculate(form, "btnCalculate", "cboCategory=" & category, "txtbxValue=" & value, "cboFrom=" & fromUnit, "cboTo=" & toUnit)
            FormDriver.AssertBadInputLeavesResult(form, "btnCalculate", "lblOutput", "txtbxValue")
            Return form.lblOutput.Text
        End Using
    End Function

    <Fact>
    Public Sub UnitConversionConvertsThroughFactorsAndTemperatureOffsets()
        Assert.Equal("2402.77", Convert("Density", "150", "pcf", "kg/m^3"))
        Assert.Equal("212", Convert("Temperature", "100", "C", "F"))
        ' -40 is the one value equal in both scales, so it catches the 32 offset being applied on
        ' the wrong side of the 1.8 factor.
        Assert.Equal("-40", Convert("Temperature", "-40", "F", "C"))
    End Sub

    <Fact>
    Public Sub StartFormAndCalculationFormsOpenReferencesAndConversion()
        Dim start As New frmCECalc
        FormDriver.Click(start.btnReferences)
        FormDriver.Click(start.btnUnitConversions)
        Dim form As New frmChannelQ
        form.ReferenceToolStripMenuItem.PerformClick()
        form.ConversionsToolStripMenuItem.PerformClick()
        For Each owner As Form In {start, form}
            ' The order is compared too, and it follows the click order.
            Assert.Equal({"frmReferences", "frmUnitConversion"}, owner.OwnedForms.Select(Function(f) f.GetType().Name))
        Next
        Dim items = form.OwnedForms.OfType(Of frmReferences)().Single().lstReferences.Items.Cast(Of String)().ToList()
        Assert.Equal(6, items.Count)
        For Each subject In {"Concrete Floor Slabs", "Drainage", "Geometric Design of Roads", "Pavement Design", "Wastewater Collection/Pumping", "Water Distribution"}
            Assert.Contains(items, Function(i) i.StartsWith("Unified Facilities Criteria") And i.EndsWith(subject))
        Next
        ' The owned forms are copied to a list first, so the loop does not walk a collection that
        ' disposal may change.
        For Each f In start.OwnedForms.Concat(form.OwnedForms).ToList()
            f.Dispose()
        Next
        form.Dispose()
        start.Dispose()
    End Sub

End Class
