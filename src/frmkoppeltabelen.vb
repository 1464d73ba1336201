''' <summary>
''' Lets the user edit the plot/department, work and crate tables in three grids, saves them through
''' one TableAdapterManager, and opens barcode sheets for each table and for the staff.
''' </summary>
Public Class frmkoppeltabelen

    ''' <summary>
    ''' Commits the pending edits of all three grids, and UpdateAll writes changed rows of all three
    ''' tables.
    ''' </summary>
    Private Sub TabPerc_afdBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabPerc_afdBindingNavigatorSaveItem.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)

    End Sub

    ''' <summary>
    ''' ClearBeforeFill is True on each adapter, so every Fill replaces the rows of its table
    ''' instead of appending to them.
    ''' </summary>
    Private Sub frmkoppeltabelen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A grid that shows its new row while its table fills loses the rows (under Mono), so the
        ' new rows come back only after the fills.
        For Each grid As DataGridView In {TabPerc_afdDataGridView, TabwerkDataGridView, TabfustDataGridView}
            grid.AllowUserToAddRows = False
        Next
        Me.TabfustTableAdapter.Fill(Me.PlukscanDataSet.tabfust)
        Me.TabwerkTableAdapter.Fill(Me.PlukscanDataSet.tabwerk)
        Me.TabPerc_afdTableAdapter.Fill(Me.PlukscanDataSet.tabPerc_afd)
        For Each grid As DataGridView In {TabPerc_afdDataGridView, TabwerkDataGridView, TabfustDataGridView}
            grid.AllowUserToAddRows = True
        Next

    End Sub

    ' Under Mono a grid turns its new row into a row of its table as soon as the row is entered, by a
    ' click or a key, and loses that row or fails while the current cell still stands in it; so
    ' entering the new row first steps to the first cell of the row above it, and the added row is
    ' entered in its first column. Mono still takes the row added before for a new row in the making
    ' (CancelEdit clears that, and Mono then adds the row itself), and gives each row that the table
    ' commits one more last row of its own, of which the grid needs just one. What is typed stays
    ' only when the row is committed at the end of each cell edit, and a new row left empty is taken
    ' back when the grid is left.
    Private Sub Grids_RowEnter(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TabPerc_afdDataGridView.RowEnter, TabwerkDataGridView.RowEnter, TabfustDataGridView.RowEnter
        Dim grid As DataGridView = CType(sender, DataGridView)
        If e.RowIndex = grid.NewRowIndex AndAlso grid.Rows.Count > CType(grid.DataSource, BindingSource).Count AndAlso Not steppingOn Then
            grid.CancelEdit()
            If grid.CurrentCell.RowIndex <> grid.NewRowIndex Then Exit Sub
            If e.RowIndex > 0 Then grid.CurrentCell = grid(0, e.RowIndex - 1) Else grid.CurrentCell = Nothing
        End If
    End Sub

    ' Mono takes an added row back at any move of the current cell, within the row too, and then
    ' steps into its last row and adds a row again, which the next move commits without its ID. So a
    ' new row left untouched is taken back here before a navigation key or a click moves off it, and
    ' the current cell stands on the empty last row with Mono's mark of a row being added, from
    ' which Mono's own take-back is harmless.
    Private steppingOn As Boolean

    Private Sub Grids_KeyDown(ByVal sender As Object, ByVal e As EventArgs) Handles TabPerc_afdDataGridView.KeyDown, TabwerkDataGridView.KeyDown, TabfustDataGridView.KeyDown, TabPerc_afdDataGridView.MouseDown, TabwerkDataGridView.MouseDown, TabfustDataGridView.MouseDown
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim source As BindingSource = CType(grid.DataSource, BindingSource)
        If grid.IsCurrentCellInEditMode OrElse Not (TypeOf source.Current Is DataRowView AndAlso CType(source.Current, DataRowView).IsNew) Then Exit Sub
        If Not CType(source.Current, DataRowView).Row.ItemArray.All(Function(value) IsDBNull(value)) Then Exit Sub
        If TypeOf e Is KeyEventArgs AndAlso Not {Keys.Up, Keys.Down, Keys.Left, Keys.Right, Keys.Tab, Keys.Enter, Keys.Home, Keys.End, Keys.PageUp, Keys.PageDown}.Contains(CType(e, KeyEventArgs).KeyCode) Then Exit Sub
        Dim column As Integer = grid.CurrentCell.ColumnIndex
        MarkNewRow(grid, False)
        Grids_Leave(sender, e)
        NewLastRow(grid)
        MarkNewRow(grid, True)
        steppingOn = True
        grid.CurrentCell = grid(column, grid.NewRowIndex)
        steppingOn = False
    End Sub

    ' An empty last row of the grid's own, after the rows of the table.
    Private Shared Sub NewLastRow(ByVal grid As DataGridView)
        grid.AllowUserToAddRows = False
        grid.AllowUserToAddRows = True
    End Sub

    ' Mono keeps that mark in a field of its own grid; on .NET there is none and nothing is done.
    Private Shared Sub MarkNewRow(ByVal grid As DataGridView, ByVal adding As Boolean)
        Dim field As Reflection.FieldInfo = GetType(DataGridView).GetField("new_row_editing", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If field IsNot Nothing Then field.SetValue(grid, adding)
    End Sub

    ' A row that still lacks its ID is not committed yet: it stays a new row until the ID is typed,
    ' with an empty last row after it, so that Mono neither takes it back nor adds another.
    Private Sub Grids_CellEndEdit(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TabPerc_afdDataGridView.CellEndEdit, TabwerkDataGridView.CellEndEdit, TabfustDataGridView.CellEndEdit
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim source As BindingSource = CType(grid.DataSource, BindingSource)
        source.RaiseListChangedEvents = grid.Rows.Count <= source.Count
        Try
            source.EndEdit()
        Catch missingID As NoNullAllowedException
            MarkNewRow(grid, False)
            NewLastRow(grid)
        End Try
        source.RaiseListChangedEvents = True
    End Sub

    Private Sub Grids_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TabPerc_afdDataGridView.Leave, TabwerkDataGridView.Leave, TabfustDataGridView.Leave
        Dim grid As DataGridView = CType(sender, DataGridView)
        Dim source As BindingSource = CType(grid.DataSource, BindingSource)
        If TypeOf source.Current Is DataRowView AndAlso CType(source.Current, DataRowView).IsNew Then
            grid.CurrentCell = Nothing
            source.CancelEdit()
        End If
    End Sub

    ''' <summary>
    ''' Validate and EndEdit push the cell being edited into its DataRow; without them that last
    ''' change would be missed by UpdateAll. UpdateAll inserts, then updates, then deletes; if it
    ''' throws, Close is never reached.
    ''' </summary>
    Private Sub Butafsluiten_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butafsluiten.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Me.Close()
    End Sub

    ''' <summary>
    ''' Nothing is saved first; a new report instance is shown in the viewer of the shared
    ''' frmafdrukform instance.
    ''' </summary>
    Private Sub butbarcodesmederwerkersafdrukken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butbarcodesmederwerkersafdrukken.Click
        Dim rptbarcodesplukkerx As New rptbarcodesplukkers
        frmafdrukform.CrystalReportViewer1.ReportSource = rptbarcodesplukkerx
        frmafdrukform.Show()

    End Sub

    Private Sub Butbarcodeafdrukkenkoppeltabellen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butbarcodeafdrukkenkoppeltabellen.Click
        'barcodes afdrukken perceel / afd koppeltabel
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Dim formafdrukken As Integer
        ' koppeltabel tells the sheet form which table to show: 1 here, 2 for work, 3 for crates.
        Frmprinformbarcodeskoppeltabbelen.koppeltabel = 1
        ' Show followed by Refresh paints the sheet before the modal question appears, so
        ' PrintForm1 has a drawn form to print.
        Frmprinformbarcodeskoppeltabbelen.Show()
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        formafdrukken = MsgBox("Barcode vel afdrukken  ? ", vbYesNo)
        If formafdrukken = vbYes Then
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()
        End If
        ' The sheet form is closed whether or not the user chose to print.
        Frmprinformbarcodeskoppeltabbelen.Close()
    End Sub

    ''' <summary>
    ''' Same sequence as the plot/department button, with koppeltabel 2.
    ''' </summary>
    Private Sub Butbarcodesafdrukkenwerkfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Butbarcodesafdrukkenwerkfust.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Dim formafdrukken As Integer
        Frmprinformbarcodeskoppeltabbelen.koppeltabel = 2
        Frmprinformbarcodeskoppeltabbelen.Show()
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        formafdrukken = MsgBox("Barcode vel afdrukken  ? ", vbYesNo)
        If formafdrukken = vbYes Then
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()
            Frmprinformbarcodeskoppeltabbelen.Close()
        End If
        Frmprinformbarcodeskoppeltabbelen.Close()
    End Sub

    ''' <summary>
    ''' Same sequence again, with koppeltabel 3.
    ''' </summary>
    Private Sub Barcodesafdrukkenfust_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Barcodesafdrukkenfust.Click
        Me.Validate()
        Me.TabPerc_afdBindingSource.EndEdit()
        Me.TabfustBindingSource.EndEdit()
        Me.TabwerkBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PlukscanDataSet)
        Dim formafdrukken As Integer
        Frmprinformbarcodeskoppeltabbelen.koppeltabel = 3
        Frmprinformbarcodeskoppeltabbelen.Show()
        Frmprinformbarcodeskoppeltabbelen.Refresh()
        formafdrukken = MsgBox("Barcode vel afdrukken  ? ", vbYesNo)
        If formafdrukken = vbYes Then
            Frmprinformbarcodeskoppeltabbelen.PrintForm1.Print()
        End If
        Frmprinformbarcodeskoppeltabbelen.Close()
    End Sub
End Class
