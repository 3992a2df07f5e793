<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSettings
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
        Label1 = New Label With {.Text = "Check every", .Left = 10, .Top = 14}
        nudIntervall = New NumericUpDown With {.Minimum = 1, .Maximum = 1440, .Value = GetSetting(ProductName, "Settings", "Intervall", 15), .Left = 110, .Top = 10, .Width = 60}
        Label2 = New Label With {.Text = "minutes", .Left = 180, .Top = 14}
        GroupBox1 = New GroupBox With {.Text = "Pushover", .Left = 10, .Top = 40, .Width = 260, .Height = 110}
        chkPush = New CheckBox With {.Text = "Push", .Checked = GetSetting(ProductName, "Settings", "Push", False), .Left = 10, .Top = 20}
        Label3 = New Label With {.Text = "Token", .Left = 10, .Top = 50}
        txtToken = New TextBox With {.Text = GetSetting(ProductName, "Settings", "Token"), .Left = 110, .Top = 47}
        Label4 = New Label With {.Text = "User", .Left = 10, .Top = 80}
        txtUser = New TextBox With {.Text = GetSetting(ProductName, "Settings", "User"), .Left = 110, .Top = 77}
        GroupBox1.Controls.AddRange({chkPush, Label3, txtToken, Label4, txtUser})
        Button1 = New Button With {.Text = "Save", .DialogResult = DialogResult.OK, .Left = 110, .Top = 160}
        Button3 = New Button With {.Text = "Cancel", .DialogResult = DialogResult.Cancel, .Left = 195, .Top = 160}
        Controls.AddRange({Label1, nudIntervall, Label2, GroupBox1, Button1, Button3})
        Text = "Settings"
        AutoSize = True
    End Sub

    'Required by the Windows Form Designer
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button3 As Button
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents txtToken As TextBox
    Friend WithEvents txtUser As TextBox
    Friend WithEvents chkPush As CheckBox
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents nudIntervall As NumericUpDown
    Friend WithEvents Button1 As Button
End Class
