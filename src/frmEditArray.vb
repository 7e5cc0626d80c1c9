Imports ZedGraph

Public Class frmEditArray

    ''' <summary>
    ''' Both arrays hold whatever gcInput returned for the chosen node, are read 1-based and are
    ''' written back on OK.
    ''' </summary>
    Private maEditArray1, maEditArray2 As Array

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub frmEditArray_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Populate data set and data grid view for the selected input type.

        ' Under Mono the grid drops rows that arrive while its new-entry row is its only row, so
        ' that row is held back until the table is filled.
        DataGridView1.AllowUserToAddRows = False
        DataSetArray.Tables(0).Clear()
        Dim iLoop As Int32
        Dim rowCurrent As DataRow

        ' Column 0 always holds the x value that OK sorts on, so for h_versus_e it is l (h), not
        ' e0.
        Select Case gsNodeName
            Case "e_versus_p"
                maEditArray1 = gcInput.eh
                maEditArray2 = gcInput.Esh
                For iLoop = 1 To gcInput.numEvsP
                    ' Update DataSet object.
                    rowCurrent = DataSetArray.Tables(0).NewRow
                    rowCurrent.Item(0) = CSng(maEditArray1(iLoop))
                    rowCurrent.Item(1) = CSng(maEditArray2(iLoop))
                    DataSetArray.Tables(0).Rows.Add(rowCurrent)
                Next
                DataGridView1.Columns(0).HeaderText = "e"
                DataGridView1.Columns(1).HeaderText = "p"

            Case "e_versus_k"
                maEditArray1 = gcInput.eb
                maEditArray2 = gcInput.kb
                For iLoop = 1 To gcInput.numEvsK
                    ' Update DataSet object.
                    rowCurrent = DataSetArray.Tables(0).NewRow
                    rowCurrent.Item(0) = CSng(maEditArray1(iLoop))
                    rowCurrent.Item(1) = CSng(maEditArray2(iLoop))
                    DataSetArray.Tables(0).Rows.Add(rowCurrent)
                Next
                DataGridView1.Columns(0).HeaderText = "e"
                DataGridView1.Columns(1).HeaderText = "k"

            Case "h_versus_e"
                maEditArray2 = gcInput.e0
                maEditArray1 = gcInput.l
                For iLoop = 1 To gcInput.numHvsE
                    ' Update DataSet object.
                    rowCurrent = DataSetArray.Tables(0).NewRow
                    rowCurrent.Item(0) = CSng(maEditArray1(iLoop))
                    rowCurrent.Item(1) = CSng(maEditArray2(iLoop))
                    DataSetArray.Tables(0).Rows.Add(rowCurrent)
                Next
                DataGridView1.Columns(0).HeaderText = "h"
                DataGridView1.Columns(1).HeaderText = "e"

        End Select
        DataGridView1.AllowUserToAddRows = True
        ' Header clicks do not sort, so rows are reordered only when OK is pressed.
        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' Sort the data set by the x values (column 0).
        Dim dir As ComponentModel.ListSortDirection = ComponentModel.ListSortDirection.Descending
        ' Sorting descending by column 0 fixes the order copied into the arrays, e.g. e of 0.8,
        ' 1.2, 1.0 becomes 1.2, 1.0, 0.8.
        DataGridView1.Sort(DataGridView1.Columns(0), dir)
        DataGridView1.Refresh()

        ' Copy sorted datagridview data to gc.input arrays.
        Dim rowCurrent As DataGridViewRow
        Dim iCount As Int32 = 0
        ' The arrays are not resized, so every row copied here must fit within their bounds.
        For Each rowCurrent In DataGridView1.Rows
            iCount = iCount + 1
            maEditArray1(iCount) = CDbl(rowCurrent.Cells(0).Value)
            maEditArray2(iCount) = CDbl(rowCurrent.Cells(1).Value)
        Next

        ' Update the number of data points.
        Select Case gsNodeName
            Case "h_versus_e"
                gcInput.numHvsE = DataSetArray.Tables(0).Rows.Count()
            Case "e_versus_k"
                gcInput.numEvsK = DataSetArray.Tables(0).Rows.Count()
            Case "e_versus_p"
                gcInput.numEvsP = DataSetArray.Tables(0).Rows.Count()
        End Select


        ' Update the input data arrays.
        Select Case gsNodeName
            Case "e_versus_p"
                gcInput.eh = maEditArray1
                gcInput.Esh = maEditArray2
            Case "e_versus_k"
                gcInput.eb = maEditArray1
                gcInput.kb = maEditArray2
            Case "h_versus_e"
                gcInput.e0 = maEditArray2
                gcInput.l = maEditArray1
        End Select
        ' The tree is refreshed only after both the counts and the arrays are updated.
        gcInput.PopulateTV()

        ' Close this form.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Nothing is written back, so every edit made in the grid is discarded.
    ''' </summary>
    Private Sub Cancel_Button_Click1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.Close()
    End Sub

    Private Sub deleteRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles deleteRowButton.Click
        If DataGridView1.SelectedRows.Count > 0 Then
            ' The last grid row is the new-entry row, which is never removed; with several rows
            ' selected only the first is deleted.
            If DataGridView1.SelectedRows(0).Index <> DataGridView1.Rows.Count - 1 Then
                ' Removed through the binding, so the pair leaves the table too, as OK counts it.
                BindingContext(DataSetArray, "TableArray").RemoveAt(DataGridView1.SelectedRows(0).Index)
            End If
        End If
    End Sub

    Private Sub InsertRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertRowButton.Click
        ' New values are entered in the bottom row and are put in order by the sort on OK.
        DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
    End Sub
End Class
