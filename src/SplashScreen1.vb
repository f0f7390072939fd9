''' <summary>
''' Shown by My.MyApplication while Form1 is made; it shows the program's title.
''' </summary>
Public NotInheritable Class SplashScreen1
    Inherits System.Windows.Forms.Form

    Friend ApplicationTitle As New Label

    Public Sub New()
        ' With no border, no taskbar button and a centred 400 by 150 client area, only the title
        ' panel appears while Form1 is made.
        Me.FormBorderStyle = FormBorderStyle.None
        Me.StartPosition = FormStartPosition.CenterScreen
        Me.ShowInTaskbar = False
        Me.ClientSize = New System.Drawing.Size(400, 150)
        ' Docked to fill the client area and centred, the label puts the title in the middle of
        ' that panel.
        ApplicationTitle.Dock = DockStyle.Fill
        ApplicationTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        ApplicationTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold)
        ApplicationTitle.Text = My.Application.Info.Title
        Me.Controls.Add(ApplicationTitle)
    End Sub

End Class
