''' <summary>
''' Checks that a started main window shows the three curve roots and that PopulateTV lists each
''' stored pair under its curve.
''' </summary>
Public Class StartTests
    <Fact()> _
    Public Sub MainWindowShowsTheCurvesAndTheirPairs()
        Dim frm As frmMain = StartMain()
        Assert.NotNull(gcInput)
        Assert.True(frm.TreeView1.Nodes.ContainsKey("e_versus_p"))
        Assert.True(frm.TreeView1.Nodes.ContainsKey("e_versus_k"))
        Assert.True(frm.TreeView1.Nodes.ContainsKey("h_versus_e"))
        gcInput.eh(1) = 0.5
        gcInput.Esh(1) = 12
        gcInput.eh(2) = 0.25
        gcInput.Esh(2) = 20
        gcInput.numEvsP = 2
        gcInput.PopulateTV()
        Dim tnCurve As TreeNode = frm.TreeView1.Nodes("e_versus_p")
        Assert.Equal(2, tnCurve.Nodes.Count)
        ' Each pair shows as two values, six decimals each, two spaces apart.
        Assert.Equal("0.500000  12.000000", tnCurve.Nodes(0).Text)
        Assert.Equal("0.250000  20.000000", tnCurve.Nodes(1).Text)
    End Sub
End Class
