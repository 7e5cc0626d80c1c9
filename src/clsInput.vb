' Holds one set of input values: a title, scalar parameters, two drainage flags, three pairs of
' parallel 1-based arrays with their row counts, and two appendable value lists with their own
' counters. None of the arrays is created here, so callers must assign them through the properties
' before PopulateTV, the Add methods or delete run. PopulateTV reads each array pair up to its
' count and rebuilds three keyed nodes in the main form's tree view. AddEvsHatT, AddEvsHatU and
' delete change the two lists in place, and the constructor starts both list counters at zero.
Imports System.Windows.Forms

Public Class clsInput


    Private sTitle As String
    ''' <summary>
    ''' Row count for the e0 and l arrays, as PopulateTV reads them.
    ''' </summary>
    Private intNumHvsE As Integer
    ''' <summary>
    ''' Row count for the eh and Esh arrays.
    ''' </summary>
    Private intNumEvsP As Integer
    ''' <summary>
    ''' Row count for the eb and kb arrays.
    ''' </summary>
    Private intNumEvsK As Integer
    Private intNumLayers As Integer
    ''' <summary>
    ''' The paired arrays are read from index 1 up to their row count, so the code here never reads
    ''' index 0.
    ''' </summary>
    Private aEH As Array
    Private aESH As Array
    Private aEB As Array
    Private aKB As Array
    Private aL As Array
    Private aE0 As Array
    Private dblQ0 As Double
    Private dblDq As Double
    Private dblGs As Double
    Private dblHtop As Double
    Private dblHbottom As Double
    ''' <summary>
    ''' Changed only through FlagModified; the constructor sets it to False.
    ''' </summary>
    Private bDataModified As Boolean
    Private bTopDrained As Boolean
    Private bBottomDrained As Boolean
    Private dblTFinal As Double
    Private dblUavgFinal As Double
    Private intKountOutput As Integer
    ''' <summary>
    ''' AddEvsHatU fills this list from index 1 onward, and intNumEvsHatU holds the last filled
    ''' index; the T list and intNumEvsHatT work the same way.
    ''' </summary>
    Private aUListEvsH As Array
    Private aTListEvsH As Array
    Private intNumEvsHatU As Integer
    Private intNumEvsHatT As Integer

    Public Property eh() As Array
        Get
            Return aEH
        End Get
        Set(ByVal Value As Array)
            aEH = Value
        End Set
    End Property
    Public Property Esh() As Array
        Get
            Return aESH
        End Get
        Set(ByVal Value As Array)
            aESH = Value
        End Set
    End Property
    Public Property eb() As Array
        Get
            Return aEB
        End Get
        Set(ByVal Value As Array)
            aEB = Value
        End Set
    End Property
    Public Property kb() As Array
        Get
            Return aKB
        End Get
        Set(ByVal Value As Array)
            aKB = Value
        End Set
    End Property
    Public Property l() As Array
        Get
            Return aL
        End Get
        Set(ByVal Value As Array)
            aL = Value
        End Set
    End Property
    Public Property e0() As Array
        Get
            Return aE0
        End Get
        Set(ByVal Value As Array)
            aE0 = Value
        End Set
    End Property
    Public Property UListEvsH() As Array
        Get
            Return aUListEvsH
        End Get
        Set(ByVal Value As Array)
            aUListEvsH = Value
        End Set
    End Property
    Public Property TListEvsH() As Array
        Get
            Return aTListEvsH
        End Get
        Set(ByVal Value As Array)
            aTListEvsH = Value
        End Set
    End Property

    Public Property Title() As String
        Get
            Return sTitle
        End Get
        Set(ByVal Value As String)
            sTitle = Value
        End Set
    End Property
    Public Property numEvsK() As Integer
        Get
            Return intNumEvsK
        End Get
        Set(ByVal Value As Integer)
            intNumEvsK = Value
        End Set
    End Property
    Public Property numHvsE() As Integer
        Get
            Return intNumHvsE
        End Get
        Set(ByVal Value As Integer)
            intNumHvsE = Value
        End Set
    End Property
    Public Property numEvsP() As Integer
        Get
            Return intNumEvsP
        End Get
        Set(ByVal Value As Integer)
            intNumEvsP = Value
        End Set
    End Property
    Public Property NumEvsHatU() As Integer
        Get
            Return intNumEvsHatU
        End Get
        Set(ByVal Value As Integer)
            intNumEvsHatU = Value
        End Set
    End Property
    Public Property NumEvsHatT() As Integer
        Get
            Return intNumEvsHatT
        End Get
        Set(ByVal Value As Integer)
            intNumEvsHatT = Value
        End Set
    End Property
    Public Property NumLayers() As Integer
        Get
            Return intNumLayers
        End Get
        Set(ByVal Value As Integer)
            intNumLayers = Value
        End Set
    End Property
    Public Property q0() As Double
        Get
            Return dblQ0
        End Get
        Set(ByVal Value As Double)
            dblQ0 = Value
        End Set
    End Property
    Public Property dq() As Double
        Get
            Return dblDq
        End Get
        Set(ByVal Value As Double)
            dblDq = Value
        End Set
    End Property
    Public Property Gs() As Double
        Get
            Return dblGs
        End Get
        Set(ByVal Value As Double)
            dblGs = Value
        End Set
    End Property
    Public Property Htop() As Double
        Get
            Return dblHtop
        End Get
        Set(ByVal Value As Double)
            dblHtop = Value
        End Set
    End Property
    Public Property Hbottom() As Double
        Get
            Return dblHbottom
        End Get
        Set(ByVal Value As Double)
            dblHbottom = Value
        End Set
    End Property
    Public Property TopDrained() As Boolean
        Get
            Return bTopDrained
        End Get
        Set(ByVal Value As Boolean)
            bTopDrained = Value
        End Set
    End Property
    Public Property BottomDrained() As Boolean
        Get
            Return bBottomDrained
        End Get
        Set(ByVal Value As Boolean)
            bBottomDrained = Value
        End Set
    End Property
    Public Property tfinal() As Double
        Get
            Return dblTFinal
        End Get
        Set(ByVal Value As Double)
            dblTFinal = Value
        End Set
    End Property
    Public Property UavgFinal() As Double
        Get
            Return dblUavgFinal
        End Get
        Set(ByVal Value As Double)
            dblUavgFinal = Value
        End Set
    End Property
    Public Property KountOutput() As Integer
        Get
            Return intKountOutput
        End Get
        Set(ByVal Value As Integer)
            intKountOutput = Value
        End Set
    End Property
    ''' <summary>
    ''' Each of the three sections selects its parent node by key, clears that node's children and
    ''' adds one child per row, so calling this again replaces the rows rather than duplicating
    ''' them. All three keys must exist in frmMain.TreeView1. The method leaves the h_versus_e node
    ''' selected.
    ''' </summary>
    Public Sub PopulateTV()
        Dim intI As Integer
        'Populate Tree View ePvsp
        frmMain.TreeView1.SelectedNode = frmMain.TreeView1.Nodes("e_versus_p")
        frmMain.TreeView1.SelectedNode.Nodes.Clear()
        ' Pairs eh with Esh, counted by numEvsP. Each row shows both values to six decimals in the
        ' current culture, e.g. 0.5 and 12 give "0.500000  12.000000".
        For intI = 1 To numEvsP
            frmMain.TreeView1.SelectedNode.Nodes.Add(New TreeNode(Format(aEH(intI), "0.000000") & "  " & Format(aESH(intI), "0.000000")))
        Next
        'Populate Tree View evsk
        frmMain.TreeView1.SelectedNode = frmMain.TreeView1.Nodes("e_versus_k")
        frmMain.TreeView1.SelectedNode.Nodes.Clear()
        ' Pairs eb with kb, counted by numEvsK.
        For intI = 1 To numEvsK
            frmMain.TreeView1.SelectedNode.Nodes.Add(New TreeNode(Format(aEB(intI), "0.000000") & "  " & Format(aKB(intI), "0.000000")))
        Next
        'Populate Tree View hvse
        frmMain.TreeView1.SelectedNode = frmMain.TreeView1.Nodes("h_versus_e")
        frmMain.TreeView1.SelectedNode.Nodes.Clear()
        ' Pairs e0 with l, counted by numHvsE.
        For intI = 1 To numHvsE
            frmMain.TreeView1.SelectedNode.Nodes.Add(New TreeNode(Format(aE0(intI), "0.000000") & "  " & Format(aL(intI), "0.000000")))
        Next
        ' Refreshes the tree and then the form so the rebuilt rows show straight away.
        frmMain.TreeView1.Refresh()
        frmMain.Refresh()
    End Sub
    ''' <summary>
    ''' The counter is incremented before the store, so the first value goes to index 1. With a
    ''' count of 3, the next value lands at index 4, and the array assigned through TListEvsH must
    ''' already have room for it.
    ''' </summary>
    Public Sub AddEvsHatT(ByVal dblT As Double)
        intNumEvsHatT = intNumEvsHatT + 1
        aTListEvsH(intNumEvsHatT) = dblT
    End Sub
    ''' <summary>
    ''' Works like AddEvsHatT but uses the U list and its counter.
    ''' </summary>
    Public Sub AddEvsHatU(ByVal dblU As Double)
        intNumEvsHatU = intNumEvsHatU + 1
        aUListEvsH(intNumEvsHatU) = dblU
    End Sub
    ''' <summary>
    ''' Both counters start at 0 so the first Add call writes index 1. The arrays stay unassigned
    ''' until they are set through their properties.
    ''' </summary>
    Public Sub New()
        sTitle = "No Title Yet"
        bDataModified = False
        intKountOutput = 1
        intNumEvsHatU = 0
        intNumEvsHatT = 0
    End Sub
    ''' <summary>
    ''' Uses the T list only when UorT is exactly "T", and the U list for any other string. Entries
    ''' after intElement move down one place and overwrite it: with 4 entries and intElement 2,
    ''' entries 3 and 4 move to positions 2 and 3. When intElement is at or past the last filled
    ''' index, nothing moves.
    ''' </summary>
    Public Sub delete(ByVal UorT As String, ByVal intElement As Integer)
        Dim intI As Integer
        If UorT = "T" Then
            If intElement < intNumEvsHatT Then
                For intI = intElement To intNumEvsHatT - 1
                    aTListEvsH(intI) = aTListEvsH(intI + 1)
                Next
            End If
        Else
            If intElement < intNumEvsHatU Then
                For intI = intElement To intNumEvsHatU - 1
                    aUListEvsH(intI) = aUListEvsH(intI + 1)
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Nothing in this class sets the flag to True, so its value reflects only what callers assign
    ''' after construction.
    ''' </summary>
    Public Property FlagModified() As Boolean
        Get
            Return bDataModified
        End Get
        Set(ByVal Value As Boolean)
            bDataModified = Value
        End Set
    End Property
End Class
