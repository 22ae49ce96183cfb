' Handles the version dialog's two controls: the close button dismisses the form, and the link
' label opens the home page in a separate process.
Imports System.Windows.Forms

Public Class frmVersion

#Region "閉じる処理"
    Private Sub btClose_Click(sender As Object, e As EventArgs) Handles btClose.Click

        Try
            Me.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        End Try
    End Sub

    Private Sub llbHomePage_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles llbHomePage.LinkClicked

        Try
            System.Diagnostics.Process.Start("http://www.homepage.example/")

        Catch ex As Exception
            ' A failed launch is shown to the user instead of being thrown, so the dialog stays
            ' open.
            MessageBox.Show(ex.Message)

        End Try
    End Sub

#End Region

End Class
