''' <summary>
''' Opens a child form that matches the name of the selected tree-menu node, by passing that form
''' and three empty strings to Load_ChildForms.
''' </summary>
Public Class RadFrmHome_vb
    Private Sub RadTreeMenu_SelectedNodeChanged(sender As Object, e As Telerik.WinControls.UI.RadTreeViewEventArgs) Handles RadTreeMenu.SelectedNodeChanged
        With RadTreeMenu
            ' This only acts when exactly one node is selected, so a cleared selection or a
            ' multi-selection opens nothing.
            If .SelectedNodes.Count = 1 Then
                ' Trimming keeps spaces around a node name from stopping the match below.
                Dim nodeName As String = Trim(.SelectedNode.Name)

                ' If a node name matches none of these cases, nothing happens.
                Select Case nodeName
                    Case "NodeVENDORS"
                        Load_ChildForms(RadFrmVendorMaster_vb, "", "", "")
                    Case "NodeCHARGES"
                        Load_ChildForms(RadFrmChargesMaster_vb, "", "", "")
                    Case "NodeSupplierInvoice"
                        Load_ChildForms(RadFrmSupplierInvoiceEntry, "", "", "")
                    Case "NodeUOM"
                        Load_ChildForms(RadFrmUnitMaster, "", "", "")
                    Case "NodeWAYBILLENTRY"
                        Load_ChildForms(RadFrmWayBillEntry, "", "", "")
                    Case "NodeVendorInvoices"
                        Load_ChildForms(RadFrmVendorInvoices_vb, "", "", "")
                End Select

            End If
        End With
    End Sub
End Class
