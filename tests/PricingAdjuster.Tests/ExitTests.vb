''' <summary>
''' Exit Program and the clear button beside it ask with DialogExit before Form1 closes.
''' </summary>
Public Class ExitTests

    ''' <summary>
    ''' Clicks the exit button and answers the dialog it shows with OK or Cancel.
    ''' </summary>
    Private Sub ClickAndAnswer(ByVal exitButton As Button, ByVal ok As Boolean)
        Dim answer As New Timer
        answer.Interval = 100
        AddHandler answer.Tick, Sub()
                                    Dim dialog As DialogExit = Application.OpenForms.OfType(Of DialogExit)().FirstOrDefault()
                                    If dialog IsNot Nothing Then
                                        answer.Stop()
                                        If ok Then dialog.OK_Button.PerformClick() Else dialog.Cancel_Button.PerformClick()
                                    End If
                                End Sub
        answer.Start()
        exitButton.PerformClick()
        answer.Dispose()
    End Sub

    <Fact>
    Public Sub EachExitButtonClosesOnOkAndStaysOnCancel()
        Using server As BackOfficeServer = BackOffice.Start()
            For Each useExitProgram As Boolean In {True, False}
                Using form As New Form1
                    form.Show()
                    Application.DoEvents()
                    Dim exitButton As Button = If(useExitProgram, form.Button_Exit, form.btExit)
                    ClickAndAnswer(exitButton, False)
                    Assert.True(form.Visible)
                    ClickAndAnswer(exitButton, True)
                    Assert.True(form.IsDisposed)
                End Using
            Next
        End Using
    End Sub

End Class
