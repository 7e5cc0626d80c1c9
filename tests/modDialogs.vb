''' <summary>
''' Starts the main window as the program does, and answers the dialogs it opens.
''' </summary>
Module modDialogs
    ''' <summary>
    ''' A new main window, shown so that its Load runs, as the program's start does.
    ''' </summary>
    Public Function StartMain() As frmMain
        CS2.NET.My.MyProject.Forms.frmMain = Nothing
        Dim frm As frmMain = CS2.NET.My.MyProject.Forms.frmMain
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Double-clicks a node of the main window's tree, as TreeView raises it.
    ''' </summary>
    Public Sub DoubleClickNode(ByVal tn As TreeNode)
        GetType(TreeView).GetMethod("OnNodeMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(tn.TreeView, New Object() {New TreeNodeMouseClickEventArgs(tn, MouseButtons.Left, 2, 0, 0)})
    End Sub

    ''' <summary>
    ''' Presses a key in a control, as its KeyPress handlers see it.
    ''' </summary>
    Public Sub PressKey(ByVal ctl As Control, ByVal chKey As Char)
        GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(ctl, New Object() {New KeyPressEventArgs(chKey)})
    End Sub

    ''' <summary>
    ''' Calls subOpen, which opens a modal dialog, and while it runs gives each step in turn the
    ''' form in front. A step returns False when that form is not yet the one it wants.
    ''' </summary>
    Public Sub WhileModal(ByVal subOpen As Action, ByVal ParamArray aSteps() As Func(Of Form, Boolean))
        Dim intNext As Integer = 0
        Dim intTicks As Integer = 0
        Dim bPosted As Boolean = False
        Using tmr As New Timer()
            tmr.Interval = 50
            AddHandler tmr.Tick, Sub()
                                     intTicks += 1
                                     ' The form in front: the last one opened that is still shown.
                                     Dim frm As Form = Nothing
                                     For Each frmOpen As Form In Application.OpenForms
                                         If frmOpen.Visible Then frm = frmOpen
                                     Next
                                     If intTicks > 200 Then
                                         ' A dialog that the steps never close would hang the run.
                                         If Not TypeOf frm Is frmMain Then frm.Close()
                                     ElseIf intNext < aSteps.Length And Not bPosted Then
                                         ' Posted, not run here: a step that opens a message box
                                         ' blocks, and Mono fires no tick while one is running.
                                         bPosted = True
                                         frm.BeginInvoke(New MethodInvoker(Sub()
                                                                               bPosted = False
                                                                               Dim intStep As Integer = intNext
                                                                               intNext += 1
                                                                               If Not aSteps(intStep)(frm) Then intNext = intStep
                                                                           End Sub))
                                     End If
                                 End Sub
            tmr.Start()
            subOpen()
        End Using
        Assert.Equal(aSteps.Length, intNext)
    End Sub

    ''' <summary>
    ''' Opens a dialog with subOpen, where stepRefused makes an entry that a message box refuses;
    ''' closes the message box, then cancels the dialog. Returns whether the dialog was still open.
    ''' </summary>
    Public Function StaysOpenAfterMessage(ByVal subOpen As Action, ByVal stepRefused As Func(Of Form, Boolean)) As Boolean
        Dim frmDialog As Form = Nothing
        Dim bStillOpen As Boolean = False
        Dim frmMessage As Form = Nothing
        WhileModal(subOpen, _
                   Function(frm As Form)
                       frmDialog = frm
                       Return stepRefused(frm)
                   End Function, _
                   Function(frm As Form)
                       ' The message box in front of the dialog.
                       If frm Is frmDialog Or TypeOf frm Is frmMain Then Return False
                       frmMessage = frm
                       frm.Close()
                       Return True
                   End Function, _
                   Function(frm As Form)
                       If frm IsNot frmDialog Then Return False
                       bStillOpen = frm.Visible
                       CType(frm.Controls.Find("Cancel_Button", True)(0), Button).PerformClick()
                       Return True
                   End Function)
        ' Disposed here, not by Mono's finalizer at exit, which fails once GDI+ is shut down.
        frmMessage.Dispose()
        Return bStillOpen
    End Function
End Module
