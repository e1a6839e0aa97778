''' <summary>
''' The splash screen that My.MyApplication shows while the main window loads: the program's
''' title and version on a plain white form.
''' </summary>
Public NotInheritable Class Splash
    Inherits System.Windows.Forms.Form

    Friend WithEvents Title As New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter, .ForeColor = Color.MediumBlue, .Font = New Font("Microsoft Sans Serif", 18.0!)}

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ShowInTaskbar = False
        BackColor = Color.White
        ClientSize = New Size(420, 160)
        Title.Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString(2)
        Controls.Add(Title)
    End Sub

End Class
