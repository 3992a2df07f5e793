''' <summary>
''' When Button1 is clicked, writes the interval, push flag, token and user fields to the
''' application's registry settings.
''' </summary>
Public Class frmSettings
    Private Sub Button1_Click() Handles Button1.Click
        SaveSetting(ProductName, "Settings", "Intervall", nudIntervall.Value)
        SaveSetting(ProductName, "Settings", "Push", chkPush.Checked)
        SaveSetting(ProductName, "Settings", "Token", txtToken.Text)
        SaveSetting(ProductName, "Settings", "User", txtUser.Text)
    End Sub
End Class
