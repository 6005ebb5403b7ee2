''' <summary>
''' Exercises the vendor and charges master forms against a fresh database. On New, each form
''' proposes an ID made of a prefix and the next number from getMaxID. The tests save and check the
''' grid, reload a row by double-click, edit it, and for vendors undo an unsaved new entry.
''' Validation tests show that a missing field silently blocks saving, without a message box. For
''' charges, a failed insert keeps the entry editable. The charges form's table adapter is also used
''' directly for insert, key-changing update and delete.
''' </summary>
Public Class VendorAndChargesTests
    Inherits ProgramTest

    <Fact>
    Public Sub Vendor_master_saves_lists_updates_and_undoes()
        OnUiThread(Sub()
                       Dim vendor = Forms.RadFrmVendorMaster_vb
                       vendor.Show()
                       vendor.RadBtnNew.PerformClick()
                       ' On an empty table the next number is 1, giving VND1.
                       Assert.Equal("VND1", vendor.RadTxtID.Text)
                       vendor.RadTxtVendorName.Text = "Acme Steel"
                       Pick(vendor.RadDrpType, "Supplier")
                       vendor.RadTxtAddress.Text = "Port Road"
                       vendor.RadTxtMobile.Text = "0501234567"
                       vendor.RadMskTxtEmail.Text = "sales@acme.test"
                       vendor.RadTxtContPerson.Text = "Sam"
                       ' The current user name is recorded as CreatedBy when the vendor is first
                       ' saved.
                       Current_UserName = "admin"
                       vendor.RadBtnSave.PerformClick()
                       Assert.Equal({"Vendor Master SAVED Successfully"}, Messages)
                       Dim saved As DataRow = Rows("select * from Tbl_VendorMaster").Single()
                       ' The type picked by name is stored as its ID: Supplier is 1. Each column
                       ' is compared as text.
                       Assert.Equal({"VND1", "Acme Steel", "1", "Port Road", "0501234567", "sales@acme.test", "Sam"},
                                    {saved("Vendor_ID"), saved("Vendor_Name"), saved("Vendor_TypeID"), saved("Vendor_Address"), saved("Vendor_Mob"), saved("Vendor_Email"), saved("Vendor_ContactPerson")}.Select(Function(v) CStr(v)))
                       Assert.Equal({"Acme Steel"}, Column(vendor.RadGrdDetails, "Vendor Name"))
                       Assert.Equal({"Supplier"}, Column(vendor.RadGrdDetails, "Vendor Type"))
                       ' After saving, the input group is disabled until Edit or New.
                       Assert.False(vendor.RadGrpMain.Enabled)

                       DoubleClickRow(vendor.RadGrdDetails, 0)
                       Assert.Equal({"VND1", "Acme Steel", "Supplier", "Port Road", "0501234567", "sales@acme.test", "Sam"},
                                    {vendor.RadTxtID.Text, vendor.RadTxtVendorName.Text, vendor.RadDrpType.Text, vendor.RadTxtAddress.Text, vendor.RadTxtMobile.Text, vendor.RadMskTxtEmail.Text, vendor.RadTxtContPerson.Text})
                       Assert.False(vendor.RadGrpMain.Enabled)
                       vendor.RadBtnEdit.PerformClick()
                       vendor.RadTxtVendorName.Text = "Acme Steel Trading"
                       Pick(vendor.RadDrpType, "Customer")
                       ' The user changes before the update, yet CreatedBy stays admin, so
                       ' updating does not overwrite who created the row.
                       Current_UserName = "clerk"
                       vendor.RadBtnSave.PerformClick()
                       Assert.Equal("Vendor Master UPDATED Successfully", Messages.Last())
                       ' Customer is stored as type ID 2; ItemArray follows the order of the
                       ' select list.
                       Assert.Equal({"VND1", "Acme Steel Trading", "2", "admin"}, Rows("select Vendor_ID, Vendor_Name, Vendor_TypeID, CreatedBy from Tbl_VendorMaster").Single().ItemArray.Select(Function(v) CStr(v)))
                       Assert.Equal({"Customer"}, Column(vendor.RadGrdDetails, "Vendor Type"))

                       vendor.RadBtnNew.PerformClick()
                       ' One more than the saved VND1, even though nothing new has been saved yet.
                       Assert.Equal("VND2", vendor.RadTxtID.Text)
                       vendor.RadTxtVendorName.Text = "Not kept"
                       ' Undo drops the unsaved entry, clears the proposed ID and returns the
                       ' buttons to their idle state: New enabled, Save disabled, group disabled.
                       vendor.RadBtnUndo.PerformClick()
                       Assert.Equal("", vendor.RadTxtVendorName.Text)
                       Assert.Equal("", vendor.RadTxtID.Text)
                       Assert.False(vendor.RadGrpMain.Enabled)
                       Assert.True(vendor.RadBtnNew.Enabled)
                       Assert.False(vendor.RadBtnSave.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Vendor_without_a_name_or_a_type_is_not_saved()
        OnUiThread(Sub()
                       Dim vendor = Forms.RadFrmVendorMaster_vb
                       vendor.Show()
                       vendor.RadBtnNew.PerformClick()
                       vendor.RadTxtVendorName.Text = "No Type Ltd"
                       ' A name without a type is refused, and so is a type without a name.
                       vendor.RadBtnSave.PerformClick()
                       vendor.RadTxtVendorName.Text = ""
                       Pick(vendor.RadDrpType, "Supplier")
                       vendor.RadBtnSave.PerformClick()
                       Assert.Empty(Rows("select * from Tbl_VendorMaster"))
                       ' Neither refusal shows a message box, and Save stays enabled so the user
                       ' can complete the entry.
                       Assert.Empty(Messages)
                       Assert.True(vendor.RadBtnSave.Enabled)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Next_id_is_one_more_than_the_highest_number()
        ' Runs without the UI thread because it only calls the data-access class against the test
        ' database.
        Dim db As New SQLSERVER
        ' An empty table gives 1.
        Assert.Equal(1L, db.getMaxID("Tbl_ChargesMaster", "Ch_ID"))
        Assert.True(db.insertData({"Ch_ID", "Ch_Name"}, {"CHG9", "Freight"}, "Tbl_ChargesMaster"))
        Assert.True(db.insertData({"Ch_ID", "Ch_Name"}, {"CHG10", "Handling"}, "Tbl_ChargesMaster"))
        ' With CHG9 and CHG10 the result is 11, so the numeric part is compared as a number;
        ' comparing the IDs as text would rank CHG9 highest and give 10.
        Assert.Equal(11L, db.getMaxID("Tbl_ChargesMaster", "Ch_ID"))
    End Sub

    <Fact>
    Public Sub Charges_master_saves_lists_and_updates()
        OnUiThread(Sub()
                       Dim charges = Forms.RadFrmChargesMaster_vb
                       charges.Show()
                       charges.RadBtnNew.PerformClick()
                       Assert.Equal("CHG1", charges.RadTxtID.Text)
                       charges.RadTxtChargeName.Text = "Freight"
                       charges.RadBtnSave.PerformClick()
                       Assert.Equal({"Charges Master SAVED Successfully"}, Messages)
                       ' This grid's headers are the column names themselves.
                       Assert.Equal({"CHG1"}, Column(charges.RadGrdDetails, "Ch_ID"))
                       Assert.Equal({"Freight"}, Column(charges.RadGrdDetails, "Ch_Name"))

                       DoubleClickRow(charges.RadGrdDetails, 0)
                       Assert.Equal("Freight", charges.RadTxtChargeName.Text)
                       charges.RadBtnEdit.PerformClick()
                       charges.RadTxtChargeName.Text = "Sea Freight"
                       charges.RadBtnSave.PerformClick()
                       Assert.Equal("Charges Master UPDATED Successfully", Messages.Last())
                       Assert.Equal({"CHG1", "Sea Freight"}, Rows("select Ch_ID, Ch_Name from Tbl_ChargesMaster").Single().ItemArray.Select(Function(v) CStr(v)))
                       Assert.Equal({"Sea Freight"}, Column(charges.RadGrdDetails, "Ch_Name"))

                       Dim adapter = charges.TA_Tbl_ChargesMasterTableAdapter
                       ' Each adapter call returns the number of rows it affected.
                       Assert.Equal(1, adapter.Insert("CHG2", "Handling"))
                       ' The arguments are the new ID, the new name and the original ID, so the
                       ' row keyed CHG2 becomes CHG3.
                       Assert.Equal(1, adapter.Update("CHG3", "Port Handling", "CHG2"))
                       Assert.Equal(1, adapter.Delete("CHG1"))
                       ' After deleting CHG1, only the re-keyed row remains.
                       Assert.Equal("CHG3|Port Handling", Joined(Rows("select Ch_ID, Ch_Name from Tbl_ChargesMaster").Single()))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Charge_without_a_name_or_failing_to_insert_is_not_saved()
        OnUiThread(Sub()
                       Dim charges = Forms.RadFrmChargesMaster_vb
                       charges.Show()
                       charges.RadBtnNew.PerformClick()
                       ' With no name, Save writes nothing and shows no message.
                       charges.RadBtnSave.PerformClick()
                       Assert.Empty(Rows("select * from Tbl_ChargesMaster"))
                       Assert.Empty(Messages)

                       ' A row with CHG1, the ID the form proposed on New, is added directly, so
                       ' the form's own insert of CHG1 then fails.
                       Assert.True(New SQLSERVER().insertData({"Ch_ID", "Ch_Name"}, {"CHG1", "Taken meanwhile"}, "Tbl_ChargesMaster"))
                       charges.RadTxtChargeName.Text = "Freight"
                       charges.RadBtnSave.PerformClick()
                       Assert.Equal({"Charges Master Saving FAILED"}, Messages)
                       ' On failure the form keeps the typed name, the group stays enabled and
                       ' Save stays available to retry.
                       Assert.Equal("Freight", charges.RadTxtChargeName.Text)
                       Assert.True(charges.RadGrpMain.Enabled)
                       Assert.True(charges.RadBtnSave.Enabled)
                   End Sub)
    End Sub
End Class
