' Maintains unit records in tbl_UnitMaster: a grid lists every unit, double-clicking a row loads
' it into the input fields, and Save, Edit and Delete write changes through the SQLSERVER helper.
' The shared EditOn flag decides whether Save inserts or updates. The Activate_Buttons_ routines
' and Activate_Fields move the form between idle, editing and lookup states. A unit is either a
' base unit or points to a base unit with a quantity, and the base-unit dropdown lists only units
' stored with 'Yes'.
Imports Telerik.WinControls.UI

Public Class RadFrmUnitMaster

    ''' <summary>
    ''' Editing state, used by both New and Edit: only Save and Undo stay enabled, so the user must
    ''' finish or cancel before any other action.
    ''' </summary>
    Private Sub Activate_Buttons_New()
        RadBtnNew.Enabled = False
        RadBtnSave.Enabled = True
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = True
    End Sub
    ''' <summary>
    ''' Idle state, used on load, after Undo, and after a successful save or delete: only New is
    ''' available.
    ''' </summary>
    Private Sub Activate_Buttons_FormLoad()
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = False
        RadBtnDelete.Enabled = False
        RadBtnUndo.Enabled = False
    End Sub
    ''' <summary>
    ''' State after a record is loaded from the grid: Edit and Delete are offered, and Save stays
    ''' off until Edit is pressed.
    ''' </summary>
    Public Sub Activate_Buttons_Lookup()
        RadBtnNew.Enabled = True
        RadBtnSave.Enabled = False
        RadBtnEdit.Enabled = True
        RadBtnDelete.Enabled = True
        RadBtnUndo.Enabled = False
    End Sub
    ''' <summary>
    ''' Enabling or disabling the main panel switches every input control inside it at once.
    ''' </summary>
    Private Sub Activate_Fields(ByVal _Flag As Boolean)
        radPnlMain.Enabled = _Flag

    End Sub

    Private Sub RadFrmUnitMaster_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' EditOn is cleared so that a Save cannot become an update before a record has been
        ' chosen.
        EditOn = False
        Activate_Fields(False)
        Activate_Buttons_FormLoad()
        Load_ListALL()
        RadBtnNew.Focus()
    End Sub

    Private Sub Load_ListALL()
        ' The connection string is assigned on every reload, before Fill reads the table.
        Tbl_UnitMasterTableAdapter.Connection.ConnectionString = ConnStr
        Me.Tbl_UnitMasterTableAdapter.Fill(Me.DS_Masters.tbl_UnitMaster)
        With RadGrdDetails
            .DataSource = Me.DS_Masters.tbl_UnitMaster
            ' Clearing CurrentRow leaves no row preselected after a reload.
            .CurrentRow = Nothing
            .AutoSizeColumnsMode = GridViewAutoSizeColumnsMode.None
            .BestFitColumns(BestFitColumnMode.AllCells)
        End With
        ' With 12 rows the title becomes "Unit Master [Total: 12]".
        Me.Text = "Unit Master [Total: " & RadGrdDetails.Rows.Count & "]"

    End Sub

    ''' <summary>
    ''' The loaded values stay in place, and EditOn makes Save issue an update keyed on
    ''' radTxtUnitID.
    ''' </summary>
    Private Sub radBtnEdit_Click(sender As Object, e As EventArgs) Handles RadBtnEdit.Click
        Activate_Buttons_New()
        Activate_Fields(True)
        EditOn = True
    End Sub

    Private Sub radBtnUndo_Click(sender As Object, e As EventArgs) Handles RadBtnUndo.Click
        Activate_Buttons_FormLoad()
        Activate_Fields(False)
        EditOn = False
        Clear_All(Me)
    End Sub

    ''' <summary>
    ''' EditOn is cleared so that Save inserts, and the combo is reloaded so that base units saved
    ''' earlier appear.
    ''' </summary>
    Private Sub radBtnNew_Click(sender As Object, e As EventArgs) Handles RadBtnNew.Click
        EditOn = False
        Activate_Buttons_New()
        Activate_Fields(True)
        Clear_All(Me)
        Load_Combos()
        radTxtUnitName.Focus()
    End Sub
    Private Sub radBtnDelete_Click(sender As Object, e As EventArgs) Handles RadBtnDelete.Click
        ' Nothing happens unless a unit is loaded. Val(Trim(" 7 ")) gives 7, so the condition
        ' becomes "_UnitID = 7".
        If radTxtUnitID.Text <> "" Then
            If MsgBox("Are you sure that you want to permanently delete " & radTxtUnitName.Text & " ?", vbYesNo) = vbYes Then
                Dim _SQLSERVER As New SQLSERVER
                If _SQLSERVER.deleteData("tbl_UnitMaster", "_UnitID = " & Val(Trim(radTxtUnitID.Text))) = True Then
                    MsgBox("Deleted Successfully", vbInformation)
                    Load_ListALL()
                    Activate_Buttons_FormLoad()
                    Activate_Fields(False)
                    Clear_All(Me)
                End If
            End If
        End If
        ' Runs whether or not a row was deleted, refreshing the dropdown either way.
        Load_Combos()
    End Sub

    Private Sub radBtnSave_Click(sender As Object, e As EventArgs) Handles RadBtnSave.Click
        Try
            Dim _SQLSERVER As New SQLSERVER
            ' The flag is stored as the literal text "Yes" or "No", the same strings Load_FromList
            ' and Load_Combos compare against.
            Dim _IsBaseUnit As String = "No"
            Dim _BaseUnitId As String = ""

            If radChkBaseUnit.Checked Then
                _IsBaseUnit = "Yes"
            End If

            ' The mandatory-field check receives only the unit name.
            If IsAllFieldsEntered(radTxtUnitName.Text) = True Then
                If EditOn = False Then
                    If _IsBaseUnit = "Yes" Then
                        ' Base units are inserted without _BaseUnitQty and _BaseUnitID, and a
                        ' successful insert shows no message.
                        If _SQLSERVER.insertData({"_UnitName", "_UnitShortCode", "_IsBaseUnit"}, {radTxtUnitName.Text, radTxtShortName.Text, _IsBaseUnit}, "tbl_UnitMaster") = True Then
                        Else
                            MsgBox("Saving FAILD", vbInformation)
                            Exit Sub

                        End If
                    ElseIf _IsBaseUnit = "No" Then
                        ' With nothing selected in the dropdown, _BaseUnitId stays an empty string
                        ' and is written as is.
                        If Not radDrpBaseUnit.SelectedIndex = -1 Then _BaseUnitId = Trim(radDrpBaseUnit.SelectedValue.ToString)
                        If _SQLSERVER.insertData({"_UnitName", "_UnitShortCode", "_IsBaseUnit", "_BaseUnitQty", "_BaseUnitID"}, {radTxtUnitName.Text, radTxtShortName.Text, _IsBaseUnit, radTxtBU_Qty.Text, _BaseUnitId}, "tbl_UnitMaster") = True Then
                        Else
                            MsgBox("Saving FAILD", vbInformation)
                            Exit Sub
                        End If

                    End If
                Else
                    If _IsBaseUnit = "Yes" Then
                        ' This update does not list the base quantity or base unit ID, so whatever
                        ' those columns held before is kept.
                        If _SQLSERVER.updateData({"_UnitName", "_UnitShortCode", "_IsBaseUnit"}, {radTxtUnitName.Text, radTxtShortName.Text, _IsBaseUnit}, "tbl_UnitMaster", "_UnitID=" & Val(radTxtUnitID.Text)) Then
                            MsgBox("Updated Successfully", vbInformation)
                        Else
                            MsgBox("Update FAILD", vbInformation)
                            Exit Sub
                        End If
                    ElseIf _IsBaseUnit = "No" Then
                        If Not radDrpBaseUnit.SelectedIndex = -1 Then _BaseUnitId = Trim(radDrpBaseUnit.SelectedValue.ToString)
                        If _SQLSERVER.updateData({"_UnitName", "_UnitShortCode", "_IsBaseUnit", "_BaseUnitQty", "_BaseUnitID"}, {radTxtUnitName.Text, radTxtShortName.Text, _IsBaseUnit, radTxtBU_Qty.Text, _BaseUnitId}, "tbl_UnitMaster", "_UnitID=" & Val(radTxtUnitID.Text)) Then
                            MsgBox("Updated Successfully", vbInformation)
                        Else
                            MsgBox("Update FAILD", vbInformation)
                            Exit Sub

                        End If
                    End If
                End If
                ' Reached only on success, because every failure path exits early and leaves the
                ' form in editing state with its values intact.
                Clear_All(Me)
                Activate_Fields(False)
                Activate_Buttons_FormLoad()
                Load_Combos()
            Else
                MsgBox("Please Enter all mandatory fields")
            End If
            ' The grid is also reloaded when validation fails.
            Load_ListALL()
        Catch ex As Exception
            ' An exception from any step is only reported, and the form keeps its current state.
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>
    ''' A base unit has no parent unit or quantity, so the base-unit group is hidden while the box
    ''' is checked.
    ''' </summary>
    Private Sub radChkBaseUnit_ToggleStateChanged(sender As Object, args As Telerik.WinControls.UI.StateChangedEventArgs) Handles radChkBaseUnit.ToggleStateChanged
        If radChkBaseUnit.Checked = True Then
            radGrpBaseUnits.Visible = False
        Else
            radGrpBaseUnits.Visible = True
        End If
    End Sub
    Private Sub Load_Combos()
        ' Only base units are listed. Each entry shows the name followed by the bracketed short
        ' code, with _UnitID as its value; a name "Kilogram" and code "kg" display as "Kilogram
        ' [kg]".
        Load_Combo(radDrpBaseUnit, "select _UnitID,_UnitName + ' ['+_UnitShortCode + ']' as _Unit  from tbl_UnitMaster where _IsBaseUnit = 'Yes'", "_Unit", "_UnitID")
        ' No base unit is preselected.
        radDrpBaseUnit.SelectedIndex = -1
    End Sub



    Private Sub Load_FromList(ByVal _UnitID As String)
        Dim _SQLSERVER As New SQLSERVER
        Dim _BaseUnitID As Integer = 0
        ' The ID passes through Val before it is quoted, so "5" becomes '5'.
        Dim _dr As System.Data.SqlClient.SqlDataReader = _SQLSERVER.selectData("Select * from tbl_UnitMaster where _UnitID = '" & Val(Trim(_UnitID)) & "' ")
        If Not _dr Is Nothing Then
            With _dr
                If .HasRows Then
                    While _dr.Read
                        radTxtUnitID.Text = _dr.Item("_UnitID").ToString()
                        radTxtUnitName.Text = _dr.Item("_UnitName").ToString()
                        radTxtShortName.Text = _dr.Item("_UnitShortCode").ToString()
                        ' If _IsBaseUnit holds anything other than "Yes" or "No", the checkbox and
                        ' base fields keep their previous contents.
                        If Trim(_dr.Item("_IsBaseUnit").ToString()) = "Yes" Then
                            radChkBaseUnit.Checked = True

                        ElseIf Trim(_dr.Item("_IsBaseUnit").ToString()) = "No" Then
                            radChkBaseUnit.Checked = False
                            radTxtBU_Qty.Text = _dr.Item("_BaseUnitQty").ToString()

                            ' Val returns 0 when the stored base unit ID is empty.
                            _BaseUnitID = CInt(Val(Trim(_dr.Item("_BaseUnitID").ToString())))
                            ' Selecting by value depends on the dropdown already being filled,
                            ' which the double-click handler does first.
                            radDrpBaseUnit.SelectedValue = _BaseUnitID

                        End If
                        ' Runs once for each row read; after one matching row the form ends in
                        ' lookup state with its fields locked.
                        Activate_Fields(False)
                        Activate_Buttons_Lookup()
                        RadBtnEdit.Focus()
                    End While
                End If
            End With
            _dr.Close()
        End If
    End Sub

    Private Sub radGrdDetails_DoubleClick(sender As Object, e As EventArgs) Handles RadGrdDetails.DoubleClick
        With RadGrdDetails
            If .Rows.Count > 0 Then
                ' A record is loaded only when exactly one row is selected.
                If .SelectedRows.Count = 1 Then
                    Load_Combos()
                    Load_FromList(Trim(CStr(.SelectedRows(0).Cells("_UnitID").Value)))
                End If
            End If
        End With

    End Sub

    Private Sub radGrdDetails_ViewCellFormatting(sender As Object, e As Telerik.WinControls.UI.CellFormattingEventArgs) Handles RadGrdDetails.ViewCellFormatting
        ' Row headers show the 1-based position of each row in the current data view, following
        ' its sort and filter order, so the third visible row reads "3".
        If TypeOf e.CellElement Is GridRowHeaderCellElement AndAlso TypeOf e.Row Is GridViewDataRowInfo Then
            Dim dataView As GridDataView = TryCast(Me.RadGrdDetails.MasterTemplate.DataView, GridDataView)
            e.CellElement.Text = (dataView.Indexer.Items.IndexOf(e.Row) + 1).ToString()
            e.CellElement.TextImageRelation = TextImageRelation.ImageBeforeText
        Else
            ' Other cells reset their local TextImageRelation, so that reused cell elements do not
            ' keep the row-header setting.
            e.CellElement.ResetValue(LightVisualElement.TextImageRelationProperty, Telerik.WinControls.ValueResetFlags.Local)
        End If
    End Sub


End Class
