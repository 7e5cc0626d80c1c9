Public Class EditArrayTests
    Private mfrmMain As frmMain

    ' Starts the main window with the e versus k pairs (0.8, 8), (1.2, 12) and (1.0, 10), in that
    ' order.
    Public Sub New()
        mfrmMain = StartMain()
        gcInput.eb(1) = 0.8 : gcInput.kb(1) = 8
        gcInput.eb(2) = 1.2 : gcInput.kb(2) = 12
        gcInput.eb(3) = 1.0 : gcInput.kb(3) = 10
        gcInput.numEvsK = 3
        gcInput.PopulateTV()
    End Sub

    ' Opens the curve from its node in the tree, and clicks one of the dialog's buttons.
    Private Sub EditCurve(ByVal tn As TreeNode, ByVal sButton As String, Optional ByVal intDeleteRow As Integer = -1)
        WhileModal(Sub() DoubleClickNode(tn), _
                   Function(frm As Form)
                       Dim frmEdit As frmEditArray = TryCast(frm, frmEditArray)
                       If frmEdit Is Nothing Then Return False
                       If intDeleteRow >= 0 Then
                           frmEdit.DataGridView1.ClearSelection()
                           frmEdit.DataGridView1.Rows(intDeleteRow).Selected = True
                           frmEdit.deleteRowButton.PerformClick()
                       End If
                       frmEdit.Controls.Find(sButton, True)(0).Select()
                       CType(frmEdit.Controls.Find(sButton, True)(0), Button).PerformClick()
                       Return True
                   End Function)
    End Sub

    <Fact()> _
    Public Sub OkStoresThePairsSortedDescending()
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k"), "OK_Button")
        Assert.Equal(3, gcInput.numEvsK)
        Assert.Equal(New Double() {1.2, 1.0, 0.8}, New Double() {gcInput.eb(1), gcInput.eb(2), gcInput.eb(3)})
        Assert.Equal(New Double() {12, 10, 8}, New Double() {gcInput.kb(1), gcInput.kb(2), gcInput.kb(3)})
        Dim tnCurve As TreeNode = mfrmMain.TreeView1.Nodes("e_versus_k")
        Assert.Equal("1.200000  12.000000", tnCurve.Nodes(0).Text)
        Assert.Equal("0.800000  8.000000", tnCurve.Nodes(2).Text)
    End Sub

    <Fact()> _
    Public Sub DeleteRowOnASecondOpeningFromAPairNode()
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k"), "OK_Button")
        ' The new-entry row, last in the grid, is never deleted.
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k").Nodes(0), "OK_Button", 3)
        Assert.Equal(3, gcInput.numEvsK)
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k").Nodes(0), "OK_Button", 1)
        Assert.Equal(2, gcInput.numEvsK)
        Assert.Equal(New Double() {1.2, 0.8}, New Double() {gcInput.eb(1), gcInput.eb(2)})
        Assert.Equal(2, mfrmMain.TreeView1.Nodes("e_versus_k").Nodes.Count)
    End Sub

    <Fact()> _
    Public Sub CancelKeepsNothing()
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k"), "Cancel_Button", 0)
        Assert.Equal(3, gcInput.numEvsK)
        Assert.Equal(New Double() {0.8, 1.2, 1.0}, New Double() {gcInput.eb(1), gcInput.eb(2), gcInput.eb(3)})
    End Sub
End Class
