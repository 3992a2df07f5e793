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
End Class
