Imports Xunit
Imports SMSReciever

Public Class TrialTests

    Private Shared Sub SetTrial(ByVal daysAgo As Integer, ByVal startsLeft As Integer)
        SetPP("SCr", PrivateKey.Encrypt(CStr(Date.Today.AddDays(-daysAgo))), "SCr2", PrivateKey.Encrypt(CStr(startsLeft)), "Su", Nothing, "Sp", Nothing)
    End Sub

    <Fact>
    Public Sub AFirstStartRecordsTheTrial()
        NewTrial()
        StartMain().Close()
        Assert.Equal(Date.Today, CDate(PPValue("SCr")))
        Assert.Equal("29", PPValue("SCr2"))
        Assert.False(PrivateKey.boolRegistered)
        Dim about As New frmAbout
        about.Show()
        Assert.Contains(" 15 ", about.lblDaysLeft.Text)
        about.Close()
    End Sub

    <Fact>
    Public Sub EachStartUsesOneUpToTheLastDay()
        SetTrial(14, 1)
        StartMain().Close()
        Assert.Equal("0", PPValue("SCr2"))
    End Sub

    <Theory>
    <InlineData(15, 5)>
    <InlineData(0, 0)>
    <InlineData(-1, 5)>
    Public Sub WhenTheTrialRunsOutTheProgramEnds(ByVal daysAgo As Integer, ByVal startsLeft As Integer)
        SetTrial(daysAgo, startsLeft)
        Using p As Process = StartProgram()
            Try
                Answer(Text("strRegistration"), "n")
                Assert.True(p.WaitForExit(20000))
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

End Class
