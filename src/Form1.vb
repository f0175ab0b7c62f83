''' <summary>
''' Button click shows the download product dialog modally over this form, then disposes of it.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Using downloadProduct As New DownloadProductForm()
            downloadProduct.ShowDialog(Me)
        End Using
    End Sub
End Class
