Imports System.Windows.Forms
Imports ElleRia
Imports Xunit

Public Class frmVersionTests

    <Fact>
    Public Sub OpensWithPictureAndIcon()
        Using form As New frmVersion()
            form.Show()
            Assert.True(form.Visible)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
            ' Compared by reference with a plain new Form's icon, so frmVersion must carry its
            ' own.
            Assert.NotSame(New Form().Icon, form.Icon)
        End Using
    End Sub

    <Fact>
    Public Sub CloseButtonClosesTheDialog()
        Dim form As New frmVersion()
        form.Show()
        CType(form.Controls("btClose"), Button).PerformClick()
        ' Closing a modeless form disposes it, so IsDisposed shows that btClose closed the dialog.
        Assert.True(form.IsDisposed)
    End Sub

End Class
