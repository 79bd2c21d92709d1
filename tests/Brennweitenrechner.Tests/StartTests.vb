Imports Brennweitenrechner

''' <summary>
''' These tests start the real application framework and press the info button, finding the forms
''' through Application.OpenForms.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub StartShowsSplashThenMainFormWithTheirVersions()
        Dim splashVersion As String = Nothing
        Dim mainVersion As String = Nothing
        Dim failure As Exception = Nothing
        Dim program As New Threading.Thread(
            Sub()
                Try
                    ' Running the project's application object shows the splash and then the main
                    ' form, as a normal start does. app.Run returns once the main form is closed.
                    Dim app = Global.Brennweitenrechner.My.MyProject.Application
                    ' Idle fires whenever the program's message queue runs empty. The handler
                    ' waits until the main form is visible, reads its version once and then closes
                    ' the form.
                    Dim onIdle As EventHandler =
                        Sub(sender, e)
                            Dim main = Application.OpenForms.OfType(Of Brenweitenrechner)().FirstOrDefault()
                            If mainVersion Is Nothing AndAlso main IsNot Nothing AndAlso main.Visible Then
                                mainVersion = main.LabelVersion.Text
                                main.Close()
                            End If
                        End Sub
                    AddHandler Application.Idle, onIdle
                    app.Run(New String() {})
                    RemoveHandler Application.Idle, onIdle
                Catch ex As Exception
                    failure = ex
                End Try
            End Sub)
        ' Windows Forms need a thread in a single-threaded apartment.
        program.SetApartmentState(Threading.ApartmentState.STA)
        program.Start()
        ' The splash is open while the main form loads; it is read from here, as its thread is busy.
        ' The program's thread may add a form while this one looks, so a failed look is tried again.
        Dim watch = Diagnostics.Stopwatch.StartNew()
        ' Join(50) lets this thread look for the splash about every 50 ms until the program ends,
        ' and the test gives up after 60 seconds.
        Do Until program.Join(50)
            Assert.True(watch.Elapsed.TotalSeconds < 60, "the main window did not close")
            Try
                Dim splash = Application.OpenForms.OfType(Of SplashScreen)().FirstOrDefault()
                If splash IsNot Nothing Then splashVersion = splash.LabelVersion.Text
            Catch ex As InvalidOperationException
            End Try
        Loop
        ' An exception on the program's thread is caught there and only surfaces here.
        Assert.Null(failure)
        Assert.Equal("Version 2.00", splashVersion)
        Assert.Equal("V:2.0", mainVersion)
    End Sub

    ''' <summary>
    ''' Clicking while the info window is open must give back the same window. Once it is closed,
    ''' the next click opens a new instance.
    ''' </summary>
    <Fact>
    Public Sub InfoButtonShowsOneInfoWindowWhileItIsOpen()
        Using main As New Brenweitenrechner()
            Raise(main.but_info, "Click", EventArgs.Empty)
            Dim info = Application.OpenForms.OfType(Of info_v2)().Single()
            Assert.True(info.Visible)
            Assert.True(info.TopMost)
            Raise(main.but_info, "Click", EventArgs.Empty)
            Assert.Same(info, Application.OpenForms.OfType(Of info_v2)().Single())
            info.Close()
            Raise(main.but_info, "Click", EventArgs.Empty)
            Dim again = Application.OpenForms.OfType(Of info_v2)().Single()
            Assert.NotSame(info, again)
            again.Close()
        End Using
    End Sub

End Class
