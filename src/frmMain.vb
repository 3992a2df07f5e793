''' <summary>
''' Polls a web page on load, on Button1 and on each timer tick, and pulls each entry's class, id,
''' link, name and trailing text out of its HTML with one regex. Each entry replaces the ListView
''' row keyed by its id. The row's Tag keeps the entry's state, so the next poll can tell when an
''' entry turns Available and send a push message. The settings dialog sets the interval and push
''' credentials, and a new check runs once it closes.
''' </summary>
Public Class frmMain
    Private Enum Availability As Integer
        Available
        UnAvailable
        CommingSoon
        Announcment
        Issue
    End Enum
    <STAThread()> _
    Public Shared Sub Main()
        Application.EnableVisualStyles()
        ' Must run before any window is created, otherwise it throws.
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New frmMain)
    End Sub

    Private Sub Check() Handles MyBase.Load, Button1.Click, Timer1.Tick
        Try
            ' The setting is in minutes, so 5 becomes 300000 ms.
            Timer1.Interval = frmSettings.nudIntervall.Value * 60000
            Timer1.Start()
            Dim web As New Net.WebClient
            For Each m As Match In Regex.Matches(web.DownloadString(LinkLabel1.Text), "<div class=""(\w+)"" id=""(.*?)""><a href=""(.*?)"">(.*?)</a>([^<]*)</div>")
                Dim state As Availability
                ' A class name that matches no Availability member is shown as Issue.
                If Not [Enum].TryParse(m.Groups(1).Value, state) Then state = Availability.Issue
                Dim number = m.Groups(2).Value, name = m.Groups(4).Value, old = ListView1.Items(number)
                ' A message goes out only when an entry changes to Available, not on every poll
                ' that still finds it available.
                If state = Availability.Available AndAlso (old Is Nothing OrElse old.Tag <> state) AndAlso frmSettings.chkPush.Checked Then
                    web.UploadValues(GetSetting(ProductName, "Settings", "PushUrl", "https://api.pushover.net/1/messages.json"), New Specialized.NameValueCollection From {{"token", frmSettings.txtToken.Text}, {"user", frmSettings.txtUser.Text}, {"message", name & " is available"}})
                End If
                ' Removing and then re-adding moves the refreshed row to the end of the list.
                ListView1.Items.RemoveByKey(number)
                ListView1.Items.Add(New ListViewItem({name, state.ToString, m.Groups(5).Value, number, Now, m.Groups(3).Value}) With {.Name = number, .Tag = state})
            Next
            lblNext.Text = Now.AddMilliseconds(Timer1.Interval).ToShortTimeString
        Catch ex As Exception
            lblNext.Text = ex.Message
        End Try
    End Sub

    Private Sub Button2_Click() Handles Button2.Click
        frmSettings.ShowDialog()
        frmSettings.Dispose()
        Check()
    End Sub

    Private Sub Link_Clicked(sender As Object, e As EventArgs) Handles LinkLabel1.LinkClicked, LinkLabel2.LinkClicked
        Try
            Process.Start(sender.Text)
        Catch
            ' If starting the link directly fails, xdg-open is tried instead.
            Process.Start("xdg-open", sender.Text)
        End Try
    End Sub
End Class
