''' <summary>
''' Runs the program's Main on its own STA thread, waits for an UpdateManager form to appear, checks
''' its title, image and icon, then closes it and expects the program to end.
''' </summary>
Public Class StartTests

    ' Job 1: the start opens the Update Manager as the main window, and closing it ends the program.
    <Fact>
    Public Sub StartOpensUpdateManagerAndEndsWhenItCloses()
        Dim failure As Exception = Nothing
        Dim program As New System.Threading.Thread(
            Sub()
                Try
                    DaldaLor.My.MyApplication.Main(New String() {})
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms needs a single-threaded apartment, and this must be set before Start.
        program.SetApartmentState(System.Threading.ApartmentState.STA)
        program.Start()

        Dim shown As DaldaLor.UpdateManager = Nothing
        ' Also stops if the program thread dies first, so the asserts fail instead of hanging.
        Do While shown Is Nothing AndAlso program.IsAlive
            System.Threading.Thread.Sleep(100)
            shown = System.Windows.Forms.Application.OpenForms.OfType(Of DaldaLor.UpdateManager)().FirstOrDefault()
        Loop
        Assert.Null(failure)
        Assert.NotNull(shown)
        Assert.Equal("Pelvavo Tec Update Manager", shown.Text)
        Assert.NotNull(shown.Panel1.BackgroundImage)
        ' A new Form carries the default icon.
        Assert.NotSame(New System.Windows.Forms.Form().Icon, shown.Icon)

        ' Close must run on the form's own UI thread.
        shown.Invoke(Sub() shown.Close())
        Assert.True(program.Join(30000))
        Assert.Null(failure)
    End Sub

End Class
