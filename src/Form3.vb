Public Class Form3

        Dim item As String()

    Private Sub Form3_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ListView1.FullRowSelect = True

        If My.Settings.mode = "sombre" Then
            ListView1.BackColor = Color.FromArgb(44, 46, 51)
            ListView1.ForeColor = Color.White
        End If

        ListView1.SmallImageList = Form1.ImageList1

        ' Reads entries 0 through 196, so 197 rows; ElementAt throws if pays_infos holds fewer.
        Dim i As Integer = 0
        Do
            item = Form1.pays_infos.Values.ElementAt(i)
            ' Each row takes its image by its country key, since ImageList1's order differs from
            ' that of pays_infos ("Guinée équatoriale" and "Guinée").
            ListView1.Items.Add(New ListViewItem({Form1.pays_infos.Keys.ElementAt(i), item(0), item(1), item(2), item(3)}, Form1.pays_infos.Keys.ElementAt(i)))
            i += 1
        Loop Until i > 196

    End Sub

    Private Sub ListView1_ColumnClick(sender As Object, e As ColumnClickEventArgs) Handles ListView1.ColumnClick
        ' Sorting starts at None, so the first click sorts ascending.
        If ListView1.Sorting = SortOrder.Ascending Then
            ListView1.Sorting = SortOrder.Descending
        Else
            ListView1.Sorting = SortOrder.Ascending
        End If

        ' Appeler ListView.Sort pour déclencher le tri.
        ListView1.ListViewItemSorter = New ListViewItemComparer(e.Column, ListView1.Sorting)
        ListView1.Sort()
    End Sub

End Class
