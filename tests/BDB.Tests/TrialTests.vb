''' <summary>
''' Seeds the run counter before start so that the program opens the registration form. It then
''' checks that a made-up key leaves the form open.
''' </summary>
Public Class TrialTests

    ''' <summary>The run counter as the program keeps it: encrypted with the drive serial.</summary>
    Private Shared Sub ThirtyRuns(ByVal app As App)
        app.Sql("INSERT INTO pocetspusteni (pocetrow) VALUES (@p1)", New BDB.M1.Simple3Des(BDB.M1.driveSerial).EncryptData("30"))
    End Sub

    <Fact>
    Public Sub AfterThirtyRunsTheRegistrationFormIsShownAndAMadeUpKeyIsRefused()
        Using app As New App(prepare:=AddressOf ThirtyRuns)
            Assert.True(app.HasWindow("Registration"))
            Dim form = App.Windows("Registration").First()
            ' The click lands inside the form, so the typed text and the Tab presses reach its
            ' fields in order.
            App.Shell("mousemove --window " & form & " 200 65 click 1")
            app.Type("T123")
            app.Key("Tab")
            app.Type("1A-2B/1-2")
            app.Key("Tab")
            app.Type("abcdef")
            ' The 7 s pause gives the key check time to finish before the test looks for the form
            ' again.
            app.Key("Return", 7000)
            Assert.True(app.HasWindow("Registration"))
        End Using
    End Sub

End Class
