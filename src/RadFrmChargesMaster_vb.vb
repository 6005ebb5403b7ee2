''' <summary>
''' Maintains charge master records through a form that lists charges in a grid, creates new charges
''' with a generated ID, and loads a charge by double-clicking its grid row so it can be edited. The
''' Activate_Buttons methods and Activate_Fields together move the form between three states: idle,
''' entry (New or Edit), and lookup. The shared EditOn flag is set by New (False) and Edit (True),
''' and it decides whether Save inserts or updates. After a successful save the form returns to idle
''' and the grid reloads.
''' </summary>
Public Class RadFrmChargesMaster_vb

#Region "Activate Buttons"
    ''' <summary>
    ''' Entry state used by both New and Edit, where only Save and Undo are available, so the user
    ''' must finish or abandon the entry.
    ''' </summary>
    Private Sub Activate_Buttons_New()
        Me.RadBtnNew.Enabled = False
        Me.RadBtnSave.Enabled = True
        Me.RadBtnEdit.Enabled = False
        Me.RadBtnDelete.Enabled = False
        Me.RadBtnUndo.Enabled = True

    End Sub

    ''' <summary>
    ''' Idle state in which only New is offered until a record is looked up.
    ''' </summary>
    Private Sub Activate_Buttons_FormLoad()
        Me.RadBtnNew.Enabled = True
        Me.RadBtnSave.Enabled = False
        Me.RadBtnEdit.Enabled = False
        Me.RadBtnDelete.Enabled = False
        Me.RadBtnUndo.Enabled = False

    End Sub

    ''' <summary>
    ''' Lookup state for a record shown from the grid, where Save stays off until Edit switches to
    ''' entry state.
    ''' </summary>
    Public Sub Activate_Buttons_Lookup()
        Me.RadBtnNew.Enabled = True
        Me.RadBtnSave.Enabled = False
        Me.RadBtnEdit.Enabled = True
        Me.RadBtnDelete.Enabled = True
        Me.RadBtnUndo.Enabled = False

    End Sub
#End Region

#Region "Auto_Gen_ID"
    Private Sub Auto_Gen_ID()
        Dim _SQLSERVER As New SQLSERVER
        ' The ID is "CHG" followed by whatever getMaxID returns for Ch_ID; a return of 5 gives
        ' "CHG5".
        Me.RadTxtID.Text = "CHG" & _SQLSERVER.getMaxID("Tbl_ChargesMaster", "Ch_ID")
    End Sub
#End Region

#Region "Activate Fields"
    Private Sub Activate_Fields(ByVal _Flag As Boolean)
        ' One switch on the group box enables or disables every entry field inside it.
        Me.RadGrpMain.Enabled = _Flag
    End Sub
#End Region

    Private Sub RadFrmChargesMaster_vb_Load(sender As Object, e As EventArgs) Handles Me.Load

        EditOn = False
        Activate_Fields(False)
        Activate_Buttons_FormLoad()
        Clear_All(Me)
        Call Load_Grid()
        Me.RadBtnNew.Focus()

    End Sub

    Private Sub radBtnNew_Click(sender As Object, e As EventArgs) Handles RadBtnNew.Click
        ' EditOn False makes the next Save insert a new row.
        EditOn = False
        Activate_Buttons_New()
        Activate_Fields(True)
        Clear_All(Me)
        Auto_Gen_ID()
        Me.RadTxtChargeName.Focus()
    End Sub

    Private Sub radBtnEdit_Click(sender As Object, e As EventArgs) Handles RadBtnEdit.Click
        Activate_Buttons_New()
        Activate_Fields(True)
        ' Fields keep the loaded values, and Save will update the row whose Ch_ID matches the ID
        ' box.
        EditOn = True
    End Sub

    Private Sub radBtnUndo_Click(sender As Object, e As EventArgs) Handles RadBtnUndo.Click
        Activate_Buttons_FormLoad()
        Activate_Fields(False)
        EditOn = False
        Clear_All(Me)
    End Sub

    Private Sub RadBtnSave_Click(sender As Object, e As EventArgs) Handles RadBtnSave.Click
        ' Both the ID and the name must be filled before any database write happens.
        If IsAllFieldsEntered(New String() {Me.RadTxtID.Text, Me.RadTxtChargeName.Text}) Then
            Save_Update_ChargesMaster()
        End If
    End Sub

    Private Sub Save_Update_ChargesMaster()
        Dim _SQLSERVER As New SQLSERVER
        If EditOn = False Then
            If _SQLSERVER.insertData(New String() {"Ch_ID", "Ch_Name"}, New String() {Trim(Me.RadTxtID.Text), Me.RadTxtChargeName.Text}, "Tbl_ChargesMaster") = True Then
                MsgBox("Charges Master SAVED Successfully", MsgBoxStyle.Information)
            Else
                MsgBox("Charges Master Saving FAILED", MsgBoxStyle.Critical)
                ' Exit Sub keeps entry state and the typed values after a failure, so the user can
                ' retry or undo.
                Exit Sub
            End If
        Else
            ' The ID is embedded in the WHERE text with quotes doubled, so an ID of O'X becomes
            ' Ch_ID='O''X'.
            If _SQLSERVER.updateData(New String() {"Ch_Name"}, New String() {Me.RadTxtChargeName.Text}, "Tbl_ChargesMaster", "Ch_ID='" & Replace(Trim(Me.RadTxtID.Text), "'", "''") & "'") Then
                MsgBox("Charges Master UPDATED Successfully", MsgBoxStyle.Information)
            Else
                MsgBox("Charges Master Update FAILED", MsgBoxStyle.Critical)
                Exit Sub
            End If
        End If
        ' The reset is reached only after a successful insert or update.
        EditOn = False
        Activate_Buttons_FormLoad()
        Activate_Fields(False)
        Clear_All(Me)
        Call Load_Grid()
        Me.RadBtnNew.Focus()

    End Sub

    Private Sub Load_Grid()
        ' The connection string is applied before every fill, so the adapter always uses ConnStr.
        Me.TA_Tbl_ChargesMasterTableAdapter.Connection.ConnectionString = ConnStr
        Me.TA_Tbl_ChargesMasterTableAdapter.Fill(Me.DS_VendorMaster.DS_Tbl_ChargesMaster)
        With RadGrdDetails
            .DataSource = DS_VendorMaster.DS_Tbl_ChargesMaster
            ' Clearing the current row leaves no record selected after a reload.
            .CurrentRow = Nothing
            .BestFitColumns(Telerik.WinControls.UI.BestFitColumnMode.AllCells)
        End With
    End Sub

    Private Sub Load_FromList(ByVal _ChargeID As String)
        Dim _SQLSERVER As New SQLSERVER
        ' The lookup is parameterized; if no row matches, the form is left unchanged.
        Using _dr As SqlDataReader = _SQLSERVER.selectData("select * from Tbl_ChargesMaster where Ch_ID = @p0", _ChargeID)
            If _dr.Read Then
                Me.RadTxtID.Text = _dr.Item("Ch_ID").ToString()
                Me.RadTxtChargeName.Text = _dr.Item("Ch_Name").ToString()
                Activate_Fields(False)
                Activate_Buttons_Lookup()
                Me.RadBtnEdit.Focus()
            End If
        End Using
    End Sub

    Private Sub RadGrdDetails_DoubleClick(sender As Object, e As EventArgs) Handles RadGrdDetails.DoubleClick
        With RadGrdDetails
            ' A double-click loads a record only when exactly one row is selected.
            If .Rows.Count > 0 AndAlso .SelectedRows.Count = 1 Then
                Load_FromList(Trim(CStr(.SelectedRows(0).Cells("Ch_ID").Value)))
            End If
        End With
    End Sub

End Class
