' Recommended units for an air conditioner, from the stand-in service the setting points at.
Public Class RecommendedUnitsTests

    <Fact>
    Public Sub AirConditionerListsTheUnitsThatCoverItsCapacity()
        Dim main = NewMainWindow()
        Dim models = Function() main.dgRecommendedUnits.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("colModel").Value)).ToArray()
        ' 1618 BTUH: every catalogue unit of 2500 BTUH or more.
        Calculate(main, "36x24x12", "95", "80", "500")
        Assert.True(main.dgRecommendedUnits.Visible And Not main.lblPleaseContact.Visible)
        Assert.Equal({"AC-2500", "AC-4000", "AC-6000", "AC-10000"}, models())
        Assert.Equal("/products/ac-2500", main.dgRecommendedUnits.Rows(0).Cells("colUrl").Value)
        ' 2500 W is about 8900 BTUH: one unit left.
        Calculate(main, "36x24x12", "95", "80", "2500")
        Assert.Equal({"AC-10000"}, models())
        ' 5000 W is beyond the catalogue: the contact label instead of the grid.
        Calculate(main, "36x24x12", "95", "80", "5000")
        Assert.True(main.lblPleaseContact.Visible And Not main.dgRecommendedUnits.Visible)
    End Sub

End Class
