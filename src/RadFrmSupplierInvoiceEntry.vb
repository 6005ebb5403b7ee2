''' <summary>
''' Handles supplier invoice entry: it captures a header (ID, invoice number, date, supplier),
''' builds detail lines in RadGrdDetails, and saves both to the invoice header and detail tables.
''' The New, Edit, Undo and Save buttons toggle between a locked, browse-only state and an editing
''' state by switching button enablement and the main panel together. Lines are computed in the
''' entry fields, copied into the grid by AddToGrid, and written row by row by Save_Details once
''' Save_Header's insert succeeds. The form-level Is_All_Save flag carries the detail outcome back
''' to Save_Header, which either resets the form or deletes what was written.
''' </summary>
Public Class RadFrmSupplierInvoiceEntry
    Dim Is_All_Save As Boolean = False
    ' One bold font serves every summary cell, rather than a new font on each formatting event.
    Private ReadOnly SummaryFont As New Font(SystemFonts.CaptionFont, FontStyle.Bold)
#Region "Main Code"
    Private Sub Activate_Buttons_New()
        '==================================
        RadBtnNew.Enabled = False
        RadBtnSave.Enabled = True
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = True
    End Sub
    Private Sub Activate_Buttons_FormLoad()
        '==================================
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = False
    End Sub
    Public Sub Activate_Buttons_Lookup()
        '===================================
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = True
        RadBtnDelete.Enabled = True
        RadBtnUndo.Enabled = False
    End Sub
    Private Sub Auto_Gen_ID()
        '=====================================
        Dim SQL As New SQLSERVER
        ' The new ID is the "SIN" prefix joined to whatever getMaxID returns for SI_ID, so a fresh
        ' ID is produced each time New is pressed.
        RadTxtID.Text = Trim("SIN" & SQL.getMaxID("Tbl_Supplier_Invoice_Header", "SI_ID"))
    End Sub
    Private Sub Activate_Fields(ByVal _Flag As Boolean)
        ' Enabling or disabling the whole panel locks or unlocks every entry control inside it at
        ' once.
        RadPnlMain.Enabled = _Flag
    End Sub
#End Region
    Private Sub RadFrmSupplierInvoiceEntry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        EditOn = False
        Activate_Fields(False)
        Activate_Buttons_FormLoad()
        Clear_All(Me)
        Load_CombosMain()
        ' Contains mode lets typed text match anywhere in an item name, not only at its start.
        RadDrpSupplier.DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        RadDrpProduct.DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        RadDrpUOM.DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        RadDrpCurrency.DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        RadGrdDetails.AllowDeleteRow = True
        RadDtpInvoiceDate.Value = Today
        ' The invoice list is filled after the combos so the form opens in the locked state with
        ' saved invoices visible.
        Load_Grid()
        RadBtnNew.Focus()
    End Sub
    Private Sub Load_Grid()
        'Invoice Grid
        '=================================
        With Me.TA_SupplierInvoices
            ' The table adapter takes the shared connection string before every fill, so reloading
            ' after a save reads the same database.
            .Connection.ConnectionString = ConnStr
            .Fill(DS_SupplierINV.DT_SupplierInvoices)
        End With
        With RadGrdInvoices
            .DataSource = DS_SupplierINV.DT_SupplierInvoices
            ' Clearing the current row leaves no invoice selected after binding.
            .CurrentRow = Nothing
            .Columns("Inv Date").FormatString = "{0:dd-MMM-yyyy}"
            .BestFitColumns(Telerik.WinControls.UI.BestFitColumnMode.AllCells)
        End With
    End Sub
    Private Sub Load_CombosMain()
        '=========================
        Try
            'supplier
            Load_Combo(RadDrpSupplier, "select Vendor_ID,Vendor_Name from Tbl_VendorMaster where Vendor_TypeID in (Select VT_ID from Tbl_VendorTypeMaster where VT_Is_Supplier = 1) order by Vendor_Name", "Vendor_Name", "Vendor_ID")
            ' Supplier and product start on their first item, while UOM and currency start with no
            ' selection, which AddToGrid then requires the user to choose.
            RadDrpSupplier.SelectedIndex = 0
            'uom
            Load_Combo(RadDrpUOM, "select _UnitID,_UnitName from tbl_UnitMaster order by _UnitName", "_UnitName", "_UnitID")
            RadDrpUOM.SelectedIndex = -1
            'currency
            Load_Combo(RadDrpCurrency, "select CUR_ID, CUR_ShortName from Tbl_CurrencyMaster order by CUR_ShortName", "CUR_ShortName", "CUR_ID")
            RadDrpCurrency.SelectedIndex = -1
            'product
            Load_Combo(RadDrpProduct, "select Product_ID, Product_Name from Tbl_ProductMaster order by Product_Name", "Product_Name", "Product_ID")
            RadDrpProduct.SelectedIndex = 0
        Catch ex As Exception
            ' One Try covers all four loads, so a failure in an earlier query leaves the later
            ' combos unfilled.
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Sub radBtnNew_Click(sender As Object, e As EventArgs) Handles RadBtnNew.Click
        '================================================================================
        EditOn = False
        Activate_Buttons_New()
        Activate_Fields(True)
        Clear_All(Me)
        ' Clear_All is followed by an explicit row clear so lines from a previous invoice never
        ' carry into the new one.
        RadGrdDetails.Rows.Clear()
        Auto_Gen_ID()
        RadTxtInvoiceNumber.Focus()
    End Sub
    Private Sub radBtnEdit_Click(sender As Object, e As EventArgs) Handles RadBtnEdit.Click
        '=================================================================================

        Activate_Buttons_New()
        Activate_Fields(True)
        ' EditOn is set after the buttons and panel are enabled; Save reads it to decide whether a
        ' header insert happens.
        EditOn = True
    End Sub
    Private Sub radBtnUndo_Click(sender As Object, e As EventArgs) Handles RadBtnUndo.Click
        '===========================================================================

        Activate_Buttons_FormLoad()
        Activate_Fields(False)
        EditOn = False
        Clear_All(Me)
        RadGrdDetails.Rows.Clear()
    End Sub

    Private Sub RadTxtQuantity_TextChanging(sender As Object, e As Telerik.WinControls.TextChangingEventArgs) Handles RadTxtQuantity.TextChanging
        ' Typing that would make the text non-numeric is rejected before it appears, while an
        ' empty box stays allowed so the field can be cleared.
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub
    Private Sub RadTxtRate_TextChanging(sender As Object, e As Telerik.WinControls.TextChangingEventArgs) Handles RadTxtRate.TextChanging
        If Not IsNumeric(e.NewValue) And e.NewValue <> "" Then
            e.Cancel = True
        End If
    End Sub
    Private Sub RadTxtQuantity_TextChanged(sender As Object, e As EventArgs) Handles RadTxtQuantity.TextChanged, RadTxtRate.TextChanged
        'AMOUNT ROUTINE--- TOTQTY * RATE AS ON INVOICE DATE
        '===============================================================
        Try
            ' Amount is recalculated only when quantity, rate and UOM are all present; otherwise
            ' the previous amount remains.
            If RadTxtQuantity.Text <> "" And RadTxtRate.Text <> "" And RadDrpUOM.SelectedIndex <> -1 Then
                ' Quantity times the unit's base quantity gives a total, divided by 1000 for tons,
                ' then times rate; for example 20 units with base quantity 50 at rate 300 gives
                ' 20*50/1000=1 ton, so amount 300.
                RadTxtAmount.Text = Val(RadTxtQuantity.Text) * Get_BaseUnit(RadDrpUOM.SelectedValue) / 1000 * Val(RadTxtRate.Text) 'conversion to ton BCZ Price is fixed for 1 TON
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Function Get_BaseUnit(ByVal _UOM_ID As Integer) As Integer
        'Base unit is base quantity
        '================================================================
        Dim SQL As New SQLSERVER
        ' The lookup matches the unit ID and also requires _BaseUnitID = 1, so a unit without that
        ' row gives no base quantity for the calculation.
        Return SQL._lookup("_BaseUnitQty", "tbl_UnitMaster", "_UnitID = " & _UOM_ID & " and _BaseUnitID= 1")

    End Function
    Private Sub RadBtnAddToGrid_Click(sender As Object, e As EventArgs) Handles RadBtnAddToGrid.Click
        ' The new row reads the entry fields, so they are cleared only after AddToGrid has added it.
        Dim _Count As Integer = RadGrdDetails.Rows.Count
        AddToGrid()
        ' A higher row count is the only sign that AddToGrid accepted the line, since it reports a
        ' failure with a message box rather than a return value.
        If RadGrdDetails.Rows.Count > _Count Then clear_entry()
    End Sub
    Private Sub clear_entry()
        'blank the ip fields for new entry
        RadDrpProduct.SelectedIndex = -1
        RadDrpUOM.SelectedIndex = -1
        RadDrpCurrency.SelectedIndex = -1
        RadTxtQuantity.Text = ""
        RadTxtRate.Text = ""
        RadTxtAmount.Text = ""
    End Sub
    Private Sub AddToGrid()
        'ADD GRID
        '===========================================
        If RadDrpProduct.SelectedIndex <> -1 And Val(RadTxtRate.Text) > 0 And RadDrpUOM.SelectedIndex <> -1 And RadDrpCurrency.SelectedIndex <> -1 And Val(RadTxtQuantity.Text) > 0 And Val(RadTxtAmount.Text) <> 0 Then
            'GRID 
            '=============================================
            Dim _DTL() As String = {Trim(RadDrpProduct.SelectedValue.ToString),
                                    RadDrpProduct.Text,
                                    Trim(RadDrpUOM.SelectedValue.ToString),
                                    RadDrpUOM.Text,
                                    RadTxtQuantity.Text,
                                    Trim(RadDrpCurrency.SelectedValue.ToString),
                                    RadDrpCurrency.Text,
                                    RadTxtRate.Text,
                                    RadTxtAmount.Text
                                    }

            Dim row As Telerik.WinControls.UI.GridViewDataRowInfo
            'ADD GRID
            '===============================================
            row = RadGrdDetails.Rows.NewRow()
            ' Cell names must match the grid's designer column names; an unknown name fails here.
            With row
                .Cells("colProductID").Value = _DTL(0)
                .Cells("colProductName").Value = _DTL(1)
                .Cells("colUOMID").Value = _DTL(2)
                .Cells("colUOM").Value = _DTL(3)
                .Cells("colQuantity").Value = _DTL(4)
                .Cells("colCurrencyID").Value = _DTL(5)
                .Cells("colCurrencyName").Value = _DTL(6)
                .Cells("colRate").Value = _DTL(7)
                .Cells("colAmount").Value = _DTL(8)
                ' The ton total repeats the amount formula without the rate, using the values just
                ' stored in the row; 20 units of base quantity 50 store 1.
                .Cells("colTotQtyTON").Value = Val(row.Cells("colQuantity").Value) * Get_BaseUnit(row.Cells("colUOMID").Value) / 1000
            End With
            With RadGrdDetails
                .Rows.Add(row)
                ' Columns are refitted after each add so new product or currency names are not
                ' truncated.
                .BestFitColumns(Telerik.WinControls.UI.BestFitColumnMode.AllCells)
            End With

            'GRID TOTAL
            '==========================================
            If RadGrdDetails.SummaryRowsBottom.Count = 0 Then
                Dim Total As New Telerik.WinControls.UI.GridViewSummaryItem
                With Total
                    .Name = "colAmount"
                    .Aggregate = Telerik.WinControls.UI.GridAggregateFunction.Sum
                    .FormatString = "Total: {0:F2}"
                End With
                RadGrdDetails.SummaryRowsBottom.Add(New Telerik.WinControls.UI.GridViewSummaryRowItem(New Telerik.WinControls.UI.GridViewSummaryItem() {Total}))
            End If
        Else
            MsgBox("Please fill in all the required fields", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Add to Grid")
        End If


    End Sub
    Private Sub RadGrdDetails_ViewCellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGrdDetails.ViewCellFormatting
        'GRID TOTAL CELL FORMATTING
        '==========================================
        If TypeOf e.Row Is Telerik.WinControls.UI.GridViewSummaryRowInfo Then
            e.CellElement.TextAlignment = ContentAlignment.MiddleRight
            ' The shared font from the field is assigned, so formatting events create no new font
            ' objects.
            e.CellElement.Font = SummaryFont
        End If
    End Sub
    Private Sub RadBtnSave_Click(sender As Object, e As EventArgs) Handles RadBtnSave.Click
        'HEADER
        '===============================================
        If RadGrdDetails.Rows.Count > 0 And RadTxtID.Text <> "" And RadTxtInvoiceNumber.Text <> "" And RadDtpInvoiceDate.Value <> DateTime.MinValue And RadDrpSupplier.SelectedIndex <> -1 Then
            If EditOn = False Then
                Save_Header(RadDrpSupplier.SelectedValue.ToString)
            End If
        Else
            MsgBox("Please fill in all the required fields", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Save")
        End If
    End Sub
    Private Sub Save_Header(SupplierID As String)
        Dim SQL As New SQLSERVER
        ' Values go to insertData as strings, so the date is converted to text here, and the
        ' detail insert starts only if the header returns True.
        If SQL.insertData(New String() {"SI_ID", "SI_InvoiceNo", "SI_Date", "SI_SupID"},
                       New String() {Trim(RadTxtID.Text),
                       Trim(RadTxtInvoiceNumber.Text),
                       RadDtpInvoiceDate.Value,
                       SupplierID
                       },
                       "Tbl_Supplier_Invoice_Header"
                       ) = True Then
            Save_Details()
            ' Save_Details sets this flag only when every detail insert returns True; the form resets
            ' and the invoice list reloads only then. Otherwise the header and its stored details are
            ' removed, so the invoice can be saved again.
            If Is_All_Save = True Then
                MsgBox("Supplier Invoice Saved Successfully", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, "Save")
                Activate_Buttons_FormLoad()
                Activate_Fields(False)
                Clear_All(Me)
                RadGrdDetails.Rows.Clear()
                RadBtnNew.Focus()
                Load_Grid()
            Else
                MsgBox("Supplier Invoice Saving FAILED", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Save")
                ' Details are deleted before the header, using the same trimmed ID that both
                ' inserts used.
                SQL.deleteData("Tbl_Supplier_Invoice_Detail", "SID_ID = @p0", Trim(RadTxtID.Text))
                SQL.deleteData("Tbl_Supplier_Invoice_Header", "SI_ID = @p0", Trim(RadTxtID.Text))
            End If
        End If
    End Sub
    Private Sub Save_Details()
        'GRID
        '====================================================
        Dim SQL As New SQLSERVER
        Dim dtlRow As Telerik.WinControls.UI.GridViewRowInfo
        ' The flag is reset first so a result from an earlier save cannot leak into this one.
        Is_All_Save = False
        ' Rows are written in grid order, each tagged with the header ID so they share one
        ' invoice.
        For Each dtlRow In RadGrdDetails.Rows
            If SQL.insertData(New String() {"SID_ID", "SID_ProductID", "SID_UOM_ID", "SID_PackageQty", "SID_Rate_Currency_ID", "SID_Rate", "SID_Tot_Amount", "SID_TotQty_TON"},
                       New String() {Trim(RadTxtID.Text),
                       dtlRow.Cells("colProductID").Value,
                       dtlRow.Cells("colUOMID").Value,
                       dtlRow.Cells("colQuantity").Value,
                       dtlRow.Cells("colCurrencyID").Value,
                       dtlRow.Cells("colRate").Value,
                       dtlRow.Cells("colAmount").Value,
                       dtlRow.Cells("colTotQtyTON").Value
                       },
                       "Tbl_Supplier_Invoice_Detail"
                       ) = True Then
                ' Each successful row sets the flag again, so it ends True only when no row
                ' failed.
                Is_All_Save = True
            Else
                Is_All_Save = False
                ' Leaving on the first failure keeps the flag False and skips the remaining rows,
                ' which Save_Header then removes along with the header.
                Exit For
            End If
        Next

    End Sub
End Class
