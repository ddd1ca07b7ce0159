Option Explicit On

''' <summary>
''' Lists stored net-thrust results; ThrustList holds the values and the list view shows them.
''' </summary>
Public Class frmStoredValues

    Private Sub StoreTest_Click(ByVal sender As Object, ByVal e As EventArgs)

        '20.01.15
        'this is test to check storevalued are updated in the list.
        ListView_StoredThrust.Items.Add(5)


    End Sub

    Private Sub btn_clearall_list_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_clearall_list.Click

        ' Nothing is cleared when ThrustList is empty, the list view rows included.
        If ThrustList.Count > 0 Then

            ThrustList.Clear()
            ' Counter is shown in Aero_1.txt_CounterCheck, so both are reset together.
            Counter = 0
            Aero_1.txt_CounterCheck.Text = Counter
            ListView_StoredThrust.Items.Clear()
        End If

    End Sub

    Private Sub btn_close_storedvalues_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_close_storedvalues.Click

        Close()

    End Sub

    Private Sub Copyall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Copyall_Stored.Click

        ' Selecting every row makes SelectedItems cover the whole list.
        For Each li As ListViewItem In ListView_StoredThrust.Items
            li.Selected = True
        Next

        Dim s As String = String.Empty

        If ThrustList.Count = 0 Then

            MessageBox.Show("No items to copy")
            Exit Sub
        End If

        ' Each row needs a second subitem; only that Net Thrust text is copied, one value per
        ' line.
        For Each li As ListViewItem In ListView_StoredThrust.SelectedItems
            s &= li.SubItems(1).Text & vbCrLf
            Clipboard.SetText(s)
        Next

        MessageBox.Show(s, "Copied items")

    End Sub

    Private Sub Btn_Additem_Test_Click(ByVal sender As Object, ByVal e As EventArgs)

        ' dimension a new item as a listviewitem
        Dim itmListItem As New ListViewItem

        itmListItem.Text = "Test Label" 'add something to the new listview 
        ListView_StoredThrust.Items.Add(itmListItem)

        itmListItem.SubItems.Add("23")

    End Sub


    ''' <summary>
    ''' Writes ThrustList, not the list view, one entry per line; an existing file is overwritten.
    ''' </summary>
    Private Sub btn_Export_Stored_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_Export_Stored.Click

        'copies the 'stored' values to a text file for export

        Dim i As Integer = 0


        SaveFileDialog2.Title = "Specifiy Destination Filename"
        SaveFileDialog2.Filter = "Text Files (*.txt)|*.txt"
        SaveFileDialog2.FilterIndex = 1

        If SaveFileDialog2.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then

            txt_File_stored.Text = SaveFileDialog2.FileName


            'Open a streamwriter to write output to the datafile chosen in the dialog
            Dim objsw As New System.IO.StreamWriter(SaveFileDialog2.FileName)

            'begin exporting data by adding a line for every datapoint
            If ThrustList.Count <> 0 Then

                For i = 0 To ThrustList.Count - 1
                    objsw.WriteLine(ThrustList.Item(i))
                Next

            End If

            objsw.Close()
            objsw.Dispose()

        End If


    End Sub

End Class
