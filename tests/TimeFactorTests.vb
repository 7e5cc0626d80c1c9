Public Class TimeFactorTests
    Private mfrmMain As frmMain = StartMain()

    ' Each test starts with no saved inputs and dimensionless time.
    Public Sub New()
        Try
            DeleteSetting(gsTitleAttr.Title, "TimeFactor")
        Catch
        End Try
        gsChartTimeUnits = "none"
    End Sub

    ' Opens the time factor from the menu; stepFill sees the dialog, then OK is clicked. Returns
    ' the factor shown as the dialog opened and as OK was clicked.
    Private Function OpenTimeFactor(ByVal stepFill As Action(Of frmTimeFactor)) As String()
        Dim sShown(1) As String
        WhileModal(Sub() mfrmMain.TimeFactorToolStripMenuItem.PerformClick(), _
                   Function(frm As Form)
                       Dim frmTF As frmTimeFactor = TryCast(frm, frmTimeFactor)
                       If frmTF Is Nothing Then Return False
                       sShown(0) = frmTF.tbTimeFactor.Text
                       stepFill(frmTF)
                       sShown(1) = frmTF.tbTimeFactor.Text
                       frmTF.OK_Button.PerformClick()
                       Return True
                   End Function)
        Return sShown
    End Function

    Private Shared Sub Fill(ByVal frmTF As frmTimeFactor, ByVal sThickness As String, ByVal sThicknessUnits As String, _
                            ByVal sPermeability As String, ByVal sPermeabilityUnits As String, ByVal sUnits As String)
        ' The units are picked last, as a user may do, so that the factor must follow the picks.
        frmTF.rbDimensionedTime.Checked = True
        frmTF.tbThickness.Text = sThickness
        frmTF.tbPermeability.Text = sPermeability
        frmTF.cbThicknessUnits.SelectedItem = sThicknessUnits
        frmTF.cbPermeabilityUnits.SelectedItem = sPermeabilityUnits
        frmTF.cbTimeFactorUnits.SelectedItem = sUnits
    End Sub

    <Fact()> _
    Public Sub OkSetsTheFactorAndTheNextOpeningShowsTheSavedInputs()
        Assert.Equal("9.66E-01", OpenTimeFactor(Sub(frmTF) Fill(frmTF, "10", "ft", "1e-5", "cm/sec", "years"))(1))
        Assert.Equal("years", gsChartTimeUnits)
        Assert.Equal(0.966, gdblTimeFactor, 3)
        Assert.Equal("10", GetSetting(gsTitleAttr.Title, "TimeFactor", "Thickness", ""))
        Dim bDimensioned As Boolean
        Dim sShown() As String = OpenTimeFactor(Sub(frmTF) bDimensioned = frmTF.rbDimensionedTime.Checked)
        Assert.Equal("9.66E-01", sShown(0))
        Assert.True(bDimensioned)
        OpenTimeFactor(Sub(frmTF) frmTF.rbDimensionlessTime.Checked = True)
        Assert.Equal("none", gsChartTimeUnits)
        Assert.Equal(1, gdblTimeFactor)
    End Sub

    <Fact()> _
    Public Sub MetreUnitsAndAnEntryThatIsNotANumber()
        Dim sShown() As String = OpenTimeFactor(Sub(frmTF)
                                                    Fill(frmTF, "1", "m", "1e-6", "m/sec", "days")
                                                    frmTF.tbPermeability.Text = "abc"
                                                End Sub)
        ' 1 m / 1e-6 m/sec = 1e6 s, shown still after the entry that is not a number.
        Assert.Equal("1.16E+01", sShown(1))
        ' OK can compute no factor from it, so it falls back to dimensionless time.
        Assert.Equal("none", gsChartTimeUnits)
        Assert.Equal(1, gdblTimeFactor)
    End Sub

    <Fact()> _
    Public Sub AboutShowsTheVersionAndSwapsTheLogo()
        Dim sTitle As String = ""
        Dim bSwapped As Boolean
        ' Opened twice, as a second opening must show the version once too.
        For intI As Integer = 1 To 2
            WhileModal(Sub() mfrmMain.AboutToolStripMenuItem.PerformClick(), _
                       Function(frm As Form)
                           Dim frmA As frmAbout = TryCast(frm, frmAbout)
                           If frmA Is Nothing Then Return False
                           sTitle = frmA.Text
                           GetType(Control).GetMethod("OnMouseHover", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                               .Invoke(frmA.PictureHHS, New Object() {EventArgs.Empty})
                           bSwapped = frmA.PictureHHSwith.Visible And Not frmA.PictureHHS.Visible
                           frmA.cmdClose.PerformClick()
                           Return True
                       End Function)
            Assert.Equal("CS2 .NET v" & Application.ProductVersion, sTitle)
            Assert.True(bSwapped)
        Next
    End Sub
End Class
