''' <summary>
''' Shows the current version, prefixed with "v", when the form loads, and opens a web address when
''' the link label is clicked.
''' </summary>
Public Class frmAbout

    Private Sub frmAbout_Load(sender As Object, e As EventArgs) Handles Me.Load
        Label_Description.Text = "v" & CurrentVersion
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("www.sample-author.example")
    End Sub

End Class
