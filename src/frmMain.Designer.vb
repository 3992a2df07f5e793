<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    Private Sub InitializeComponent()
        ListView1 = New ListView With {.View = View.Details, .Width = 780, .Height = 300}
        ColumnHeader1 = ListView1.Columns.Add("Article", 200)
        ColumnHeader2 = ListView1.Columns.Add("Status", 90)
        ColumnHeader3 = ListView1.Columns.Add("Price", 80)
        ColumnHeader4 = ListView1.Columns.Add("Number", 70)
        ColumnHeader5 = ListView1.Columns.Add("Checked", 130)
        ColumnHeader6 = ListView1.Columns.Add("Link", 200)
        Button1 = New Button With {.Text = "Check", .Top = 310}
        Button2 = New Button With {.Text = "Settings", .Left = 80, .Top = 310}
        Timer1 = New Timer
        Label1 = New Label With {.Text = "Next check:", .Left = 170, .Top = 315}
        lblNext = New Label With {.AutoSize = True, .Left = 270, .Top = 315}
        LinkLabel1 = New LinkLabel With {.Text = "http://localhost:8080/shop.html", .AutoSize = True, .Top = 340}
        LinkLabel2 = New LinkLabel With {.Text = "https://pushover.net", .AutoSize = True, .Left = 300, .Top = 340}
        Controls.AddRange({ListView1, Button1, Button2, Label1, lblNext, LinkLabel1, LinkLabel2})
        Text = "BB Availability Check"
        AutoSize = True
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents ListView1 As ListView
    Friend WithEvents ColumnHeader1 As ColumnHeader
    Friend WithEvents ColumnHeader2 As ColumnHeader
    Friend WithEvents ColumnHeader3 As ColumnHeader
    Friend WithEvents Button1 As Button
    Friend WithEvents Button2 As Button
    Friend WithEvents Timer1 As Timer
    Friend WithEvents Label1 As Label
    Friend WithEvents lblNext As Label
    Friend WithEvents ColumnHeader4 As ColumnHeader
    Friend WithEvents ColumnHeader5 As ColumnHeader
    Friend WithEvents ColumnHeader6 As ColumnHeader
    Friend WithEvents LinkLabel1 As LinkLabel
    Friend WithEvents LinkLabel2 As LinkLabel
End Class
