''' <summary>
''' Opens the home form and selects every node of its menu tree, depth first, and expects each node
''' mapped to a screen to open exactly one visible MDI child of that screen's type, while every
''' other node opens nothing. For an opened screen, the MdiClient must cover the dock's document
''' container exactly, and the screen's client area must cover the MdiClient's. The final count
''' shows that no screen beyond the six mapped ones was opened.
''' </summary>
Public Class HomeTests
    Inherits ProgramTest

    <Fact>
    Public Sub Menu_nodes_open_their_screens_filling_the_document_area()
        OnUiThread(Sub()
                       Dim home = Forms.RadFrmHome_vb
                       home.Show()
                       Dim screens As New Dictionary(Of String, Type) From {
                           {"NodeVENDORS", GetType(RadFrmVendorMaster_vb)}, {"NodeCHARGES", GetType(RadFrmChargesMaster_vb)},
                           {"NodeUOM", GetType(RadFrmUnitMaster)}, {"NodeSupplierInvoice", GetType(RadFrmSupplierInvoiceEntry)},
                           {"NodeWAYBILLENTRY", GetType(RadFrmWayBillEntry)}, {"NodeVendorInvoices", GetType(RadFrmVendorInvoices_vb)}}
                       For Each node As TreeNode In AllNodes(home.RadTreeMenu.Nodes)
                           Dim opened As Integer = home.MdiChildren.Length
                           home.RadTreeMenu.SelectedNode = node
                           Settle()
                           If screens.ContainsKey(node.Name) Then
                               Dim screen As Form = home.MdiChildren.Single(Function(f) f.GetType() Is screens(node.Name))
                               Assert.True(screen.Visible, node.Name)
                               Dim documentArea As Rectangle = home.DocumentContainer1.RectangleToScreen(home.DocumentContainer1.ClientRectangle)
                               Dim client As MdiClient = home.Controls.OfType(Of MdiClient)().Single()
                               ' The MdiClient is a child of the form, while the document
                               ' container sits inside the dock, so each rectangle is turned into
                               ' screen coordinates before they are compared.
                               Assert.Equal(documentArea, client.Parent.RectangleToScreen(client.Bounds))
                               Assert.Equal(client.RectangleToScreen(client.ClientRectangle), screen.RectangleToScreen(screen.ClientRectangle))
                           Else
                               Assert.Equal(opened, home.MdiChildren.Length)
                           End If
                       Next
                       Assert.Equal(screens.Count, home.MdiChildren.Length)
                   End Sub)
    End Sub

    Private Shared Iterator Function AllNodes(nodes As TreeNodeCollection) As IEnumerable(Of TreeNode)
        For Each node As TreeNode In nodes
            Yield node
            For Each child As TreeNode In AllNodes(node.Nodes)
                Yield child
            Next
        Next
    End Function
End Class
