''' <summary>
''' Drives the snapshot request dialogs through frmMain's menu and tree, then checks both the
''' request lists in gcInput and the nodes that PopulateSnapShots lists under EvsHatT and EvsHatU.
''' Enter, AddRequest and DeleteRequest build the steps that WhileModal runs while a dialog is
''' modal. Each instance starts a new main window, whose Load creates a new gcInput, so each test
''' begins with no requests.
''' </summary>
Public Class SnapShotTests
    Private mfrmMain As frmMain = StartMain()

    ' A step that types sText into the dialog's request box and presses Enter.
    Private Function Enter(ByVal sText As String, Optional ByVal bIsT As Boolean = True) As Func(Of Form, Boolean)
        Return Function(frm As Form)
                   ' Returns False until a request dialog is in front, so WhileModal offers the
                   ' step again on a later tick.
                   If Not (TypeOf frm Is frmAddSnapShot Or TypeOf frm Is frmEditSnapShot) Then Return False
                   Dim txt As TextBox = CType(frm.Controls.Find("txtSnapShotRequest", True)(0), TextBox)
                   ' Only frmAddSnapShot has the T and U buttons, and both are set so the choice
                   ' never rests on their defaults.
                   If TypeOf frm Is frmAddSnapShot Then CType(frm, frmAddSnapShot).RadioButtonT.Checked = bIsT
                   If TypeOf frm Is frmAddSnapShot Then CType(frm, frmAddSnapShot).RadioButtonU.Checked = Not bIsT
                   txt.Text = sText
                   PressKey(txt, "0"c)
                   ' ChrW(13) is the character a KeyPress handler sees for the Enter key.
                   PressKey(txt, ChrW(13))
                   Return True
               End Function
    End Function

    Private Sub AddRequest(ByVal sText As String, ByVal bIsT As Boolean)
        WhileModal(Sub() mfrmMain.AddSnapShotToolStripMenuItem.PerformClick(), Enter(sText, bIsT))
    End Sub

    Private Sub DeleteRequest(ByVal tn As TreeNode)
        WhileModal(Sub() DoubleClickNode(tn), _
                   Function(frm As Form)
                       If Not TypeOf frm Is frmEditSnapShot Then Return False
                       CType(frm, frmEditSnapShot).Delete_Button.PerformClick()
                       Return True
                   End Function)
    End Sub

    Private Function Requests(ByVal sKey As String) As String
        Dim sList As String = ""
        For Each tn As TreeNode In mfrmMain.TreeView1.Nodes(sKey).Nodes
            sList &= tn.Text & " "
        Next
        ' Trim drops the trailing space, and a root with no requests gives an empty string.
        Return sList.Trim()
    End Function

    <Fact()> _
    Public Sub RequestsAreAddedChangedAndDeleted()
        AddRequest("0.1", True)
        AddRequest("0.5", True)
        AddRequest("50", False)
        Assert.Equal("0.1 0.5", Requests("EvsHatT"))
        Assert.Equal("50", Requests("EvsHatU"))
        Dim sMessage As String = ""
        ' EditSnapShot gets Index + 1 = 2, so its message names the second T request, 0.5.
        WhileModal(Sub() DoubleClickNode(mfrmMain.TreeView1.Nodes("EvsHatT").Nodes(1)), _
                   Function(frm As Form)
                       If Not TypeOf frm Is frmEditSnapShot Then Return False
                       sMessage = CType(frm, frmEditSnapShot).TextBoxLabel.Text
                       Return Enter("0.7")(frm)
                   End Function)
        Assert.Contains("0.5", sMessage)
        ' The T list is now 0.1 then 0.7, so deleting the first leaves 0.7 in slot 1.
        DeleteRequest(mfrmMain.TreeView1.Nodes("EvsHatT").Nodes(0))
        Assert.Equal(1, gcInput.NumEvsHatT)
        Assert.Equal(0.7, gcInput.TListEvsH(1))
        Assert.Equal("0.7", Requests("EvsHatT"))
        Assert.Equal("50", Requests("EvsHatU"))
    End Sub

    <Fact()> _
    Public Sub DeletingAUListRequestInTheMiddleMovesTheLaterOnesDown()
        AddRequest("10", False)
        AddRequest("20", False)
        AddRequest("30", False)
        ' Deleting 20 moves 30 down to slot 2, and EditSnapShot lowers the U count to 2.
        DeleteRequest(mfrmMain.TreeView1.Nodes("EvsHatU").Nodes(1))
        Assert.Equal(2, gcInput.NumEvsHatU)
        Assert.Equal("10 30", Requests("EvsHatU"))
        Assert.Equal(0, gcInput.NumEvsHatT)
    End Sub

    <Fact()> _
    Public Sub AnEntryThatIsNotANumberIsRefusedAndTheDialogStaysOpen()
        Assert.True(StaysOpenAfterMessage(Sub() mfrmMain.AddSnapShotToolStripMenuItem.PerformClick(), Enter("abc")))
        ' A zero sum means neither list gained a request.
        Assert.Equal(0, gcInput.NumEvsHatT + gcInput.NumEvsHatU)
        Assert.Equal("", Requests("EvsHatT"))
    End Sub
End Class
