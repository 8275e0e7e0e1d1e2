''' <summary>
''' Checks that the entry point opens Form3 as "Addons" and returns once it closes, and that Form3
''' builds with its images. The first test runs the entry point on a separate thread that writes its
''' results into local variables.
''' </summary>
Public Class LauncherTests

    ' Startet das Programm über seinen eigenen Einstiegspunkt (My.Application) und
    ' schließt das Hauptfenster, sobald die Nachrichtenschleife läuft.
    <Fact>
    Public Sub StartOpensAddonsWindowAndEndsWhenItCloses()
        Dim mainForm As Form = Nothing
        Dim failure As Exception = Nothing
        ' The entry point blocks in a message loop, so it runs off the test thread, and any
        ' exception is kept in failure.
        Dim ui As New Thread(
            Sub()
                Try
                    AddHandler Application.Idle,
                        Sub()
                            ' Idle fires repeatedly, so the Nothing check closes only the first
                            ' opened form, once.
                            If mainForm Is Nothing AndAlso Application.OpenForms.Count > 0 Then
                                mainForm = Application.OpenForms(0)
                                mainForm.Close()
                            End If
                        End Sub
                    ' The argument array holds one element, an empty string array for Main's
                    ' arguments.
                    GetType(Form3).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs an STA thread.
        ui.SetApartmentState(ApartmentState.STA)
        ui.Start()
        ' A timeout here means closing the form did not end the message loop.
        Assert.True(ui.Join(TimeSpan.FromSeconds(60)), "Das Programm endet nicht, wenn sein Fenster geschlossen wird.")
        Assert.Null(failure)
        Assert.IsType(Of Form3)(mainForm)
        Assert.Equal("Addons", mainForm.Text)
    End Sub

    <Fact>
    Public Sub AddonsWindowLoadsItsEmbeddedResources()
        Using addons As New Form3()
            Assert.Equal("Addons", addons.Text)
            Assert.NotNull(addons.BackgroundImage)
            Assert.NotNull(addons.Icon)
            Assert.Equal(34, addons.Controls.OfType(Of PictureBox)().Count())
            For Each name In {"PictureBox8", "PictureBox10", "PictureBox11"}
                Dim tile = CType(addons.Controls(name), PictureBox)
                Assert.NotNull(tile.BackgroundImage)
                Assert.Equal(Cursors.Hand, tile.Cursor)
            Next
        End Using
    End Sub
End Class
