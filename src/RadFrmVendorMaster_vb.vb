''' <summary>
''' Maintains vendor records through a form with three button states: idle (only New), entry (Save
''' and Undo) and lookup (New, Edit, Delete). The shared EditOn flag is set by New, Edit and Undo,
''' and decides whether Save inserts a new row or updates the shown one. Double-clicking a grid row
''' loads that vendor read-only. Edit then unlocks the fields. A successful save resets the form and
''' reloads the grid, while a failed one leaves the entry state in place.
''' </summary>
Public Class RadFrmVendorMaster_vb
    ''' <summary>
    ''' Entry state, used by both New and Edit: the user can only commit with Save or abandon with
    ''' Undo.
    ''' </summary>
    Private Sub Activate_Buttons_New()
        Me.RadBtnNew.Enabled = False
        Me.RadBtnSave.Enabled = True
        Me.RadBtnEdit.Enabled = False
        Me.RadBtnDelete.Enabled = False
        Me.RadBtnUndo.Enabled = True
    End Sub
    Private Sub Activate_Buttons_FormLoad()
        Me.RadBtnNew.Enabled = True
        Me.RadBtnSave.Enabled = False
        Me.RadBtnEdit.Enabled = False
        Me.RadBtnDelete.Enabled = False
        Me.RadBtnUndo.Enabled = False
    End Sub
    ''' <summary>
    ''' State after a record is loaded from the grid; Save stays off until Edit is pressed.
    ''' </summary>
    Public Sub Activate_Buttons_Lookup()
        Me.RadBtnNew.Enabled = True
        Me.RadBtnSave.Enabled = False
        Me.RadBtnEdit.Enabled = True
        Me.RadBtnDelete.Enabled = True
        Me.RadBtnUndo.Enabled = False
    End Sub
    Private Sub Auto_Gen_ID()
        Dim SQL As SQLSERVER = New SQLSERVER
        ' The ID is "VND" followed by whatever getMaxID returns for the Vendor_ID column; Trim
        ' applies to the joined text.
        Me.RadTxtID.Text = Trim("VND" & SQL.getMaxID("Tbl_VendorMaster", "Vendor_ID"))
    End Sub
    Private Sub Activate_Fields(ByVal _Flag As Boolean)
        ' Enabling the group box toggles every input control inside it at once.
        Me.RadGrpMain.Enabled = _Flag
    End Sub
    Private Sub RadFrmVendorMaster_vb_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        EditOn = False
        Call Activate_Fields(False)
        Call Activate_Buttons_FormLoad()
        Call Clear_All(Me)
        Call Load_Combos()
        ' Typing matches vendor type names that contain the text anywhere, not only at the start.
        Me.RadDrpType.DropDownListElement.AutoCompleteSuggest.SuggestMode = Telerik.WinControls.UI.SuggestMode.Contains
        Call Load_Grid()
        Me.RadBtnNew.Focus()
    End Sub
    Private Sub Load_Combos()
        Call Load_Combo(Me.RadDrpType, "select VT_ID,VT_Name from Tbl_VendorTypeMaster order by VT_Name", "VT_Name", "VT_ID")
        ' Index -1 leaves no type chosen, so the save check forces an explicit selection.
        Me.RadDrpType.SelectedIndex = -1
    End Sub
    Private Sub radBtnNew_Click(sender As System.Object, e As System.EventArgs) Handles RadBtnNew.Click
        ' Clearing EditOn makes the next Save insert rather than update.
        EditOn = False
        Call Activate_Buttons_New()
        Call Activate_Fields(True)
        Call Clear_All(Me)
        ' The ID is filled in after the form is cleared.
        Call Auto_Gen_ID()
        Me.RadTxtVendorName.Focus()
    End Sub
    Private Sub radBtnEdit_Click(sender As System.Object, e As System.EventArgs) Handles RadBtnEdit.Click
        ' The loaded values stay in the fields, and EditOn makes Save update that vendor.
        Call Activate_Buttons_New()
        Call Activate_Fields(True)
        EditOn = True
    End Sub
    Private Sub radBtnUndo_Click(sender As System.Object, e As System.EventArgs) Handles RadBtnUndo.Click
        ' Undo discards the entry without writing anything and returns to the idle state.
        Call Activate_Buttons_FormLoad()
        Call Activate_Fields(False)
        EditOn = False
        Call Clear_All(Me)
    End Sub
    Private Sub RadBtnSave_Click(sender As System.Object, e As System.EventArgs) Handles RadBtnSave.Click
        ' Saving needs a non-empty ID and name as judged by IsAllFieldsEntered, plus a selected
        ' type; "And" evaluates both sides.
        If IsAllFieldsEntered(New String() {Me.RadTxtID.Text, Me.RadTxtVendorName.Text}) And Me.RadDrpType.SelectedIndex <> -1 Then
            Call Save_Update_VendorMaster()
        End If
    End Sub
    Private Sub Save_Update_VendorMaster()
        Dim SQL As SQLSERVER = New SQLSERVER
        Dim _Type As String = ""
        ' _Type takes the VT_ID value member of the selected type.
        If Me.RadDrpType.SelectedIndex <> -1 Then _Type = Trim(Me.RadDrpType.SelectedValue.ToString)
        If EditOn = False Then
            ' Columns and values pair by position, so both arrays must stay in the same order;
            ' CreatedBy records Current_UserName.
            If SQL.insertData(New String() {"Vendor_ID", "Vendor_Name", "Vendor_TypeID", "Vendor_Address", "Vendor_Mob", _
                                            "Vendor_Email", "Vendor_Phone", "Vendor_VAT_Number", "Vendor_ContactPerson", "CreatedBy"}, _
                              New String() {Trim(Me.RadTxtID.Text), Me.RadTxtVendorName.Text, _Type, Me.RadTxtAddress.Text, Me.RadTxtMobile.Text, _
                                            Me.RadMskTxtEmail.Text, Me.RadTxtPhone.Text, Me.RadTxtVAT.Text, Me.RadTxtContPerson.Text, Current_UserName}, "Tbl_VendorMaster") Then
                MsgBox("Vendor Master SAVED Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Else
                MsgBox("Vendor Master Saving FAILED", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                ' Exiting here on failure (and in the update branch) skips the reset below, so the
                ' entered data and the Save and Undo buttons remain for a retry.
                Exit Sub
            End If
        Else
            ' Vendor_ID is not among the updated columns; it is used only in the WHERE clause,
            ' with single quotes doubled. CreatedBy keeps the user who created the vendor.
            If SQL.updateData(New String() {"Vendor_Name", "Vendor_TypeID", "Vendor_Address", "Vendor_Mob", _
                                            "Vendor_Email", "Vendor_Phone", "Vendor_VAT_Number", "Vendor_ContactPerson"}, _
                              New String() {Me.RadTxtVendorName.Text, _Type, Me.RadTxtAddress.Text, Me.RadTxtMobile.Text, _
                                            Me.RadMskTxtEmail.Text, Me.RadTxtPhone.Text, Me.RadTxtVAT.Text, Me.RadTxtContPerson.Text}, _
                              "Tbl_VendorMaster", "Vendor_ID='" & Replace(Trim(Me.RadTxtID.Text), "'", "''") & "'") Then
                MsgBox("Vendor Master UPDATED Successfully", MsgBoxStyle.Information + MsgBoxStyle.OkOnly)
            Else
                MsgBox("Vendor Master Update FAILED", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        End If
        ' Reached only after a successful insert or update.
        EditOn = False
        Call Activate_Buttons_FormLoad()
        Call Activate_Fields(False)
        Call Clear_All(Me)
        Call Load_Grid()
        Me.RadBtnNew.Focus()
    End Sub
    Private Sub Load_Grid()
        ' The connection string is applied before every Fill, so the adapter always uses the
        ' current ConnStr.
        Me.TA_Tbl_VendorMasterTableAdapter.Connection.ConnectionString = ConnStr
        Me.TA_Tbl_VendorMasterTableAdapter.Fill(Me.DS_VendorMaster.DT_Tbl_VendorMaster)
        With Me.RadGrdDetails
            .DataSource = Me.DS_VendorMaster.DT_Tbl_VendorMaster
            ' Clearing CurrentRow leaves no row highlighted after a reload.
            .CurrentRow = Nothing
            .BestFitColumns()
        End With
    End Sub
    Private Sub Load_FromList(ByVal _VendorID As String)
        Dim SQL As SQLSERVER = New SQLSERVER
        ' The vendor ID is passed as parameter @p0, and Using closes the reader when loading ends.
        Using _dr As SqlDataReader = SQL.selectData("select * from Tbl_VendorMaster where Vendor_ID = @p0", _VendorID)
            ' If no row matches, the fields and buttons stay as they were.
            If _dr.Read Then
                Me.RadTxtID.Text = _dr.Item("Vendor_ID").ToString()
                Me.RadTxtVendorName.Text = _dr.Item("Vendor_Name").ToString()
                ' The raw Vendor_TypeID is matched against the combo's VT_ID value member.
                Me.RadDrpType.SelectedValue = _dr.Item("Vendor_TypeID")
                Me.RadTxtAddress.Text = _dr.Item("Vendor_Address").ToString()
                Me.RadTxtMobile.Text = _dr.Item("Vendor_Mob").ToString()
                Me.RadMskTxtEmail.Text = _dr.Item("Vendor_Email").ToString()
                Me.RadTxtPhone.Text = _dr.Item("Vendor_Phone").ToString()
                Me.RadTxtVAT.Text = _dr.Item("Vendor_VAT_Number").ToString()
                Me.RadTxtContPerson.Text = _dr.Item("Vendor_ContactPerson").ToString()
                ' A looked-up record is shown read-only until Edit is pressed.
                Call Activate_Fields(False)
                Call Activate_Buttons_Lookup()
                Me.RadBtnEdit.Focus()
            End If
        End Using
    End Sub
    Private Sub RadGrdDetails_DoubleClick(sender As Object, e As EventArgs) Handles RadGrdDetails.DoubleClick
        With Me.RadGrdDetails
            ' Exactly one selected row is required; its "Code" cell supplies the vendor ID.
            If .Rows.Count > 0 AndAlso .SelectedRows.Count = 1 Then
                Call Load_FromList(Trim(CStr(.SelectedRows(0).Cells("Code").Value)))
            End If
        End With
    End Sub
End Class
