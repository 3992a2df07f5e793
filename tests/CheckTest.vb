Public Class CheckTest
    <Fact>
    Public Sub CheckListsShopAndUsesSavedSettings()
        Dim settings As New frmSettings, main As New frmMain
        settings.Show()
        settings.nudIntervall.Value = 5
        settings.Button1.PerformClick()
        main.LinkLabel1.Text = Path.GetFullPath("../../../../stubs/shop.html")
        main.Show()
        main.Button1.PerformClick()
        Assert.Equal("Available CommingSoon Issue", String.Join(" ", From i As ListViewItem In main.ListView1.Items Select i.SubItems(1).Text))
        Assert.Equal(300000, main.Timer1.Interval)
        DeleteSetting(settings.ProductName, "Settings")
    End Sub
End Class
