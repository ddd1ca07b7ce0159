Public Class frmDisplayIterations

    'Part of the Gamma calculations. This clears all gamma iterations
    Private Sub btn_clearall_list_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_clearall_list.Click

        ' gamma iterations for the display
        ListView_DisplayIterations.Items.Clear()
        ' The stored gamma iterations are cleared along with the list, so the display and the
        ' stored data stay in step.
        Gamma_iter.Clear()
    End Sub

    'Copies the items in the "Display item dialog"
    Private Sub Copyall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Copyall.Click
        Dim myitem As ListViewItem
        ' Every row is selected first because the copy loop below walks SelectedItems, not Items.
        For Each myitem In Me.ListView_DisplayIterations.Items
            myitem.Selected = True
        Next

        Dim selected_item As String
        selected_item = ""

        For Each myitem In Me.ListView_DisplayIterations.SelectedItems
            ' Only the Gamma column is copied, one value per line; iteration numbers are left out.
            selected_item = selected_item & myitem.SubItems(1).Text & vbNewLine
            ' Each pass replaces the clipboard with the text so far, so it holds every row after
            ' the last pass. An empty list leaves the clipboard unchanged.
            Clipboard.SetText(selected_item)
        Next
        MessageBox.Show((selected_item), "Selected items")
    End Sub


    Private Sub btn_close_displayiter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close_displayiter.Click
        Me.Close()
    End Sub
End Class
