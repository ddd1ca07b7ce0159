' Saves the typed project title to the shared ProjectTitle and shows it as F1's caption, then
' closes.
Option Explicit On

Public Class frmProjectTitle

    Private Sub btn_saveProjTitle_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn_saveProjTitle.Click

        '19.12.13

        'assign the name of the project 

        ProjectTitle = txt_ProjectTitle.Text

        ' An empty title falls back to "Aero" plus CurrentVersion.
        If ProjectTitle = "" Then F1.Text = "Aero " & CurrentVersion Else F1.Text = ProjectTitle

        Me.Close()

    End Sub


End Class
