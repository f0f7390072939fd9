''' <summary>
''' The form's status bar, holding a progress bar that is drawn inside one of its panels.
''' </summary>
Public Class ProgressStatus
    Inherits System.Windows.Forms.StatusBar

    Public progressBar As New ProgressBar

    Public Sub New()
        progressBar.Hide()
        Me.Controls.Add(progressBar)
    End Sub

    ''' <summary>
    ''' The index in Panels of the panel that shows progressBar; that panel is then owner-drawn.
    ''' </summary>
    Public WriteOnly Property setProgressBar() As Integer
        Set(ByVal value As Integer)
            Me.Panels(value).Style = StatusBarPanelStyle.OwnerDraw
        End Set
    End Property

    Private Sub PlaceProgressBar(ByVal sender As Object, ByVal e As StatusBarDrawItemEventArgs) Handles Me.DrawItem
        progressBar.Bounds = e.Bounds
        progressBar.Show()
    End Sub

End Class
