Public Class frmMain
    ' Slots in each input array. The arrays are used from slot 1, and frmEditArray's OK writes its
    ' new-entry row one slot past the count, so a curve holds at most mintArraySize - 1 pairs.
    Private Const mintArraySize As Integer = 100

    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' clsInput leaves its arrays unassigned, so each gets its fixed capacity here.
        gcInput = New clsInput
        gcInput.eh = New Double(mintArraySize) {}
        gcInput.Esh = New Double(mintArraySize) {}
        gcInput.eb = New Double(mintArraySize) {}
        gcInput.kb = New Double(mintArraySize) {}
        gcInput.e0 = New Double(mintArraySize) {}
        gcInput.l = New Double(mintArraySize) {}
        gcInput.UListEvsH = New Double(mintArraySize) {}
        gcInput.TListEvsH = New Double(mintArraySize) {}
        gcInput.PopulateTV()
    End Sub

    Private Sub TreeView1_NodeMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseDoubleClick
        ' A pair node opens the curve of the root node above it.
        Dim tnRoot As TreeNode = e.Node
        If tnRoot.Parent IsNot Nothing Then tnRoot = tnRoot.Parent
        gsNodeName = tnRoot.Name
        ' A new dialog each time: under Mono a reopened grid keeps a current cell that no longer exists.
        Using frmEdit As New frmEditArray
            frmEdit.ShowDialog()
        End Using
    End Sub
End Class
