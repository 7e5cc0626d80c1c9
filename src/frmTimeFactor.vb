' A dialog that lets the user choose between dimensionless chart time and a time factor worked out
' from a layer thickness and a permeability, and hands that choice to the rest of the program
' through the shared gsChartTimeUnits and gdblTimeFactor. On load it restores the last inputs from
' saved settings keyed by the application title and computes the factor. Each edit to an input or
' unit box reruns CalcTimeFactor, which writes mdblTimeFactor and shows it in scientific format.
' OK saves the valid inputs and commits either the factor or "none" with a factor of 1; Cancel
' leaves the shared values as they were.
Option Strict On
Option Explicit On

Public Class frmTimeFactor
    Private msTimeFactorUnits As String
    Private msThickness As String
    Private msThicknessUnits As String
    Private msPermeability As String
    Private msPermeabilityUnits As String
    ''' <summary>
    ''' Holds the result of the last CalcTimeFactor call that returned True; the load handler resets
    ''' it to 1 when the restored inputs do not give a result.
    ''' </summary>
    Private mdblTimeFactor As Double

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Each setting is saved only when it is numeric or non-empty, so a blank or bad box keeps
        ' the value stored earlier.
        If IsNumeric(tbThickness.Text) Then _
 SaveSetting(gsTitleAttr.Title, "TimeFactor", "Thickness", tbThickness.Text)

        If IsNumeric(tbPermeability.Text) Then _
 SaveSetting(gsTitleAttr.Title, "TimeFactor", "Permeability", tbPermeability.Text)

        If Len(cbThicknessUnits.Text) > 0 Then SaveSetting(gsTitleAttr.Title, "TimeFactor", "ThicknessUnits", cbThicknessUnits.Text)

        If Len(cbPermeabilityUnits.Text) > 0 Then SaveSetting(gsTitleAttr.Title, "TimeFactor", "PermeabilityUnits", cbPermeabilityUnits.Text)

        If Len(cbTimeFactorUnits.Text) > 0 Then SaveSetting(gsTitleAttr.Title, "TimeFactor", "TimeFactorUnits", cbTimeFactorUnits.Text)

        ' The factor is committed only when dimensioned time is selected and every input is valid;
        ' otherwise the chart falls back to unitless time with a factor of 1.
        If GroupBox1.Enabled And CalcTimeFactor() Then
            gsChartTimeUnits = cbTimeFactorUnits.Text
            gdblTimeFactor = mdblTimeFactor
        Else
            gsChartTimeUnits = "none"
            gdblTimeFactor = 1
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub rbDimensionedTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimensionedTime.CheckedChanged
        GroupBox1.Enabled = True
    End Sub

    Private Sub rbDimensionlessTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDimensionlessTime.CheckedChanged
        GroupBox1.Enabled = False
    End Sub
    Private Function CalcTimeFactor() As Boolean
        ' Returns False and leaves mdblTimeFactor unchanged if the form is hidden or any input is
        ' missing or not numeric.
        CalcTimeFactor = False
        If Me.Visible = False Then Exit Function

        Dim thickness As Double
        Dim permeability As Double


        If IsNumeric(tbThickness.Text) = False Then Exit Function
        If IsNumeric(tbPermeability.Text) = False Then Exit Function
        If Len(cbThicknessUnits.Text) < 1 Then Exit Function
        If Len(cbPermeabilityUnits.Text) < 1 Then Exit Function
        If Len(cbTimeFactorUnits.Text) < 1 Then Exit Function
        If cbThicknessUnits.Text = "m" Then
            thickness = CDbl(tbThickness.Text)
        Else
            ' Any thickness unit other than "m" is taken as feet: 2.54 * 12 / 100 = 0.3048 m per
            ' foot, so 10 gives 3.048 m.
            thickness = CDbl(tbThickness.Text) * 2.54 * 12 / 100
        End If

        If cbPermeabilityUnits.Text = "m/sec" Then
            permeability = CDbl(tbPermeability.Text)
        Else
            ' Any permeability unit other than "m/sec" is divided by 100 to give m/sec.
            permeability = CDbl(tbPermeability.Text) / 100
        End If
        ' Thickness over permeability gives seconds, which are turned into days, or into years of
        ' 365.25 days for any other unit; for example, 3.048 m at 1e-6 m/sec gives 3,048,000 s,
        ' about 35.28 days.
        If cbTimeFactorUnits.Text = "days" Then
            mdblTimeFactor = (thickness / permeability / 60 / 60 / 24)
        Else
            mdblTimeFactor = (thickness / permeability / 60 / 60 / 24 / 365.25)
        End If
        CalcTimeFactor = True
    End Function

    Private Sub frmTimeFactor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Selects dimensioned time when a factor is already in use; otherwise the radio buttons
        ' keep their designed state.
        If gsChartTimeUnits <> "none" Then rbDimensionedTime.Checked = True

        ' Each value is restored in its own Try block, so a failure on one does not stop the
        ' others from loading.
        Try
            msThickness = GetSetting(gsTitleAttr.Title, "TimeFactor", "Thickness", "")
            tbThickness.Text = msThickness
        Catch
        End Try

        Try
            msPermeability = GetSetting(gsTitleAttr.Title, "TimeFactor", "Permeability", "")
            tbPermeability.Text = msPermeability
        Catch
        End Try

        Try
            msTimeFactorUnits = GetSetting(gsTitleAttr.Title, "TimeFactor", "TimeFactorUnits", "")
            cbTimeFactorUnits.Text = msTimeFactorUnits
        Catch
        End Try

        Try
            msThicknessUnits = GetSetting(gsTitleAttr.Title, "TimeFactor", "ThicknessUnits", "")
            cbThicknessUnits.Text = msThicknessUnits
        Catch
        End Try

        Try
            msPermeabilityUnits = GetSetting(gsTitleAttr.Title, "TimeFactor", "PermeabilityUnits", "")
            cbPermeabilityUnits.Text = msPermeabilityUnits
        Catch
        End Try

        ' Shows the factor if the restored inputs are enough; otherwise it resets the factor to 1
        ' and clears the display.
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        Else
            mdblTimeFactor = 1
            tbTimeFactor.Text = ""
        End If
    End Sub

    Private Sub tbThickness_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbThickness.TextChanged
        ' If the new input is not valid, the value shown before stays on screen, because nothing
        ' here clears it.
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        End If
    End Sub

    Private Sub tbPermeability_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbPermeability.TextChanged
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        End If
    End Sub

    ' Under Mono a pick from a drop-down list raises SelectedIndexChanged but no TextChanged.
    Private Sub cbPermeabilityUnits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbPermeabilityUnits.TextChanged, cbPermeabilityUnits.SelectedIndexChanged
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        End If
    End Sub

    Private Sub cbThicknessUnits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbThicknessUnits.TextChanged, cbThicknessUnits.SelectedIndexChanged
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        End If
    End Sub

    Private Sub cbTimeFactorUnits_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTimeFactorUnits.TextChanged, cbTimeFactorUnits.SelectedIndexChanged
        ' Switching the time unit between days and the other unit changes the shown value by a
        ' factor of 365.25.
        If CalcTimeFactor() Then
            tbTimeFactor.Text = Format(mdblTimeFactor, "Scientific")
        End If
    End Sub
End Class
