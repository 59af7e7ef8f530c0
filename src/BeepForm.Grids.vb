' Keeps eight two-column grids, DataGridView1 to DataGridView8, in a chained state where each
' grid's Column1_n and Column2_n supply item lists and choosing the first list item ends the
' chain. When an edit lands on a first item, the edit handler resets that row's other column, and
' every row below it up to index 13, to the first items. The click handler then makes a whole grid
' read-only when the row above the current cell has the first item in its second column, so rows
' past the end of the chain can't be edited until the chain is extended. A click with row 0
' current always makes the grid editable, and when row 0's first column is on its first item,
' editing jumps to column 0. Every grid also paints 1-based row numbers into its row header, and
' Button1 closes the form.
Partial Public Class BeepForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after an edit in DataGridView1 commits and decides whether the chain must be cut at the
    ''' current row. Items.IndexOf compares the cell value with the list entries by equality, so
    ''' only a value equal to Items(0) gives 0; any other value in the list gives a higher index and
    ''' triggers nothing.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit
        Dim LaterRow, RowNumber, ColumnNumber As Integer
        Dim Changed As Boolean
        ' Position comes from CurrentCell rather than from e, so the handler acts on whichever
        ' cell is current when the event fires.
        RowNumber = DataGridView1.CurrentCell.RowIndex
        ColumnNumber = DataGridView1.CurrentCell.ColumnIndex
        Changed = False
        ' Row 0 reacts to an edit in either column, while later rows react only to an edit in
        ' column 1. Column index 0 is treated as Column1_1 and any other index as Column2_1, so
        ' the two columns must stay at those positions.
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                ' Worked case: row 0, column 0 set to Column1_1.Items(0) makes IndexOf return 0,
                ' row 0's Column2_1 becomes Column2_1.Items(0), and the loop below resets rows 1
                ' to 13.
                If Column1_1.Items.IndexOf(DataGridView1.Item("Column1_1", RowNumber).Value) = 0 Then
                    DataGridView1.Item("Column2_1", RowNumber).Value = Column2_1.Items(0)
                    Changed = True
                End If
            Else
                ' Any column index other than 0 in row 0 lands here, and the check is always on
                ' Column2_1, whatever column was edited.
                If Column2_1.Items.IndexOf(DataGridView1.Item("Column2_1", RowNumber).Value) = 0 Then
                    DataGridView1.Item("Column1_1", RowNumber).Value = Column1_1.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' Below row 0, an edit to Column1_1 never cuts the chain; only a first-item choice in
            ' Column2_1 does, and it also forces that row's Column1_1 back to its first item.
            If ColumnNumber = 1 Then
                If Column2_1.Items.IndexOf(DataGridView1.Item("Column2_1", RowNumber).Value) = 0 Then
                    DataGridView1.Item("Column1_1", RowNumber).Value = Column1_1.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Changed stays False when the edited value is not the first item, so ordinary choices
        ' leave later rows as they are.
        If Changed = True Then
            ' The upper bound is fixed at 13, so the grid must have rows with indexes 0 to 13 for
            ' the Item lookups below. An edit in row 13 makes the loop run zero times. Example: a
            ' cut in row 3 resets rows 4 to 13, ten rows in all.
            For LaterRow = (RowNumber + 1) To 13
                ' Setting Value from code doesn't put the cell into edit mode, so these
                ' assignments don't raise CellEndEdit again.
                DataGridView1.Item("Column1_1", LaterRow).Value = Column1_1.Items(0)
                DataGridView1.Item("Column2_1", LaterRow).Value = Column2_1.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Decides on each click whether DataGridView1 may be edited, based on the row of the current
    ''' cell rather than on e's coordinates. ReadOnly is a grid-wide flag, so the result covers
    ''' every cell until the next click changes it.
    ''' </summary>
    Private Sub DataGridView1_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView1.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView1.CurrentCell.RowIndex

        ' Row 0 starts the chain, so it never depends on a row above and the grid is made
        ' editable.
        If RowNumber = 0 Then
            DataGridView1.ReadOnly = False
            ' When row 0's Column1_1 equals its first item, focus moves to column 0 and editing
            ' starts at once, with BeginEdit(True) selecting the whole cell content. A click on
            ' row 0's second column while the first column is on its first item therefore sends
            ' the user to the first column.
            If Column1_1.Items.IndexOf(DataGridView1.Item("Column1_1", RowNumber).Value) = 0 Then
                DataGridView1.CurrentCell = DataGridView1.Rows(RowNumber).Cells(0)
                DataGridView1.BeginEdit(True)
            End If
        Else
            ' For row n, row n-1's Column2_1 decides: its first item locks the grid, and any other
            ' value unlocks it. Example: if row 2's Column2_1 equals Items(0), clicking in row 3
            ' makes the grid read-only; choosing another item in row 2 and clicking row 3 again
            ' unlocks it. RowNumber is at least 1 here, so RowNumber - 1 never drops below 0.
            If Column2_1.Items.IndexOf(DataGridView1.Item("Column2_1", (RowNumber - 1)).Value) = 0 Then
                DataGridView1.ReadOnly = True
            Else
                DataGridView1.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule as DataGridView1_CellEndEdit, applied to DataGridView2; the first
    ''' items compared and written come from Column1_2 and Column2_2, not from the first grid's
    ''' lists.
    ''' </summary>
    Private Sub DataGridView2_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView2.CurrentCell.RowIndex
        ColumnNumber = DataGridView2.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_2.Items.IndexOf(DataGridView2.Item("Column1_2", RowNumber).Value) = 0 Then
                    DataGridView2.Item("Column2_2", RowNumber).Value = Column2_2.Items(0)
                    Changed = True
                End If
            Else
                If Column2_2.Items.IndexOf(DataGridView2.Item("Column2_2", RowNumber).Value) = 0 Then
                    DataGridView2.Item("Column1_2", RowNumber).Value = Column1_2.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' As in the other grids, column 0 edits below row 0 are ignored here, so choosing
            ' Column1_2.Items(0) in row 5 leaves rows 6 to 13 unchanged.
            If ColumnNumber = 1 Then
                If Column2_2.Items.IndexOf(DataGridView2.Item("Column2_2", RowNumber).Value) = 0 Then
                    DataGridView2.Item("Column1_2", RowNumber).Value = Column1_2.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Example for this grid: a first-item choice in row 12's Column2_2 resets row 12's
        ' Column1_2 and only row 13 below it.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView2.Item("Column1_2", LaterRow).Value = Column1_2.Items(0)
                DataGridView2.Item("Column2_2", LaterRow).Value = Column2_2.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule as DataGridView1_MouseClick, applied to DataGridView2 through Column1_2 and
    ''' Column2_2.
    ''' </summary>
    Private Sub DataGridView2_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView2.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView2.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView2.ReadOnly = False
            If Column1_2.Items.IndexOf(DataGridView2.Item("Column1_2", RowNumber).Value) = 0 Then
                DataGridView2.CurrentCell = DataGridView2.Rows(RowNumber).Cells(0)
                DataGridView2.BeginEdit(True)
            End If
        Else
            ' Locking depends only on the row directly above, so a value in Column2_2 two or more
            ' rows up has no effect on this click.
            If Column2_2.Items.IndexOf(DataGridView2.Item("Column2_2", (RowNumber - 1)).Value) = 0 Then
                DataGridView2.ReadOnly = True
            Else
                DataGridView2.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView3, using the lists of Column1_3 and Column2_3.
    ''' </summary>
    Private Sub DataGridView3_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView3.CurrentCell.RowIndex
        ColumnNumber = DataGridView3.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_3.Items.IndexOf(DataGridView3.Item("Column1_3", RowNumber).Value) = 0 Then
                    DataGridView3.Item("Column2_3", RowNumber).Value = Column2_3.Items(0)
                    Changed = True
                End If
            Else
                ' Example: in row 0, choosing Column2_3.Items(0) sets row 0's Column1_3 to
                ' Column1_3.Items(0) as well, then rows 1 to 13 are reset.
                If Column2_3.Items.IndexOf(DataGridView3.Item("Column2_3", RowNumber).Value) = 0 Then
                    DataGridView3.Item("Column1_3", RowNumber).Value = Column1_3.Items(0)
                    Changed = True
                End If
            End If
        Else
            If ColumnNumber = 1 Then
                If Column2_3.Items.IndexOf(DataGridView3.Item("Column2_3", RowNumber).Value) = 0 Then
                    DataGridView3.Item("Column1_3", RowNumber).Value = Column1_3.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' The reset always runs through index 13, whatever the row count.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView3.Item("Column1_3", LaterRow).Value = Column1_3.Items(0)
                DataGridView3.Item("Column2_3", LaterRow).Value = Column2_3.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView3, using Column1_3 and Column2_3.
    ''' </summary>
    Private Sub DataGridView3_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView3.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView3.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView3.ReadOnly = False
            If Column1_3.Items.IndexOf(DataGridView3.Item("Column1_3", RowNumber).Value) = 0 Then
                DataGridView3.CurrentCell = DataGridView3.Rows(RowNumber).Cells(0)
                DataGridView3.BeginEdit(True)
            End If
        Else
            ' A read-only grid stays read-only for clicks in any row until a click lands where the
            ' row above has a non-first Column2_3 value, or in row 0.
            If Column2_3.Items.IndexOf(DataGridView3.Item("Column2_3", (RowNumber - 1)).Value) = 0 Then
                DataGridView3.ReadOnly = True
            Else
                DataGridView3.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView4, with Column1_4 and Column2_4 supplying the first
    ''' items.
    ''' </summary>
    Private Sub DataGridView4_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView4.CurrentCell.RowIndex
        ColumnNumber = DataGridView4.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_4.Items.IndexOf(DataGridView4.Item("Column1_4", RowNumber).Value) = 0 Then
                    DataGridView4.Item("Column2_4", RowNumber).Value = Column2_4.Items(0)
                    Changed = True
                End If
            Else
                If Column2_4.Items.IndexOf(DataGridView4.Item("Column2_4", RowNumber).Value) = 0 Then
                    DataGridView4.Item("Column1_4", RowNumber).Value = Column1_4.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' Only an edit in column 1 can cut the chain below row 0. A first-item choice in
            ' column 0 of row 4 is kept as entered and doesn't touch later rows.
            If ColumnNumber = 1 Then
                If Column2_4.Items.IndexOf(DataGridView4.Item("Column2_4", RowNumber).Value) = 0 Then
                    DataGridView4.Item("Column1_4", RowNumber).Value = Column1_4.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Example: a cut in row 7 resets rows 8 to 13, six rows.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView4.Item("Column1_4", LaterRow).Value = Column1_4.Items(0)
                DataGridView4.Item("Column2_4", LaterRow).Value = Column2_4.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView4, through Column1_4 and Column2_4.
    ''' </summary>
    Private Sub DataGridView4_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView4.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView4.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView4.ReadOnly = False
            ' The jump to column 0 happens only for row 0; below row 0 a click never moves the
            ' current cell.
            If Column1_4.Items.IndexOf(DataGridView4.Item("Column1_4", RowNumber).Value) = 0 Then
                DataGridView4.CurrentCell = DataGridView4.Rows(RowNumber).Cells(0)
                DataGridView4.BeginEdit(True)
            End If
        Else
            If Column2_4.Items.IndexOf(DataGridView4.Item("Column2_4", (RowNumber - 1)).Value) = 0 Then
                DataGridView4.ReadOnly = True
            Else
                DataGridView4.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView5, with Column1_5 and Column2_5.
    ''' </summary>
    Private Sub DataGridView5_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView5.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView5.CurrentCell.RowIndex
        ColumnNumber = DataGridView5.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_5.Items.IndexOf(DataGridView5.Item("Column1_5", RowNumber).Value) = 0 Then
                    DataGridView5.Item("Column2_5", RowNumber).Value = Column2_5.Items(0)
                    Changed = True
                End If
            Else
                ' Row 0 reacts to a column 1 edit just as to a column 0 edit; both leave row 0
                ' with first items in both columns.
                If Column2_5.Items.IndexOf(DataGridView5.Item("Column2_5", RowNumber).Value) = 0 Then
                    DataGridView5.Item("Column1_5", RowNumber).Value = Column1_5.Items(0)
                    Changed = True
                End If
            End If
        Else
            If ColumnNumber = 1 Then
                If Column2_5.Items.IndexOf(DataGridView5.Item("Column2_5", RowNumber).Value) = 0 Then
                    DataGridView5.Item("Column1_5", RowNumber).Value = Column1_5.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' The reset overwrites every later row unconditionally, including rows already on the
        ' first items.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView5.Item("Column1_5", LaterRow).Value = Column1_5.Items(0)
                DataGridView5.Item("Column2_5", LaterRow).Value = Column2_5.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView5, through Column1_5 and Column2_5.
    ''' </summary>
    Private Sub DataGridView5_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView5.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView5.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView5.ReadOnly = False
            If Column1_5.Items.IndexOf(DataGridView5.Item("Column1_5", RowNumber).Value) = 0 Then
                DataGridView5.CurrentCell = DataGridView5.Rows(RowNumber).Cells(0)
                DataGridView5.BeginEdit(True)
            End If
        Else
            ' Example: row 9 current and row 8's Column2_5 equal to Column2_5.Items(0) gives
            ' ReadOnly = True.
            If Column2_5.Items.IndexOf(DataGridView5.Item("Column2_5", (RowNumber - 1)).Value) = 0 Then
                DataGridView5.ReadOnly = True
            Else
                DataGridView5.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView6, with Column1_6 and Column2_6.
    ''' </summary>
    Private Sub DataGridView6_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView6.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView6.CurrentCell.RowIndex
        ColumnNumber = DataGridView6.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_6.Items.IndexOf(DataGridView6.Item("Column1_6", RowNumber).Value) = 0 Then
                    DataGridView6.Item("Column2_6", RowNumber).Value = Column2_6.Items(0)
                    Changed = True
                End If
            Else
                If Column2_6.Items.IndexOf(DataGridView6.Item("Column2_6", RowNumber).Value) = 0 Then
                    DataGridView6.Item("Column1_6", RowNumber).Value = Column1_6.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' Example: an edit in row 1, column 1, to Column2_6.Items(0) resets row 1's Column1_6
            ' and rows 2 to 13.
            If ColumnNumber = 1 Then
                If Column2_6.Items.IndexOf(DataGridView6.Item("Column2_6", RowNumber).Value) = 0 Then
                    DataGridView6.Item("Column1_6", RowNumber).Value = Column1_6.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Without this reset, rows below a cut could keep values that the click handler would then
        ' lock behind a read-only grid.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView6.Item("Column1_6", LaterRow).Value = Column1_6.Items(0)
                DataGridView6.Item("Column2_6", LaterRow).Value = Column2_6.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView6, through Column1_6 and Column2_6.
    ''' </summary>
    Private Sub DataGridView6_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView6.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView6.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView6.ReadOnly = False
            If Column1_6.Items.IndexOf(DataGridView6.Item("Column1_6", RowNumber).Value) = 0 Then
                DataGridView6.CurrentCell = DataGridView6.Rows(RowNumber).Cells(0)
                DataGridView6.BeginEdit(True)
            End If
        Else
            ' Unlocking needs any Column2_6 value above other than the first item.
            If Column2_6.Items.IndexOf(DataGridView6.Item("Column2_6", (RowNumber - 1)).Value) = 0 Then
                DataGridView6.ReadOnly = True
            Else
                DataGridView6.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView7, with Column1_7 and Column2_7.
    ''' </summary>
    Private Sub DataGridView7_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView7.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView7.CurrentCell.RowIndex
        ColumnNumber = DataGridView7.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_7.Items.IndexOf(DataGridView7.Item("Column1_7", RowNumber).Value) = 0 Then
                    DataGridView7.Item("Column2_7", RowNumber).Value = Column2_7.Items(0)
                    Changed = True
                End If
            Else
                If Column2_7.Items.IndexOf(DataGridView7.Item("Column2_7", RowNumber).Value) = 0 Then
                    DataGridView7.Item("Column1_7", RowNumber).Value = Column1_7.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' Column indexes above 1, if present, are ignored below row 0, though in row 0 they
            ' fall into the Column2_7 check.
            If ColumnNumber = 1 Then
                If Column2_7.Items.IndexOf(DataGridView7.Item("Column2_7", RowNumber).Value) = 0 Then
                    DataGridView7.Item("Column1_7", RowNumber).Value = Column1_7.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Example: a cut in row 10 resets rows 11, 12 and 13.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView7.Item("Column1_7", LaterRow).Value = Column1_7.Items(0)
                DataGridView7.Item("Column2_7", LaterRow).Value = Column2_7.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView7, through Column1_7 and Column2_7.
    ''' </summary>
    Private Sub DataGridView7_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView7.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView7.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView7.ReadOnly = False
            If Column1_7.Items.IndexOf(DataGridView7.Item("Column1_7", RowNumber).Value) = 0 Then
                DataGridView7.CurrentCell = DataGridView7.Rows(RowNumber).Cells(0)
                DataGridView7.BeginEdit(True)
            End If
        Else
            ' ReadOnly is written on every click below row 0, so the lock state always reflects
            ' the most recently clicked row.
            If Column2_7.Items.IndexOf(DataGridView7.Item("Column2_7", (RowNumber - 1)).Value) = 0 Then
                DataGridView7.ReadOnly = True
            Else
                DataGridView7.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same chain-cutting rule for DataGridView8, with Column1_8 and Column2_8.
    ''' </summary>
    Private Sub DataGridView8_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView8.CellEndEdit
        Dim RowNumber, ColumnNumber, LaterRow As Integer
        Dim Changed As Boolean
        RowNumber = DataGridView8.CurrentCell.RowIndex
        ColumnNumber = DataGridView8.CurrentCell.ColumnIndex
        Changed = False
        If RowNumber = 0 Then
            If ColumnNumber = 0 Then
                If Column1_8.Items.IndexOf(DataGridView8.Item("Column1_8", RowNumber).Value) = 0 Then
                    DataGridView8.Item("Column2_8", RowNumber).Value = Column2_8.Items(0)
                    Changed = True
                End If
            Else
                If Column2_8.Items.IndexOf(DataGridView8.Item("Column2_8", RowNumber).Value) = 0 Then
                    DataGridView8.Item("Column1_8", RowNumber).Value = Column1_8.Items(0)
                    Changed = True
                End If
            End If
        Else
            ' Example: choosing Column2_8.Items(0) in row 6 sets row 6's Column1_8 to its first
            ' item, then rows 7 to 13 follow.
            If ColumnNumber = 1 Then
                If Column2_8.Items.IndexOf(DataGridView8.Item("Column2_8", RowNumber).Value) = 0 Then
                    DataGridView8.Item("Column1_8", RowNumber).Value = Column1_8.Items(0)
                    Changed = True
                End If
            End If
        End If

        ' Changed is set only by a first-item match, so this is the one path that touches rows
        ' below the edited one.
        If Changed = True Then
            For LaterRow = (RowNumber + 1) To 13
                DataGridView8.Item("Column1_8", LaterRow).Value = Column1_8.Items(0)
                DataGridView8.Item("Column2_8", LaterRow).Value = Column2_8.Items(0)
            Next
        End If
    End Sub

    ''' <summary>
    ''' Same lock rule for DataGridView8, through Column1_8 and Column2_8.
    ''' </summary>
    Private Sub DataGridView8_MouseClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DataGridView8.MouseClick
        Dim RowNumber As Integer
        RowNumber = DataGridView8.CurrentCell.RowIndex
        If RowNumber = 0 Then
            DataGridView8.ReadOnly = False
            If Column1_8.Items.IndexOf(DataGridView8.Item("Column1_8", RowNumber).Value) = 0 Then
                DataGridView8.CurrentCell = DataGridView8.Rows(RowNumber).Cells(0)
                DataGridView8.BeginEdit(True)
            End If
        Else
            ' Row 0 of this grid is handled above, so the lookup at RowNumber - 1 always targets
            ' an existing row.
            If Column2_8.Items.IndexOf(DataGridView8.Item("Column2_8", (RowNumber - 1)).Value) = 0 Then
                DataGridView8.ReadOnly = True
            Else
                DataGridView8.ReadOnly = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Draws the row number into DataGridView1's row header after each row paints, so RowIndex 0
    ''' shows "1" and RowIndex 13 shows "14". The text sits 10 pixels right of and 5 pixels below
    ''' the row's top-left corner, which is the left edge of the header area, and uses the header's
    ''' fore color with the cells' default font.
    ''' </summary>
    Private Sub DataGridView1_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView1.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView1.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView1.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        ' A new brush is made on every row paint, so it is released here at once rather than kept
        ' between paints.
        brush.Dispose()

    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView2, with its own header color and cell font.
    ''' </summary>
    Private Sub DataGridView2_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView2.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView2.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView2.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView3.
    ''' </summary>
    Private Sub DataGridView3_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView3.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView3.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView3.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub


    ''' <summary>
    ''' Same 1-based numbering for DataGridView4.
    ''' </summary>
    Private Sub DataGridView4_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView4.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView4.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView4.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView5.
    ''' </summary>
    Private Sub DataGridView5_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView5.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView5.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView5.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView6.
    ''' </summary>
    Private Sub DataGridView6_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView6.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView6.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView6.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView7.
    ''' </summary>
    Private Sub DataGridView7_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView7.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView7.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView7.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Same 1-based numbering for DataGridView8.
    ''' </summary>
    Private Sub DataGridView8_RowPostPaint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewRowPostPaintEventArgs) Handles DataGridView8.RowPostPaint
        Dim brush As New System.Drawing.SolidBrush((Me.DataGridView8.RowHeadersDefaultCellStyle.ForeColor))

        e.Graphics.DrawString((e.RowIndex + 1).ToString, Me.DataGridView8.DefaultCellStyle.Font, _
            brush, e.RowBounds.Location.X + 10, e.RowBounds.Location.Y + 5)
        brush.Dispose()
    End Sub

    ''' <summary>
    ''' Closes the form; nothing in this handler reads or copies the grid values first.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
