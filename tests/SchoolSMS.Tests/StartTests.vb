Imports Xunit
Imports SMSReciever

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub MainWindowLoadsWithTheCountersOfTheCode()
        NewTrial()
        Dim frm As frmSMSReciever = StartMain()
        Try
            Assert.True(frm.Visible)
            For Each sbp As Windows.Forms.StatusBarPanel In {frm.sbpReceived, frm.sbpSent, frm.sbpInfo, frm.sbpFailed, frm.sbpParked, frm.sbpAdmin, frm.sbpUser}
                Assert.Equal("0", sbp.Text)
            Next
            Assert.Equal(Text("strAppLoad"), frm.lvwAppMessages.Items(0).SubItems(1).Text)
        Finally
            frm.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AWrongPasswordEndsTheProgram()
        NewTrial()
        SetPP("Su", "admin", "Sp", PrivateKey.Encrypt("secret"))
        Using p As Process = StartProgram()
            Try
                Answer("School SMS - Password", "=admin", "Tab", "=wrong", "Return")
                Answer(Text("strPassProtection"), "Return")
                Assert.True(p.WaitForExit(20000))
            Finally
                If Not p.HasExited Then p.Kill()
                NewTrial()
            End Try
        End Using
    End Sub

End Class
