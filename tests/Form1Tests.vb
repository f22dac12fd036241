Imports Xunit

Public Class Form1Tests

    <Fact>
    Public Sub ListsTheTwentyFourPicturesAndShowsThePickedOne()
        Using form As New Form1()
            ' Show raises Load, which is what fills the list box.
            form.Show()
            Assert.Equal(24, form.ListBox1.Items.Count)
            Assert.Equal("0dot047j", form.ListBox1.Items(0))
            Assert.Equal("u22400", form.ListBox1.Items(23))
            ' Selecting each index in turn hits every Resimler entry, so an image array shorter
            ' than the name list would throw here.
            For i As Integer = 0 To 23
                form.ListBox1.SelectedIndex = i
                Assert.IsType(Of System.Drawing.Bitmap)(form.PictureBox1.Image)
            Next
        End Using
    End Sub
End Class
