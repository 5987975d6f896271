''' <summary>
''' The splash screen that My.MyApplication shows while the main window loads: the application's
''' title and version.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        FormBorderStyle = FormBorderStyle.None
        StartPosition = FormStartPosition.CenterScreen
        ClientSize = New Size(320, 110)
        BackColor = SystemColors.Highlight
        Controls.Add(New Label With {.Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter,
            .Font = New Font("Arial", 12.0!, FontStyle.Bold),
            .Text = My.Application.Info.Title & vbCrLf & "Version " & My.Application.Info.Version.ToString()})
    End Sub
End Class
