''' <summary>
''' On form load, fills the vendor master table from the database through the shared connection
''' string, then binds it to the vendor drop-down showing names, keyed by the hidden code column.
''' </summary>
Public Class RadFrmVendorInvoices_vb
    Private Sub RadFrmVendorInvoices_vb_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Load_Vendor()
    End Sub
    Private Sub Load_Vendor()
        With TA_Tbl_VendorMasterTableAdapter
            .Connection.ConnectionString = ConnStr
            .Fill(DS_VendorMaster.DT_Tbl_VendorMaster)
        End With
        With RadMultiDrpVendor
            .DataSource = DS_VendorMaster.DT_Tbl_VendorMaster
            .DisplayMember = "Vendor Name"
            .ValueMember = "Code"
            ' Set after binding so no vendor starts out selected.
            .SelectedIndex = -1
            .Columns("Code").IsVisible = False
            .BestFitColumns(True, True)
        End With
    End Sub
End Class
