''' <summary>
''' Shows one of several embedded bitmaps in a picture box, picked by name from a list box. Loading
''' the form fills the list, and each selection change uses the selected position to look up the
''' image in Resimler.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Lookup is by position: the nth bitmap is shown when the nth list name is picked.
    ''' </summary>
    Private ReadOnly Resimler() As Bitmap = {My.Resources._0dot047j, My.Resources._0dot27uf, My.Resources._104, My.Resources._104yazi,
        My.Resources._152, My.Resources._152yazi, My.Resources._22k, My.Resources._303, My.Resources._303yazi, My.Resources._470,
        My.Resources._470yazi, My.Resources._47m, My.Resources._47n100, My.Resources._5, My.Resources._5063vac, My.Resources._560nk,
        My.Resources._5n6250, My.Resources._5p6, My.Resources._8n2, My.Resources.dot33, My.Resources.p22, My.Resources.seriparalel,
        My.Resources.tip1, My.Resources.u22400}

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Names must stay in the same order and count as Resimler, because the list position is
        ' used to index that array.
        ListBox1.Items.AddRange({"0dot047j", "0dot27uf", "104", "104yazi", "152", "152yazi", "22k", "303", "303yazi", "470",
            "470yazi", "47m", "47n100", "5", "5063vac", "560nk", "5n6250", "5p6", "8n2", "dot33", "p22", "seriparalel", "tip1", "u22400"})
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        PictureBox1.Image = Resimler(ListBox1.SelectedIndex)
    End Sub
End Class
