''' <summary>
''' Walks the unit master form through a full record life: a base unit, then a unit defined as a
''' quantity of that base unit, then reload, edit and delete. The checks run against both the grid
''' and tbl_UnitMaster. The form's title carries the row count and is checked after each change.
''' Saving a new unit shows no message, while update and delete show one each, and delete first asks
''' for confirmation. The second test checks that a unit without a name is refused with a message.
''' </summary>
Public Class UnitMasterTests
    Inherits ProgramTest

    <Fact>
    Public Sub Unit_master_saves_lists_loads_updates_and_deletes()
        OnUiThread(Sub()
                       Dim units = Forms.RadFrmUnitMaster
                       units.Show()
                       ' Each test starts on an empty database, so the count in the title begins
                       ' at 0.
                       Assert.Equal("Unit Master [Total: 0]", units.Text)

                       units.RadBtnNew.PerformClick()
                       units.radTxtUnitName.Text = "Kilogram"
                       units.radTxtShortName.Text = "KG"
                       units.radChkBaseUnit.Checked = True
                       ' A base unit has no base unit of its own, so checking the box hides the
                       ' base-unit group.
                       Assert.False(units.radGrpBaseUnits.Visible)
                       units.RadBtnSave.PerformClick()

                       units.RadBtnNew.PerformClick()
                       units.radChkBaseUnit.Checked = False
                       Assert.True(units.radGrpBaseUnits.Visible)
                       ' The drop-down lists saved base units as "name [short code]", and nothing
                       ' is preselected.
                       Assert.Equal({"Kilogram [KG]"}, Items(units.radDrpBaseUnit))
                       Assert.Equal(-1, units.radDrpBaseUnit.SelectedIndex)
                       units.radTxtUnitName.Text = "Bag"
                       units.radTxtShortName.Text = "BAG"
                       units.radTxtBU_Qty.Text = "25"
                       Pick(units.radDrpBaseUnit, "Kilogram [KG]")
                       units.RadBtnSave.PerformClick()
                       Assert.Empty(Messages)
                       ' Joined drops NULLs, so Kilogram, which has no quantity or base unit,
                       ' gives four fields. Bag's decimal quantity prints as 25 and points to base
                       ' unit ID 1. IDs follow save order.
                       Assert.Equal({"1|Kilogram|KG|Yes", "2|Bag|BAG|No|25|1"},
                                    Rows("select _UnitID, _UnitName, _UnitShortCode, _IsBaseUnit, _BaseUnitQty, _BaseUnitID from tbl_UnitMaster order by _UnitID").Select(AddressOf Joined))
                       Assert.Equal("Unit Master [Total: 2]", units.Text)
                       ' The grid is sorted by unit name, so Bag comes before Kilogram; only Bag
                       ' shows a base unit.
                       Assert.Equal({"Bag", "Kilogram"}, Column(units.RadGrdDetails, "Unit Name"))
                       Assert.Equal({"Kilogram [KG]", ""}, Column(units.RadGrdDetails, "Base Unit"))
                       ' Row headers hold the 1-based row position, not the unit ID.
                       Assert.Equal({"1", "2"}, Shown(units.RadGrdDetails).Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.HeaderCell.Value)))

                       ' Row 0 is Bag because of the name order, so its ID 2 is loaded; the panel
                       ' stays disabled until Edit.
                       DoubleClickRow(units.RadGrdDetails, 0)
                       Assert.Equal("2", units.radTxtUnitID.Text)
                       Assert.Equal("Bag", units.radTxtUnitName.Text)
                       Assert.False(units.radChkBaseUnit.Checked)
                       ' Compared by numeric value, so how the box formats the quantity doesn't
                       ' matter.
                       Assert.Equal(25, Val(units.radTxtBU_Qty.Text))
                       Assert.Equal("Kilogram [KG]", units.radDrpBaseUnit.Text)
                       Assert.False(units.radPnlMain.Enabled)
                       Assert.True(units.RadBtnEdit.Enabled)

                       units.RadBtnEdit.PerformClick()
                       units.radTxtUnitName.Text = "Bag 25"
                       units.radTxtBU_Qty.Text = "50"
                       units.RadBtnSave.PerformClick()
                       Assert.Equal({"Updated Successfully"}, Messages)
                       Assert.Equal("Bag 25|50", Joined(Rows("select _UnitName, _BaseUnitQty from tbl_UnitMaster where _UnitID = 2").Single()))

                       ' "Bag 25" still sorts before "Kilogram", so row 0 is the edited unit.
                       DoubleClickRow(units.RadGrdDetails, 0)
                       units.RadBtnDelete.PerformClick()
                       ' The confirmation names the unit and is answered Yes by the helper, which
                       ' leads to the delete and its message.
                       Assert.Equal({"Updated Successfully", "Are you sure that you want to permanently delete Bag 25 ?", "Deleted Successfully"}, Messages)
                       Assert.Empty(Rows("select * from tbl_UnitMaster where _UnitID = 2"))
                       Assert.Equal("Unit Master [Total: 1]", units.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Unit_without_a_name_is_not_saved()
        OnUiThread(Sub()
                       Dim units = Forms.RadFrmUnitMaster
                       units.Show()
                       units.RadBtnNew.PerformClick()
                       units.radTxtShortName.Text = "KG"
                       units.RadBtnSave.PerformClick()
                       ' A short code alone is not enough: the name is mandatory, and nothing
                       ' reaches the table.
                       Assert.Equal({"Please Enter all mandatory fields"}, Messages)
                       Assert.Empty(Rows("select * from tbl_UnitMaster"))
                   End Sub)
    End Sub
End Class
