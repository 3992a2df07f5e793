Public Class CheckTest
    <Fact>
    Public Sub CheckListsShopArticles()
        Dim main As New frmMain
        main.LinkLabel1.Text = Path.GetFullPath("../../../../stubs/shop.html")
        main.Show()
        main.Button1.PerformClick()
        Assert.Equal("Available CommingSoon Issue", String.Join(" ", From i As ListViewItem In main.ListView1.Items Select i.SubItems(1).Text))
        Assert.Equal(900000, main.Timer1.Interval)
    End Sub
End Class
