Public Class frmMain
    ' Slots in each input array. The arrays are used from slot 1, so a curve holds at most
    ' mintArraySize pairs.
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
        If tnRoot.Name = "EvsHatT" Or tnRoot.Name = "EvsHatU" Then
            ' A listed request is changed or deleted; its root node alone opens nothing.
            If e.Node.Parent IsNot Nothing Then EditSnapShot(Mid(tnRoot.Name, 7), e.Node.Index + 1)
            Exit Sub
        End If
        gsNodeName = tnRoot.Name
        ' A new dialog each time: under Mono a reopened grid keeps a current cell that no longer exists.
        Using frmEdit As New frmEditArray
            frmEdit.ShowDialog()
        End Using
    End Sub

    Private Sub AddSnapShotToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddSnapShotToolStripMenuItem.Click
        If frmAddSnapShot.ShowDialog() = Windows.Forms.DialogResult.OK Then
            If gbAddSnapShotIsT Then
                gcInput.AddEvsHatT(gdblAddSnapShot)
            Else
                gcInput.AddEvsHatU(gdblAddSnapShot)
            End If
            PopulateSnapShots()
        End If
    End Sub

    ''' <summary>
    ''' Changes request intElement of the T or U list, or deletes it when frmEditSnapShot answers
    ''' -99.9.
    ''' </summary>
    Private Sub EditSnapShot(ByVal sUorT As String, ByVal intElement As Integer)
        Dim aList As Array = IIf(sUorT = "T", gcInput.TListEvsH, gcInput.UListEvsH)
        gsMessage = sUorT & " = " & aList(intElement) & " to be replaced or deleted"
        If frmEditSnapShot.ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        If gdblAddSnapShot = -99.9 Then
            ' delete moves the later requests down but leaves the count to its caller.
            gcInput.delete(sUorT, intElement)
            If sUorT = "T" Then gcInput.NumEvsHatT -= 1 Else gcInput.NumEvsHatU -= 1
        Else
            aList(intElement) = gdblAddSnapShot
        End If
        PopulateSnapShots()
    End Sub

    ''' <summary>
    ''' Lists the T and U requests under their root nodes; PopulateTV leaves these nodes alone.
    ''' </summary>
    Private Sub PopulateSnapShots()
        Dim intI As Integer
        TreeView1.Nodes("EvsHatT").Nodes.Clear()
        For intI = 1 To gcInput.NumEvsHatT
            TreeView1.Nodes("EvsHatT").Nodes.Add(CStr(gcInput.TListEvsH(intI)))
        Next
        TreeView1.Nodes("EvsHatU").Nodes.Clear()
        For intI = 1 To gcInput.NumEvsHatU
            TreeView1.Nodes("EvsHatU").Nodes.Add(CStr(gcInput.UListEvsH(intI)))
        Next
        TreeView1.ExpandAll()
    End Sub

    Private Sub TimeFactorToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimeFactorToolStripMenuItem.Click
        frmTimeFactor.ShowDialog()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' A new dialog each time, as its Load adds the version to the title it was given.
        Using frmShown As New frmAbout
            frmShown.ShowDialog()
        End Using
    End Sub
End Class
