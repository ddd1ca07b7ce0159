''' <summary>
''' A small form whose Button1 appends the number 5 to Lst_DebugRead on each click, and Btn_Close
''' closes it.
''' </summary>
Public Class frm_DebugRead

    Private Sub Btn_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Close.Click

        Me.Close()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Each click adds another entry, so repeated clicks stack duplicates because the form
        ' never clears the list.
        Lst_DebugRead.Items.Add(5)

    End Sub
End Class
