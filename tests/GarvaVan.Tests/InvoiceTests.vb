''' <summary>
''' Drives the supplier invoice, way bill and vendor invoices screens through their controls on the
''' UI thread. It checks what they show, the messages they raise and the rows they leave in the
''' database. Each test first enters the same masters with EnterMasters, and the way bill tests also
''' insert supplier invoice rows directly, because a way bill is chosen against a supplier invoice.
''' Values are typed with TypeInto and chosen with Pick. Saved rows are compared against
''' '|'-separated strings in column order, and failure cases check that the tables are left empty.
''' </summary>
Public Class InvoiceTests
    Inherits ProgramTest

    ''' <summary>Masters that the screens enter: a supplier and a customer, a base unit and a bag of 25 of it, a charge.</summary>
    Private Shared Sub EnterMasters()
        Dim db As New SQLSERVER
        ' Vendor_TypeID splits the two vendors: the supplier drop-downs list only the type 1
        ' vendor, Acme Steel, while the vendor invoices picker lists both vendors.
        db.insertData({"Vendor_ID", "Vendor_Name", "Vendor_TypeID"}, {"VND1", "Acme Steel", "1"}, "Tbl_VendorMaster")
        db.insertData({"Vendor_ID", "Vendor_Name", "Vendor_TypeID"}, {"VND2", "Zen Traders", "2"}, "Tbl_VendorMaster")
        db.insertData({"_UnitName", "_UnitShortCode", "_IsBaseUnit"}, {"Kilogram", "KG", "Yes"}, "tbl_UnitMaster")
        ' Bag is 25 of unit 1, the Kilogram row above, and it is expected as unit 2 in the saved
        ' rows. The weights in the tests rest on it: 40 bags make 1 ton, and 5 bags make 125.
        db.insertData({"_UnitName", "_UnitShortCode", "_IsBaseUnit", "_BaseUnitQty", "_BaseUnitID"}, {"Bag", "BAG", "No", "25", "1"}, "tbl_UnitMaster")
        db.insertData({"Ch_ID", "Ch_Name"}, {"CHG1", "Freight"}, "Tbl_ChargesMaster")
    End Sub

    <Fact>
    Public Sub Supplier_invoice_adds_lines_and_saves()
        EnterMasters()
        OnUiThread(Sub()
                       Dim invoice = Forms.RadFrmSupplierInvoiceEntry
                       invoice.Show()
                       Assert.Equal({"Acme Steel"}, Items(invoice.RadDrpSupplier))
                       invoice.RadBtnNew.PerformClick()
                       ' New numbers the first invoice SIN1 when no supplier invoice exists yet.
                       Assert.Equal("SIN1", invoice.RadTxtID.Text)
                       invoice.RadTxtInvoiceNumber.Text = "INV-100"
                       invoice.RadDtpInvoiceDate.Value = New Date(2026, 12, 1)
                       Pick(invoice.RadDrpSupplier, "Acme Steel")
                       Pick(invoice.RadDrpProduct, "Cement")
                       Pick(invoice.RadDrpUOM, "Bag")
                       Pick(invoice.RadDrpCurrency, "USD")
                       ' This is typed input, not Text set from code. The quantity box must refuse
                       ' the trailing letter and keep the digits.
                       TypeInto(invoice.RadTxtQuantity, "40x")
                       TypeInto(invoice.RadTxtRate, "300")
                       Assert.Equal("40", invoice.RadTxtQuantity.Text)
                       ' The amount follows the weight, not the bag count. 40 bags × 25 kg = 1000
                       ' kg = 1 ton, and 1 × 300 = 300, which matches the Qty (TON) of 1 in the
                       ' grid and SID_TotQty_TON below.
                       Assert.Equal("300", invoice.RadTxtAmount.Text)
                       invoice.RadBtnAddToGrid.PerformClick()
                       Assert.Equal("", invoice.RadTxtQuantity.Text)
                       ' Each column also includes the grid's summary row as its last entry: blank
                       ' under Product Name, and a two-decimal total under Amount.
                       Assert.Equal({"Cement", ""}, Column(invoice.RadGrdDetails, "Product Name"))
                       Assert.Equal({"1", ""}, Column(invoice.RadGrdDetails, "Qty (TON)"))
                       Assert.Equal({"300", "Total: 300.00"}, Column(invoice.RadGrdDetails, "Amount"))

                       invoice.RadBtnSave.PerformClick()
                       Assert.Equal({"Supplier Invoice Saved Successfully"}, Messages)
                       ' The header stores the supplier's vendor ID and the date picked above. The
                       ' detail row stores IDs for product, unit (2, the Bag) and currency, with
                       ' the package count 40 next to the 1 ton.
                       Dim header As DataRow = Rows("select SI_ID, SI_InvoiceNo, SI_Date, SI_SupID from Tbl_Supplier_Invoice_Header").Single()
                       Assert.Equal({"SIN1", "INV-100", "VND1"}, {header(0), header(1), header(3)}.Select(Function(v) CStr(v)))
                       Assert.Equal(New Date(2026, 12, 1), CDate(header(2)))
                       Assert.Equal("SIN1|1|2|40|1|300|300|1", Joined(Rows("select SID_ID, SID_ProductID, SID_UOM_ID, SID_PackageQty, SID_Rate_Currency_ID, SID_Rate, SID_Tot_Amount, SID_TotQty_TON from Tbl_Supplier_Invoice_Detail").Single()))
                       Assert.Equal({"INV-100"}, Column(invoice.RadGrdInvoices, "Invoice No"))
                       ' Saved invoices are listed with their date written as 01-Dec-2026, and the
                       ' detail grid is emptied for the next invoice.
                       Assert.Equal({"01-Dec-2026"}, Column(invoice.RadGrdInvoices, "Inv Date"))
                       Assert.Equal(0, invoice.RadGrdDetails.Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Supplier_invoice_line_or_header_missing_a_field_is_refused()
        EnterMasters()
        OnUiThread(Sub()
                       Dim invoice = Forms.RadFrmSupplierInvoiceEntry
                       invoice.Show()
                       invoice.RadBtnNew.PerformClick()
                       Pick(invoice.RadDrpProduct, "Cement")
                       Pick(invoice.RadDrpUOM, "Bag")
                       TypeInto(invoice.RadTxtQuantity, "40")
                       TypeInto(invoice.RadTxtRate, "300")
                       invoice.RadBtnAddToGrid.PerformClick()
                       ' With no currency picked, the line is refused. Its quantity and rate stay
                       ' in their boxes instead of being cleared as in the saving test.
                       Assert.Equal({"40", "300"}, {invoice.RadTxtQuantity.Text, invoice.RadTxtRate.Text})
                       invoice.RadBtnSave.PerformClick()
                       ' One message comes from the refused line and one from Save, because
                       ' supplier and invoice number were never filled. Nothing reaches the grid
                       ' or the header table.
                       Assert.Equal({"Please fill in all the required fields", "Please fill in all the required fields"}, Messages)
                       Assert.Equal(0, invoice.RadGrdDetails.Rows.Count)
                       Assert.Empty(Rows("select * from Tbl_Supplier_Invoice_Header"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Supplier_invoice_whose_lines_fail_to_save_is_reported_and_removed()
        EnterMasters()
        OnUiThread(Sub()
                       Dim invoice = Forms.RadFrmSupplierInvoiceEntry
                       invoice.Show()
                       invoice.RadBtnNew.PerformClick()
                       invoice.RadTxtInvoiceNumber.Text = "INV-100"
                       Pick(invoice.RadDrpSupplier, "Acme Steel")
                       ' The second line's 16-digit quantity is accepted into the grid but makes
                       ' the detail rows fail to save.
                       For Each quantity In {"40", "9999999999999999"}
                           Pick(invoice.RadDrpProduct, "Cement")
                           Pick(invoice.RadDrpUOM, "Bag")
                           Pick(invoice.RadDrpCurrency, "USD")
                           TypeInto(invoice.RadTxtQuantity, quantity)
                           TypeInto(invoice.RadTxtRate, "300")
                           invoice.RadBtnAddToGrid.PerformClick()
                       Next
                       invoice.RadBtnSave.PerformClick()
                       Assert.Equal({"Supplier Invoice Saving FAILED"}, Messages)
                       ' Neither table keeps a row, so no header is left without its lines, and
                       ' both lines remain in the grid.
                       Assert.Empty(Rows("select * from Tbl_Supplier_Invoice_Header"))
                       Assert.Empty(Rows("select * from Tbl_Supplier_Invoice_Detail"))
                       Assert.Equal(2, invoice.RadGrdDetails.Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Way_bill_fills_its_grids_and_totals_and_saves()
        EnterMasters()
        Dim db As New SQLSERVER
        ' Two supplier invoices for VND1 are entered, each with one detail line naming a different
        ' product: SIN1 has product 1 and SIN2 has product 2.
        db.insertData({"SI_ID", "SI_InvoiceNo", "SI_Date", "SI_SupID"}, {"SIN1", "INV-100", "11/01/2026", "VND1"}, "Tbl_Supplier_Invoice_Header")
        db.insertData({"SID_ID", "SID_ProductID"}, {"SIN1", "1"}, "Tbl_Supplier_Invoice_Detail")
        db.insertData({"SI_ID", "SI_InvoiceNo", "SI_Date", "SI_SupID"}, {"SIN2", "INV-200", "12/01/2026", "VND1"}, "Tbl_Supplier_Invoice_Header")
        db.insertData({"SID_ID", "SID_ProductID"}, {"SIN2", "2"}, "Tbl_Supplier_Invoice_Detail")
        OnUiThread(Sub()
                       Dim wayBill = Forms.RadFrmWayBillEntry
                       wayBill.Show()
                       ' The product unit is already unselected as soon as the screen shows,
                       ' before New is clicked.
                       Assert.Equal(-1, wayBill.RadDrpUOMProduct.SelectedIndex)
                       wayBill.RadBtnNew.PerformClick()
                       Assert.Equal("WBL1", wayBill.RadTxtID.Text)
                       wayBill.RadTxtBLNumber.Text = "BL-1"
                       wayBill.RadDtpShippedDt.Value = New Date(2026, 12, 5)
                       wayBill.RadDtpWayBillDt.Value = New Date(2026, 12, 6)
                       Pick(wayBill.RadDrpSupplier, "Acme Steel")
                       ' Picking the supplier fills in its invoice numbers, with INV-200 listed
                       ' ahead of INV-100.
                       Assert.Equal({"INV-200", "INV-100"}, Items(wayBill.RadDrpSupInvNumber))
                       Pick(wayBill.RadDrpSupInvNumber, "INV-200")
                       ' Picking an invoice narrows the products to those on its detail lines, and
                       ' SIN2 has only product 2.
                       Assert.Equal({"Steel Bars"}, Items(wayBill.RadDrpProduct))

                       Pick(wayBill.RadDrpUOMProduct, "Bag")
                       TypeInto(wayBill.RadTxtQtyProduct, "5")
                       ' Total weight is the quantity times the unit's base quantity: 5 bags × 25
                       ' = 125.
                       Assert.Equal("125", wayBill.RadTxtTotWeight.Text)
                       wayBill.RadTxtContainerNo.Text = "CONT-1"
                       TypeInto(wayBill.RadTxtMeasurement, "3.7")
                       wayBill.RadBtnAddItem.PerformClick()
                       Assert.Equal({"Steel Bars", ""}, Column(wayBill.RadGrdDetails, "Item Name"))
                       Assert.Equal({"125", "Total: 125"}, Column(wayBill.RadGrdDetails, "Total Weight"))
                       ' The totals count the one line: 5 and 125, plus the 3.7 measurement shown
                       ' as 4 in the CBM total, while the product row saved below keeps 3.7.
                       Assert.Equal({"5", "125", "4"}, {wayBill.RadTxtTotalQty_Summary.Text, wayBill.RadTxtTotalWeight_Summary.Text, wayBill.RadTxtTotalCBM_Summary.Text})

                       Pick(wayBill.RadDrpCharges, "Freight")
                       TypeInto(wayBill.RadTxtRate, "12.5")
                       Pick(wayBill.RadDrpUOMInvoice, "Bag")
                       Pick(wayBill.RadDrpCurrency, "USD")
                       TypeInto(wayBill.RadTxtQtyInv, "4")
                       ' The charge amount is rate × quantity with no weight conversion, unlike
                       ' the supplier invoice: 12.5 × 4 = 50 for 4 bags.
                       Assert.Equal("50", wayBill.RadTxtAmount.Text)
                       wayBill.RadBtnAddInvoice.PerformClick()
                       Assert.Equal({"50", "Total: 50"}, Column(wayBill.RadGrdInvoice, "Total Aount"))
                       Assert.Equal("50.000", wayBill.RadTxtTotalAmount_Summary.Text)

                       wayBill.RadBtnSave.PerformClick()
                       Assert.Equal({"Data saved successfully"}, Messages)
                       Dim header As DataRow = Rows("select WBH_ID, WBH_BL_Number, WBH_SupInvID, WBH_ShippedDate, WBH_WayBillDate from Tbl_WayBill_Header").Single()
                       ' The header points at the supplier invoice by its ID, SIN2, not by the
                       ' number INV-200 that was picked. The charge row stores the charge's ID
                       ' CHG1 and unit 2.
                       Assert.Equal({"WBL1", "BL-1", "SIN2"}, {header(0), header(1), header(2)}.Select(Function(v) CStr(v)))
                       Assert.Equal({New Date(2026, 12, 5), New Date(2026, 12, 6)}, {CDate(header(3)), CDate(header(4))})
                       Assert.Equal("WBL1|2|2|5|125|CONT-1|3.7", Joined(Rows("select WBH_P_ID, WBP_ProductID, WBP_Unit_ID, WBP_Qty, WBP_TotWeight, WBP_ContainerNO, WBP_Measurement from Tbl_WayBill_ProductsDet").Single()))
                       Assert.Equal("WBL1|CHG1|12.5|2|1|4|50", Joined(Rows("select WBH_ID_I, WBI_ChargeID, WBI_Rate, WBI_UnitID, WBI_CurrencyID, WBI_Qty, WBI_Amount from Tbl_WayBill_InvoiceDet").Single()))
                       Assert.Equal(0, wayBill.RadGrdDetails.Rows.Count)

                       ' This is a second way bill, for INV-100, with one product line and no
                       ' charge.
                       wayBill.RadBtnNew.PerformClick()
                       wayBill.RadTxtBLNumber.Text = "BL-2"
                       Pick(wayBill.RadDrpSupplier, "Acme Steel")
                       Pick(wayBill.RadDrpSupInvNumber, "INV-100")
                       Pick(wayBill.RadDrpUOMProduct, "Bag")
                       TypeInto(wayBill.RadTxtQtyProduct, "1")
                       wayBill.RadBtnAddItem.PerformClick()
                       ' A header row inserted straight into the table takes WBL2, the ID after
                       ' WBL1. The assertion makes sure that insert went in, so the failure that
                       ' follows comes from the screen's save.
                       Assert.True(db.insertData({"WBH_ID"}, {"WBL2"}, "Tbl_WayBill_Header"))
                       wayBill.RadBtnSave.PerformClick()
                       Assert.Equal({"Data saved successfully", "Error in saving the data"}, Messages)
                       ' After the failed save, the product line stays in the grid instead of
                       ' being cleared.
                       Assert.Equal(1, wayBill.RadGrdDetails.Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Way_bill_whose_rows_fail_to_save_is_reported_and_removed()
        EnterMasters()
        Dim db As New SQLSERVER
        db.insertData({"SI_ID", "SI_InvoiceNo", "SI_Date", "SI_SupID"}, {"SIN1", "INV-100", "11/01/2026", "VND1"}, "Tbl_Supplier_Invoice_Header")
        db.insertData({"SID_ID", "SID_ProductID"}, {"SIN1", "1"}, "Tbl_Supplier_Invoice_Detail")
        OnUiThread(Sub()
                       Dim wayBill = Forms.RadFrmWayBillEntry
                       wayBill.Show()
                       wayBill.RadBtnNew.PerformClick()
                       wayBill.RadTxtBLNumber.Text = "BL-1"
                       Pick(wayBill.RadDrpSupplier, "Acme Steel")
                       Pick(wayBill.RadDrpSupInvNumber, "INV-100")
                       Pick(wayBill.RadDrpUOMProduct, "Bag")
                       TypeInto(wayBill.RadTxtQtyProduct, "5")
                       wayBill.RadBtnAddItem.PerformClick()
                       Pick(wayBill.RadDrpCharges, "Freight")
                       ' This enters a 16-digit rate, with no currency picked yet.
                       TypeInto(wayBill.RadTxtRate, "9999999999999999")
                       Pick(wayBill.RadDrpUOMInvoice, "Bag")
                       TypeInto(wayBill.RadTxtQtyInv, "4")
                       wayBill.RadBtnAddInvoice.PerformClick()
                       ' Without a currency the charge is refused, and its charge and quantity
                       ' stay filled.
                       Assert.Equal({"Freight", "4"}, {wayBill.RadDrpCharges.Text, wayBill.RadTxtQtyInv.Text})
                       Pick(wayBill.RadDrpCurrency, "USD")
                       wayBill.RadBtnAddInvoice.PerformClick()
                       wayBill.RadBtnSave.PerformClick()
                       ' The oversized rate makes the charge rows fail, and the message names the
                       ' charges part as the one that failed.
                       Assert.Equal({"Error in saving the Charges data"}, Messages)

                       ' A 15-digit quantity on a second product line makes the product rows fail
                       ' on the next save instead.
                       TypeInto(wayBill.RadTxtQtyProduct, "999999999999999")
                       wayBill.RadBtnAddItem.PerformClick()
                       wayBill.RadBtnSave.PerformClick()
                       Assert.Equal({"Error in saving the Charges data", "Error in saving the Product data"}, Messages)
                       ' After both failures, none of the three tables holds a row, header
                       ' included, and both product lines stay in the grid.
                       Assert.Empty(Rows("select * from Tbl_WayBill_Header"))
                       Assert.Empty(Rows("select * from Tbl_WayBill_ProductsDet"))
                       Assert.Empty(Rows("select * from Tbl_WayBill_InvoiceDet"))
                       Assert.Equal(2, wayBill.RadGrdDetails.Rows.Count)
                   End Sub)
    End Sub

    <Fact>
    Public Sub Way_bill_missing_header_fields_is_refused()
        EnterMasters()
        OnUiThread(Sub()
                       Dim wayBill = Forms.RadFrmWayBillEntry
                       wayBill.Show()
                       wayBill.RadBtnNew.PerformClick()
                       wayBill.RadTxtBLNumber.Text = "BL-1"
                       wayBill.RadBtnSave.PerformClick()
                       ' A BL number alone is not enough. With supplier and supplier invoice
                       ' unset, Save is refused and writes no header.
                       Assert.Equal({"Please fill in all the required fields"}, Messages)
                       Assert.Empty(Rows("select * from Tbl_WayBill_Header"))
                   End Sub)
    End Sub

    <Fact>
    Public Sub Vendor_invoices_screen_lists_vendors_with_none_chosen()
        EnterMasters()
        OnUiThread(Sub()
                       Dim screen = Forms.RadFrmVendorInvoices_vb
                       screen.Show()
                       Dim picker = screen.RadMultiDrpVendor
                       ' The multi-column vendor picker opens with nothing chosen and empty text.
                       ' It lists both vendors whatever their type, and it hides its Code column.
                       Assert.Equal(-1, picker.SelectedIndex)
                       Assert.Equal("", picker.Text)
                       Assert.Equal({"Acme Steel", "Zen Traders"}, Column(picker.EditorControl, "Vendor Name"))
                       Assert.False(Shown(picker.EditorControl).Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.HeaderText = "Code").Visible)
                   End Sub)
    End Sub
End Class
