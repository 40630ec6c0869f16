''' <summary>
''' With default settings, the test expects $1,250.00 of credits and $1,500.00 on each of the four
''' progressive labels.
''' </summary>
Public Class LauncherTests
    <Fact>
    Public Sub FirstStartShowsDefaultCreditsAndProgressives()
        Dim launcher = OpenLauncher()
        Assert.Equal("$1,250.00", launcher.PlayerCash.Text)
        For Each l In {launcher.BigSevenProgLabel, launcher.KenoProgLabel, launcher.SuperBallProgLabel, launcher.DeuceProgLabel}
            Assert.Equal("$1,500.00", l.Text)
        Next
    End Sub
End Class
