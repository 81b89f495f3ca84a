''' <summary>
''' Starts the real application, moves its first open window once idle, closes it, then checks the
''' persisted location setting.
''' </summary>
Public Class StartTests

    <Xunit.Fact>
    Public Sub MovedWindowIsSavedOnExit()
        ' A stored X of 500 gives the point (220, 30).
        Dim place = New System.Drawing.Point(Global.My.MySettings.Default.FormLocation.X Mod 300 + 20, 30)
        Dim moveAndClose As System.EventHandler =
            Sub(sender, e)
                ' Idle fires repeatedly, so unhooking first makes this run only once.
                RemoveHandler System.Windows.Forms.Application.Idle, moveAndClose
                Dim form = System.Windows.Forms.Application.OpenForms(0)
                form.Location = place
                form.Close()
            End Sub
        AddHandler System.Windows.Forms.Application.Idle, moveAndClose

        Global.My.MyProject.Application.Run(New String() {})

        ' Rereads persisted values, so the check sees what was saved.
        Global.My.MySettings.Default.Reload()
        Xunit.Assert.Equal(place, Global.My.MySettings.Default.FormLocation)
    End Sub

End Class
