''' <summary>
''' Drives both forms end to end against a local stub shop page, redirecting the push to a temp file
''' through the stored PushUrl setting. Settings are saved with Button1 before the main form is
''' shown, and showing it writes the expected push body. Deleting the file and then clicking main's
''' Button1 checks that no second push happens. The listed statuses and the 300000 ms timer interval
''' (5 × 60000) confirm that the saved values took effect.
''' </summary>
Public Class CheckTest
    <Fact>
    Public Sub CheckListsShopPushesOnceAndUsesSavedSettings()
        Dim settings As New frmSettings, main As New frmMain, posted = Path.GetTempFileName()
        SaveSetting(settings.ProductName, "Settings", "PushUrl", posted)
        settings.Show()
        settings.nudIntervall.Value = 5
        settings.chkPush.Checked = True
        settings.txtToken.Text = "tok"
        settings.txtUser.Text = "me"
        settings.Button1.PerformClick()
        main.LinkLabel1.Text = Path.GetFullPath("../../../../stubs/shop.html")
        main.Show()
        Assert.Equal("token=tok&user=me&message=Castle+is+available", File.ReadAllText(posted))
        File.Delete(posted)
        main.Button1.PerformClick()
        Assert.False(File.Exists(posted))
        Assert.Equal("Available CommingSoon Issue", String.Join(" ", From i As ListViewItem In main.ListView1.Items Select i.SubItems(1).Text))
        Assert.Equal(300000, main.Timer1.Interval)
        DeleteSetting(settings.ProductName, "Settings")
    End Sub
End Class
