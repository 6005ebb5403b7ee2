' Records a way bill: a header (BL number, supplier invoice, shipped and way bill dates), product
' lines per container and charge lines, each collected in its own grid before saving. The supplier
' choice loads that supplier's invoices, and the invoice choice loads the products on that
' invoice, while two loading flags stop these handlers from firing while the combos are being
' filled. Total weight (quantity times the unit's base quantity) and amount (rate times quantity)
' are worked out as the user types. Grid summary rows total the lines, and GroupSummaryEvaluate
' copies those totals into text boxes. Save runs a chain of steps: Save_Header, then
' Save_Products_Grid, then Save_Invoices_Grid, with Is_All_Save recording the result and a failure
' deleting the stored header and product rows.
Imports Telerik.WinControls.UI
Imports Telerik.WinControls

Public Class RadFrmWayBillEntry

    ''' <summary>
    ''' True while Load_CombosMain fills the combos, so that setting RadDrpSupplier.SelectedIndex
    ''' there does not start RadDrpSupplier_SelectedIndexChanged and an invoice reload.
    ''' </summary>
    Private IsSuplierLoading As Boolean = False
    ''' <summary>
    ''' True while the invoice combo is refilled, so that RadDrpSupInvNumber_SelectedIndexChanged
    ''' does not load products for a half-loaded list.
    ''' </summary>
    Private IsSuplierInvoicesLoading As Boolean = False
    ''' <summary>
    ''' Reset by each Save; True only once the header, every product row and every charge row have
    ''' inserted. RadBtnSave_Click reads it to decide whether to report success and reset the form.
    ''' </summary>
    Private Is_All_Save As Boolean = False
    ''' <summary>
    ''' The bold font of both grids' summary cells, made once rather than on each formatting event.
    ''' </summary>
    Private ReadOnly SummaryFont As New Font(System.Drawing.SystemFonts.CaptionFont, FontStyle.Bold)

    ''' <summary>
    ''' Entry state, used by both New and Edit: only Save and Undo can be pressed until the entry is
    ''' saved or undone.
    ''' </summary>
    Private Sub Activate_Buttons_New()
        RadBtnNew.Enabled = False
        RadBtnSave.Enabled = True
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = True
    End Sub

    ''' <summary>
    ''' Idle state after load, undo or a successful save: only New is available.
    ''' </summary>
    Private Sub Activate_Buttons_FormLoad()
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = False
    End Sub

    ''' <summary>
    ''' State for a way bill that is being shown: it can be edited or deleted, and Save stays off
    ''' until Edit is pressed.
    ''' </summary>
    Public Sub Activate_Buttons_Lookup()
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = True
        RadBtnDelete.Enabled = True
        RadBtnUndo.Enabled = False
    End Sub

    ''' <summary>
    ''' The ID is "WBL" followed by whatever getMaxID returns for WBH_ID in the header table. The
    ''' same ID is later used as the key for the product and charge rows.
    ''' </summary>
    Private Sub Auto_Gen_ID()
        Dim db As New SQLSERVER
        RadTxtID.Text = Trim("WBL" & db.getMaxID("Tbl_WayBill_Header", "WBH_ID"))
    End Sub

    ''' <summary>
    ''' Enabling or disabling the main panel locks or unlocks all the entry controls on it in one
    ''' step.
    ''' </summary>
    Private Sub Activate_Fields(ByVal _Flag As Boolean)

        RadPnlMain.Enabled = _Flag

    End Sub

    ''' <summary>
    ''' The form opens idle: the fields are locked and cleared, and the combos are filled once here
    ''' rather than on each New.
    ''' </summary>
    Private Sub RadFrmWayBillEntry_Load(sender As Object, e As EventArgs) Handles Me.Load
        EditOn = False
        Activate_Fields(False)
        Activate_Buttons_FormLoad()
        Clear_All(Me)

        Load_CombosMain()
        '-------------------------------------
        RadDrpSupplier.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpSupInvNumber.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpProduct.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpUOMProduct.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpUOMInvoice.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpCharges.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        RadDrpCurrency.DropDownListElement.AutoCompleteSuggest.SuggestMode = SuggestMode.Contains
        '-------
        RadGrdDetails.AllowDeleteRow = True
        RadGrdInvoice.AllowDeleteRow = True
        '--------
        RadBtnNew.Focus()
    End Sub

    ''' <summary>
    ''' The flag is set before the first Load_Combo and cleared in Finally, so it is reset even when
    ''' a query fails.
    ''' </summary>
    Private Sub Load_CombosMain()
        Try
            '---------------------------------------------------
            IsSuplierLoading = True
            ' Only vendors whose type is marked VT_Is_Supplier = 1 are listed. The first supplier
            ' is preselected, while the other combos start with no selection.
            Load_Combo(RadDrpSupplier, "select Vendor_ID,Vendor_Name from Tbl_VendorMaster where Vendor_TypeID in (Select VT_ID from Tbl_VendorTypeMaster where VT_Is_Supplier = 1) order by Vendor_Name", "Vendor_Name", "Vendor_ID")
            RadDrpSupplier.SelectedIndex = 0
            '-----------------------------------------------------
            Load_Combo(RadDrpUOMInvoice, "select _UnitID,_UnitName from tbl_UnitMaster order by _UnitName", "_UnitName", "_UnitID")
            RadDrpUOMInvoice.SelectedIndex = -1
            '-----------------------------------
            Load_Combo(RadDrpUOMProduct, "select _UnitID,_UnitName from tbl_UnitMaster order by _UnitName", "_UnitName", "_UnitID")
            RadDrpUOMProduct.SelectedIndex = -1
            '-----------------------------------
            Load_Combo(RadDrpCharges, "select Ch_ID,Ch_Name from Tbl_ChargesMaster order by Ch_Name", "Ch_Name", "Ch_ID")
            RadDrpCharges.SelectedIndex = -1
            '------------------------------------
            Load_Combo(RadDrpCurrency, "select CUR_ID, CUR_ShortName from Tbl_CurrencyMaster order by CUR_ShortName", "CUR_ShortName", "CUR_ID")
            RadDrpCurrency.SelectedIndex = -1
            '--------------------------------------
        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            IsSuplierLoading = False
        End Try
    End Sub

    ''' <summary>
    ''' The invoice combo is refilled for one supplier, with the newest invoice (by SI_Date) first.
    ''' Doubling single quotes keeps the ID inside the SQL string literal.
    ''' </summary>
    Private Sub Load_Combo_SupInvNumber(_SupplierID As String)
        Try
            IsSuplierInvoicesLoading = True

            Load_Combo(RadDrpSupInvNumber, "Select SI_ID, SI_InvoiceNo from Tbl_Supplier_Invoice_Header where SI_SupID='" & Replace(_SupplierID, "'", "''") & "' order by SI_Date desc", "SI_InvoiceNo", "SI_ID")
            ' No invoice is preselected, so products load only when the user picks an invoice.
            RadDrpSupInvNumber.SelectedIndex = -1

        Catch ex As Exception
            MsgBox(Err.Description)
        Finally
            IsSuplierInvoicesLoading = False
        End Try
    End Sub

    ''' <summary>
    ''' Lists only products that appear in the detail rows of the chosen supplier invoice, and
    ''' preselects the first one.
    ''' </summary>
    Private Sub Load_Combo_Product(_SupplierInvoiceID As String)

        Load_Combo(RadDrpProduct, "select Product_ID, Product_Name from Tbl_ProductMaster as P inner join Tbl_Supplier_Invoice_Detail as S on S.SID_ProductID = P.Product_ID and S.SID_ID = '" & Replace(_SupplierInvoiceID, "'", "''") & "' order by Product_Name", "Product_Name", "Product_ID")
        RadDrpProduct.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Starts a new entry: it clears the form, takes a fresh ID and moves the cursor to the BL
    ''' number.
    ''' </summary>
    Private Sub radBtnNew_Click(sender As Object, e As EventArgs) Handles RadBtnNew.Click
        EditOn = False
        Activate_Buttons_New()
        Activate_Fields(True)
        Clear_All(Me)
        Auto_Gen_ID()
        RadTxtBLNumber.Focus()
    End Sub

    ''' <summary>
    ''' The current values are kept. EditOn True makes RadBtnSave_Click skip the insert chain.
    ''' </summary>
    Private Sub radBtnEdit_Click(sender As Object, e As EventArgs) Handles RadBtnEdit.Click
        Activate_Buttons_New()
        Activate_Fields(True)
        EditOn = True
    End Sub

    ''' <summary>
    ''' Discards the entry and goes back to the idle state.
    ''' </summary>
    Private Sub radBtnUndo_Click(sender As Object, e As EventArgs) Handles RadBtnUndo.Click
        Activate_Buttons_FormLoad()
        Activate_Fields(False)
        EditOn = False
        Clear_All(Me)
    End Sub

    ''' <summary>
    ''' First link of the supplier, invoice and product cascade. It is skipped while the combos load
    ''' and when the selection is cleared.
    ''' </summary>
    Private Sub RadDrpSupplier_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadDrpSupplier.SelectedIndexChanged
        If IsSuplierLoading Then Return
        If RadDrpSupplier.SelectedIndex = -1 Then
            Exit Sub
        End If
        Load_Combo_SupInvNumber(Trim(RadDrpSupplier.SelectedValue.ToString))
    End Sub

    Private Sub RadDrpSupInvNumber_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadDrpSupInvNumber.SelectedIndexChanged
        If IsSuplierInvoicesLoading Then Return
        If RadDrpSupInvNumber.SelectedIndex = -1 Then
            Exit Sub
        End If
        Load_Combo_Product(Trim(RadDrpSupInvNumber.SelectedValue.ToString))
    End Sub

    ''' <summary>
    ''' Total weight is the quantity times the unit's base quantity. For example, a quantity of 10
    ''' with a unit whose _BaseUnitQty is 25 gives 250. Empty text counts as 0 through Val. Nothing
    ''' is computed until a UOM is chosen.
    ''' </summary>
    Private Sub RadTxtQtyProduct_TextChanged(sender As Object, e As EventArgs) Handles RadTxtQtyProduct.TextChanged
        If RadDrpUOMProduct.SelectedIndex = -1 Then
            Exit Sub
        End If
        RadTxtTotWeight.Text = Val(RadTxtQtyProduct.Text) * Get_BaseUnit(Trim(RadDrpUOMProduct.SelectedValue.ToString))
    End Sub

    ''' <summary>
    ''' The string SelectedValue passed by the caller is converted to the Integer parameter on the
    ''' call.
    ''' </summary>
    Private Function Get_BaseUnit(_UOM_ID As Integer) As Integer
        Dim db As New SQLSERVER

        ' Only units whose _BaseUnitID is 1 are looked up. The result is returned as an Integer.
        Return db._lookup("_BaseUnitQty", "tbl_UnitMaster", "_UnitID = " & _UOM_ID & " and _BaseUnitID= 1")
    End Function

    ''' <summary>
    ''' Rejects any keystroke that would leave non-numeric text. Empty text is allowed so the box
    ''' can be cleared.
    ''' </summary>
    Private Sub RadTxtQtyProduct_TextChanging(sender As Object, e As TextChangingEventArgs) Handles RadTxtQtyProduct.TextChanging
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' The old weight was based on the previous unit, so it is blanked. It is worked out again only
    ''' when the quantity text changes, and Add_To_Grid_Products will not add a row while it is
    ''' empty.
    ''' </summary>
    Private Sub RadDrpUOMProduct_SelectedIndexChanged(sender As Object, e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadDrpUOMProduct.SelectedIndexChanged
        RadTxtTotWeight.Text = ""
    End Sub

    ''' <summary>
    ''' Same numeric-only rule as for quantity. Measurement may stay empty.
    ''' </summary>
    Private Sub RadTxtMeasurement_TextChanging(sender As Object, e As TextChangingEventArgs) Handles RadTxtMeasurement.TextChanging
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub RadBtnAddItem_Click(sender As Object, e As EventArgs) Handles RadBtnAddItem.Click
        ' Add_To_Grid_Products does nothing when inputs are missing. Comparing row counts before
        ' and after shows whether a row was actually added.
        Dim _Count As Integer = RadGrdDetails.Rows.Count
        Add_To_Grid_Products()
        ' Only the container number is cleared, and only when the row was added. Product, UOM,
        ' quantity and measurement stay filled, so the same product can be added quickly for another
        ' container.
        If RadGrdDetails.Rows.Count > _Count Then ClearProductEntries()
        RadTxtContainerNo.Focus()
    End Sub

    ''' <summary>
    ''' A row needs a product, a UOM, a quantity and a total weight. Container number and
    ''' measurement are optional. IDs and display texts are stored side by side so the save step can
    ''' insert the IDs.
    ''' </summary>
    Private Sub Add_To_Grid_Products()
        If Not RadDrpProduct.SelectedIndex = -1 And Not RadDrpUOMProduct.SelectedIndex = -1 And Not RadTxtQtyProduct.Text = "" And Not RadTxtTotWeight.Text = "" Then
            'ItemID + Item + UOM_ID + UOM + Qty + TotWeight + Container + Measurement
            Dim newRow() As String = {
                    Trim(RadDrpProduct.SelectedValue.ToString()), ' ItemID
                    RadDrpProduct.Text, ' ItemName
                    Trim(RadDrpUOMProduct.SelectedValue.ToString()), 'UOMID
                    RadDrpUOMProduct.Text, ' UOM
                    RadTxtQtyProduct.Text, ' Qty
                    RadTxtTotWeight.Text, 'Total Weight
                    RadTxtContainerNo.Text,
                    RadTxtMeasurement.Text
                    }

            Dim data As GridViewDataRowInfo = RadGrdDetails.Rows.NewRow()
            data.Cells("colItemID").Value = newRow(0)
            data.Cells("colItemName").Value = newRow(1)
            data.Cells("colUOMID").Value = newRow(2)
            data.Cells("colUOM").Value = newRow(3)
            data.Cells("colQty").Value = newRow(4)
            data.Cells("colTotWeight").Value = newRow(5)
            data.Cells("colContNumber").Value = newRow(6)
            data.Cells("colMeasurement").Value = newRow(7)

            With RadGrdDetails
                .Rows.Add(data)
                .BestFitColumns(BestFitColumnMode.AllCells)
            End With

            ' The summary row is built only with the first added row. After that, the existing row
            ' keeps totalling quantity, weight and measurement.
            If RadGrdDetails.SummaryRowsBottom.Count = 0 Then
                Dim s1 As GridViewSummaryItem = New GridViewSummaryItem
                Dim s2 As GridViewSummaryItem = New GridViewSummaryItem
                Dim s3 As GridViewSummaryItem = New GridViewSummaryItem

                s1.Name = "colQty"
                s1.Aggregate = GridAggregateFunction.Sum
                s1.FormatString = "Total: {0}"

                s2.Name = "colTotWeight"
                s2.Aggregate = GridAggregateFunction.Sum
                s2.FormatString = "Total: {0}"

                s3.Name = "colMeasurement"
                s3.Aggregate = GridAggregateFunction.Sum
                s3.FormatString = "Total: {0}"

                RadGrdDetails.SummaryRowsBottom.Add(New GridViewSummaryRowItem(New GridViewSummaryItem() {s1, s2, s3}))
            End If

        End If
    End Sub

    ''' <summary>
    ''' A charge needs a charge type, UOM and currency, and both rate and quantity must be greater
    ''' than zero. The amount is taken from RadTxtAmount as filled by RadTxtRate_TextChanged.
    ''' </summary>
    Private Sub Add_To_Grid_Invoice()
        If Not RadDrpCharges.SelectedIndex = -1 And Val(RadTxtRate.Text) > 0 And Not RadDrpUOMInvoice.SelectedIndex = -1 And Not RadDrpCurrency.SelectedIndex = -1 And Val(RadTxtQtyInv.Text) > 0 Then

            'Charge ID + Charge + Rate + UOMID + UOM + CurrencyID + Currency + Qty + Total
            Dim newRow() As String = {
                    Trim(RadDrpCharges.SelectedValue.ToString()), ' ChargeID
                    RadDrpCharges.Text, ' Charge
                    RadTxtRate.Text, ' Rate
                    Trim(RadDrpUOMInvoice.SelectedValue.ToString()), 'UOM ID
                    RadDrpUOMInvoice.Text, ' UOM
                    Trim(RadDrpCurrency.SelectedValue.ToString()), 'Currency_ID
                    RadDrpCurrency.Text, ' Currency
                    RadTxtQtyInv.Text, 'Qty
                    RadTxtAmount.Text ' Total Amount
                    }

            Dim data As GridViewDataRowInfo = RadGrdInvoice.Rows.NewRow()
            With data
                .Cells("colChargeID").Value = newRow(0)
                .Cells("colCharges").Value = newRow(1)
                .Cells("colRate").Value = newRow(2)
                .Cells("colUOMID").Value = newRow(3)
                .Cells("colUOM").Value = newRow(4)
                .Cells("colCurrencyID").Value = newRow(5)
                .Cells("colCurrency").Value = newRow(6)
                .Cells("colQtyInv").Value = newRow(7)
                .Cells("colTotAmount").Value = newRow(8)
            End With

            With RadGrdInvoice
                .Rows.Add(data)
                .BestFitColumns(BestFitColumnMode.AllCells)
            End With

            ' Only one summary row is created, and it totals the charge amounts.
            If RadGrdInvoice.SummaryRowsBottom.Count = 0 Then
                Dim s1 As GridViewSummaryItem = New GridViewSummaryItem

                With s1
                    .Name = "colTotAmount"
                    .Aggregate = GridAggregateFunction.Sum
                    .FormatString = "Total: {0}"
                End With


                RadGrdInvoice.SummaryRowsBottom.Add(New GridViewSummaryRowItem(New GridViewSummaryItem() {s1}))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Only the container number is reset, as described in RadBtnAddItem_Click.
    ''' </summary>
    Private Sub ClearProductEntries()
        RadTxtContainerNo.Text = ""
    End Sub

    ''' <summary>
    ''' Only summary cells are styled. They are right-aligned and share the single SummaryFont
    ''' instance.
    ''' </summary>
    Private Sub RadGrdDetails_ViewCellFormatting(sender As Object, e As CellFormattingEventArgs) Handles RadGrdDetails.ViewCellFormatting

        ' Check whether the current cell belongs to summary row. 
        If TypeOf e.Row Is GridViewSummaryRowInfo Then

            e.CellElement.TextAlignment = ContentAlignment.MiddleRight

            ' Assign the bold font to the element.
            e.CellElement.Font = SummaryFont

        End If

    End Sub

    Private Sub RadTxtRate_TextChanging(sender As Object, e As TextChangingEventArgs) Handles RadTxtRate.TextChanging
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub

    Private Sub RadTxtQtyInv_TextChanging(sender As Object, e As TextChangingEventArgs) Handles RadTxtQtyInv.TextChanging
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub

    ''' <summary>
    ''' Handles both boxes, so the amount follows whichever one changes. For example, rate 2.5 and
    ''' quantity 4 give 10. An empty box counts as 0.
    ''' </summary>
    Private Sub RadTxtRate_TextChanged(sender As Object, e As EventArgs) Handles RadTxtQtyInv.TextChanged, RadTxtRate.TextChanged
        RadTxtAmount.Text = Val(RadTxtRate.Text) * Val(RadTxtQtyInv.Text)
    End Sub

    Private Sub RadBtnAddInvoice_Click(sender As Object, e As EventArgs) Handles RadBtnAddInvoice.Click
        ' The row count is taken before the add so the method can tell whether a charge row was
        ' added.
        Dim _Count As Integer = RadGrdInvoice.Rows.Count
        Add_To_Grid_Invoice()
        ' The entries are cleared only when the charge row was added.
        If RadGrdInvoice.Rows.Count > _Count Then ClearInvoiceEntries()
        RadDrpCharges.Focus()
    End Sub

    ''' <summary>
    ''' Unlike the product inputs, every charge input is reset, so each charge starts from empty
    ''' fields.
    ''' </summary>
    Private Sub ClearInvoiceEntries()
        RadDrpCharges.SelectedIndex = -1
        RadTxtRate.Text = ""
        RadDrpUOMInvoice.SelectedIndex = -1
        RadDrpCurrency.SelectedIndex = -1
        RadTxtQtyInv.Text = ""
        RadTxtAmount.Text = ""
    End Sub

    Private Sub RadGrdInvoice_ViewCellFormatting(sender As Object, e As CellFormattingEventArgs) Handles RadGrdInvoice.ViewCellFormatting
        ' Check whether the current cell belongs to summary row. 
        If TypeOf e.Row Is GridViewSummaryRowInfo Then

            e.CellElement.TextAlignment = ContentAlignment.MiddleRight

            ' Assign the bold font to the element.
            e.CellElement.Font = SummaryFont

        End If
    End Sub

    ''' <summary>
    ''' Runs as the grid evaluates its summary and copies the amount total to the text box with
    ''' three decimals. For example, 10 becomes "10.000".
    ''' </summary>
    Private Sub RadGrdInvoice_GroupSummaryEvaluate(ByVal sender As Object, ByVal e As GroupSummaryEvaluationEventArgs) Handles RadGrdInvoice.GroupSummaryEvaluate
        If e.SummaryItem.Name = "colTotAmount" Then
            RadTxtTotalAmount_Summary.Text = Convert.ToDecimal(e.Value).ToString("F3")
        End If
    End Sub

    ''' <summary>
    ''' Each of the three totals is shown as a whole number, so a measurement total of 12.6 shows as
    ''' "13".
    ''' </summary>
    Private Sub RadGrdDetails_GroupSummaryEvaluate(ByVal sender As Object, ByVal e As GroupSummaryEvaluationEventArgs) Handles RadGrdDetails.GroupSummaryEvaluate
        If e.SummaryItem.Name = "colQty" Then
            RadTxtTotalQty_Summary.Text = Convert.ToDecimal(e.Value).ToString("F0")
        End If
        If e.SummaryItem.Name = "colTotWeight" Then
            RadTxtTotalWeight_Summary.Text = Convert.ToDecimal(e.Value).ToString("F0")
        End If
        If e.SummaryItem.Name = "colMeasurement" Then
            RadTxtTotalCBM_Summary.Text = Convert.ToDecimal(e.Value).ToString("F0")
        End If
    End Sub

    Private Sub RadBtnSave_Click(sender As Object, e As EventArgs) Handles RadBtnSave.Click
        ' Requires a BL number, both dates, a supplier, an invoice and at least one product row.
        ' Charge rows are optional.
        If RadTxtBLNumber.Text = "" Or RadDtpShippedDt.Value = Nothing Or RadDtpWayBillDt.Value = Nothing Or RadDrpSupplier.SelectedIndex = -1 Or RadDrpSupInvNumber.SelectedIndex = -1 Or RadGrdDetails.Rows.Count < 1 Then
            MsgBox("Please fill in all the required fields", vbExclamation, "Tuber")
            Exit Sub
        End If

        ' Only a new way bill (EditOn False) is inserted here.
        Is_All_Save = False
        If EditOn = False Then Save_Header()

        ' Only a fully stored way bill resets the form. After a failure the entered data stays, so
        ' Save can be pressed again with the same ID.
        If Is_All_Save = True Then
            MsgBox("Data saved successfully", vbInformation, "Tuber")
            Activate_Buttons_FormLoad()
            Activate_Fields(False)
            Clear_All(Me)
            RadGrdDetails.Rows.Clear()
            RadGrdInvoice.Rows.Clear()
            EditOn = False
        End If
    End Sub

    ''' <summary>
    ''' Product rows are saved only after the header insert succeeds. On failure the flag stays
    ''' False and nothing else is written.
    ''' </summary>
    Private Sub Save_Header()
        Dim db As New SQLSERVER


        If db.insertData({"WBH_ID",
                            "WBH_BL_Number",
                            "WBH_SupInvID",
                            "WBH_ShippedDate",
                            "WBH_WayBillDate"},
                         {RadTxtID.Text,
                          Trim(RadTxtBLNumber.Text),
                          Trim(RadDrpSupInvNumber.SelectedValue).ToString,
                          RadDtpShippedDt.Value,
                          RadDtpWayBillDt.Value}, "Tbl_WayBill_Header") Then

            Save_Products_Grid()
        Else
            MsgBox("Error in saving the data", vbExclamation, "Tuber")
            Exit Sub
        End If
    End Sub

    Private Sub Save_Products_Grid()
        Dim db As New SQLSERVER

        'colItemID colItemName colUOMID colUOM colQty colTotWeight colContNumber colMeasurement

        ' Each product row is tied to the header through WBH_P_ID. A failure stops the loop and
        ' removes the header and the product rows already stored.
        For Each _row As GridViewRowInfo In RadGrdDetails.Rows
            If db.insertData({"WBH_P_ID",
                              "WBP_ProductID",
                              "WBP_Unit_ID",
                              "WBP_Qty",
                              "WBP_TotWeight",
                              "WBP_ContainerNO",
                              "WBP_Measurement"},
                             {Trim(RadTxtID.Text),
                              _row.Cells("colItemID").Value,
                              _row.Cells("colUOMID").Value,
                              _row.Cells("colQty").Value,
                              _row.Cells("colTotWeight").Value,
                              _row.Cells("colContNumber").Value,
                              _row.Cells("colMeasurement").Value}, "Tbl_WayBill_ProductsDet") Then

                ' Set after each stored row, so it is True after the loop only if every row was
                ' inserted.
                Is_All_Save = True
            Else
                MsgBox("Error in saving the Product data", vbExclamation, "Tuber")
                Is_All_Save = False
                Delete_Header()
                Delete_Products()
                Exit Sub
            End If
        Next

        ' Charge rows are written only after all product rows are stored.
        If Is_All_Save Then Save_Invoices_Grid() ' If products saved successfully, then save invoices 
    End Sub

    ''' <summary>
    ''' Each charge row is tied to the header through WBH_ID_I. A failure stops the loop, removes
    ''' the header and the product rows, and leaves the flag False.
    ''' </summary>
    Private Sub Save_Invoices_Grid()
        Dim db As New SQLSERVER

        'ChargeID Charge Rate UOMID UOM CurrencyID Currency Qty Total Amount
        For Each _row As GridViewRowInfo In RadGrdInvoice.Rows
            If db.insertData({"WBH_ID_I",
                              "WBI_ChargeID",
                              "WBI_Rate",
                              "WBI_UnitID",
                              "WBI_CurrencyID",
                              "WBI_Qty",
                              "WBI_Amount"},
                             {Trim(RadTxtID.Text),
                              _row.Cells("colChargeID").Value,
                              _row.Cells("colRate").Value,
                              _row.Cells("colUOMID").Value,
                              _row.Cells("colCurrencyID").Value,
                              _row.Cells("colQtyInv").Value,
                              _row.Cells("colTotAmount").Value}, "Tbl_WayBill_InvoiceDet") Then

                Is_All_Save = True
            Else
                MsgBox("Error in saving the Charges data", vbExclamation, "Tuber")
                Is_All_Save = False
                Delete_Header()
                Delete_Products()
                Exit Sub
            End If
        Next

    End Sub

    ''' <summary>
    ''' Removes the header with the current ID. Single quotes are doubled to keep the ID inside the
    ''' SQL literal.
    ''' </summary>
    Private Sub Delete_Header()
        Dim db As New SQLSERVER
        db.deleteData("Tbl_WayBill_Header", "WBH_ID = '" & Replace(RadTxtID.Text, "'", "''") & "'")
    End Sub

    ''' <summary>
    ''' Removes every product row linked to the current ID through WBH_P_ID.
    ''' </summary>
    Private Sub Delete_Products()
        Dim db As New SQLSERVER
        db.deleteData("Tbl_WayBill_ProductsDet", "WBH_P_ID = '" & Replace(RadTxtID.Text, "'", "''") & "'")
    End Sub

End Class
