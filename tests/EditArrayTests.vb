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
        WhileModal(Sub() DoubleClickNode(tn), Edit(sButton, intDeleteRow))
    End Sub

    ' A step that types the values aTyped (x, y, x, y, ...) into the new-entry row's cells, the
    ' last one left unconfirmed, or deletes a row, then clicks one of the dialog's buttons.
    Private Function Edit(ByVal sButton As String, Optional ByVal intDeleteRow As Integer = -1, Optional ByVal aTyped() As String = Nothing) As Func(Of Form, Boolean)
        Return Function(frm As Form)
                       Dim frmEdit As frmEditArray = TryCast(frm, frmEditArray)
                       If frmEdit Is Nothing Then Return False
                       Dim intRow As Integer = frmEdit.DataGridView1.NewRowIndex
                       For intI As Integer = 0 To If(aTyped Is Nothing, -1, aTyped.Length - 1)
                           ' A click in a cell opens its editor (EditOnEnter); the grid has no
                           ' focus here, so the edit is begun as the click would.
                           frmEdit.DataGridView1.CurrentCell = frmEdit.DataGridView1.Rows(intRow + intI \ 2).Cells(intI Mod 2)
                           frmEdit.DataGridView1.BeginEdit(True)
                           frmEdit.DataGridView1.EditingControl.Text = aTyped(intI)
                       Next
                       If intDeleteRow >= 0 Then
                           frmEdit.DataGridView1.ClearSelection()
                           frmEdit.DataGridView1.Rows(intDeleteRow).Selected = True
                           frmEdit.deleteRowButton.PerformClick()
                       End If
                       frmEdit.Controls.Find(sButton, True)(0).Select()
                       CType(frmEdit.Controls.Find(sButton, True)(0), Button).PerformClick()
                       Return True
                   End Function
    End Function

    <Fact()> _
    Public Sub OkStoresThePairsSortedDescending()
        ' Every digit is kept, not only those a Single holds.
        gcInput.kb(2) = 12.3456789
        EditCurve(mfrmMain.TreeView1.Nodes("e_versus_k"), "OK_Button")
        Assert.Equal(3, gcInput.numEvsK)
        Assert.Equal(New Double() {1.2, 1.0, 0.8}, New Double() {gcInput.eb(1), gcInput.eb(2), gcInput.eb(3)})
        Assert.Equal(New Double() {12.3456789, 10, 8}, New Double() {gcInput.kb(1), gcInput.kb(2), gcInput.kb(3)})
        Dim tnCurve As TreeNode = mfrmMain.TreeView1.Nodes("e_versus_k")
        Assert.Equal("1.200000  12.345679", tnCurve.Nodes(0).Text)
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

    <Fact()> _
    Public Sub PairsTypedIntoAnEmptyCurveAreStoredSortedDescending()
        WhileModal(Sub() DoubleClickNode(mfrmMain.TreeView1.Nodes("e_versus_p")), _
                   Edit("OK_Button", -1, New String() {"0.8", "8", "1.2", "12", "1.0", "10"}))
        Assert.Equal(3, gcInput.numEvsP)
        Assert.Equal(New Double() {1.2, 1.0, 0.8}, New Double() {gcInput.eh(1), gcInput.eh(2), gcInput.eh(3)})
        Assert.Equal(New Double() {12, 10, 8}, New Double() {gcInput.Esh(1), gcInput.Esh(2), gcInput.Esh(3)})
        Assert.Equal("1.200000  12.000000", mfrmMain.TreeView1.Nodes("e_versus_p").Nodes(0).Text)
    End Sub

    <Fact()> _
    Public Sub AnEThatIsNotANumberOrAnEmptyKIsRefusedAndNothingIsStored()
        Assert.True(StaysOpenAfterMessage(Sub() DoubleClickNode(mfrmMain.TreeView1.Nodes("e_versus_k")), _
                                          Edit("OK_Button", -1, New String() {"abc", "5"})))
        Assert.True(StaysOpenAfterMessage(Sub() DoubleClickNode(mfrmMain.TreeView1.Nodes("e_versus_k")), _
                                          Edit("OK_Button", -1, New String() {"5"})))
        Assert.Equal(3, gcInput.numEvsK)
        Assert.Equal(New Double() {0.8, 1.2, 1.0}, New Double() {gcInput.eb(1), gcInput.eb(2), gcInput.eb(3)})
        Assert.Equal(New Double() {8, 12, 10}, New Double() {gcInput.kb(1), gcInput.kb(2), gcInput.kb(3)})
    End Sub
End Class
