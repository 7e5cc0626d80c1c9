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
                    rowCurrent.Item(0) = maEditArray1(iLoop)
                    rowCurrent.Item(1) = maEditArray2(iLoop)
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
                    rowCurrent.Item(0) = maEditArray1(iLoop)
                    rowCurrent.Item(1) = maEditArray2(iLoop)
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
                    rowCurrent.Item(0) = maEditArray1(iLoop)
                    rowCurrent.Item(1) = maEditArray2(iLoop)
                    DataSetArray.Tables(0).Rows.Add(rowCurrent)
                Next
                DataGridView1.Columns(0).HeaderText = "h"
                DataGridView1.Columns(1).HeaderText = "e"

        End Select
        ' The grid is not bound to the table (under Mono a bound grid fails on its new-entry row),
        ' so it gets a copy of the table's rows. Clear drops the empty row that Mono's grid has
        ' already committed, and keeps the new-entry row.
        DataGridView1.Rows.Clear()
        For Each rowCurrent In DataSetArray.Tables(0).Rows
            DataGridView1.Rows.Add(rowCurrent.ItemArray)
        Next
        ' Mono opened the first cell's editor before its value came, so it is shown again.
        DataGridView1.RefreshEdit()
        ' Header clicks do not sort, so rows are reordered only when OK is pressed.
        DataGridView1.Columns(0).SortMode = DataGridViewColumnSortMode.Programmatic

    End Sub

    Private Sub OK_Button_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' The grid's pairs, every row but the new-entry row, go back into the data set, which
        ' refuses a value that is empty or not a number.
        Dim rowGrid As DataGridViewRow
        DataGridView1.EndEdit()
        DataSetArray.Tables(0).Clear()
        Try
            For Each rowGrid In DataGridView1.Rows
                If Not rowGrid.IsNewRow Then DataSetArray.Tables(0).Rows.Add(rowGrid.Cells(0).Value, rowGrid.Cells(1).Value)
            Next
        Catch ex As Exception
            ' Nothing is stored and the dialog stays open, so the pair can be corrected.
            MsgBox(ex.Message & vbCrLf & "Please Cancel or Try again", MsgBoxStyle.Exclamation, "CS2 Input")
            Exit Sub
        End Try

        ' Sort the data set by the x values (column 0).
        ' Sorting descending by column 0 fixes the order copied into the arrays, e.g. e of 0.8,
        ' 1.2, 1.0 becomes 1.2, 1.0, 0.8.
        DataSetArray.Tables(0).DefaultView.Sort = "Column1 DESC"

        ' Copy sorted data set rows to gcInput arrays.
        Dim rowCurrent As DataRowView
        Dim iCount As Int32 = 0
        ' The arrays are not resized, so every row copied here must fit within their bounds.
        For Each rowCurrent In DataSetArray.Tables(0).DefaultView
            iCount = iCount + 1
            maEditArray1(iCount) = CDbl(rowCurrent(0))
            maEditArray2(iCount) = CDbl(rowCurrent(1))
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
                DataGridView1.Rows.RemoveAt(DataGridView1.SelectedRows(0).Index)
            End If
        End If
    End Sub

    Private Sub InsertRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsertRowButton.Click
        ' New values are entered in the bottom row and are put in order by the sort on OK.
        DataGridView1.FirstDisplayedScrollingRowIndex = DataGridView1.Rows.Count - 1
    End Sub
End Class
