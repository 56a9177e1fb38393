''' <summary>The rules that set each rating's range from the box score, at their thresholds.</summary>
Public Class RuleTests

    <Fact>
    Public Sub FreeThrowsSplitAtSixTenthsAndFiveAttempts()
        Using f As New Form1
            Run(f, "FT", "HitFT", 2, "FTAll", 5)
            Assert.Equal("3-5", Ranges(f, "FT"))
            Run(f, "FT", "HitFT", 2, "FTAll", 4)
            Assert.Equal("1-5", Ranges(f, "FT"))
            Run(f, "FT", "HitFT", 3, "FTAll", 5)
            Assert.Equal("4-8", Ranges(f, "FT"))
            Run(f, "FT", "HitFT", 2, "FTAll", 3)
            Assert.Equal("3-8", Ranges(f, "FT"))
            Run(f, "FT", "HitFT", 0, "FTAll", 0)
            Assert.Equal("1-5", Ranges(f, "FT"))
        End Using
    End Sub

    <Fact>
    Public Sub RookieABandsFollowTimeShotsAndPosition()
        Using f As New Form1
            ' Time 12 belongs to the middle band.
            Run(f, "RookieA", "Time", 12, "Shot2PAll", 6, "Loc", 1, "Shot3PAll", 2, "Rate2P", 0.5, "Rate3P", 0)
            Assert.Equal("4-7 4-7 3-6 1-5 1-4", Ranges(f, "IS JS JR DR Sta"))
            ' Time 25 with 7 two-point attempts belongs to the last band.
            Run(f, "RookieA", "Time", 25, "Shot2PAll", 7, "Shot3PAll", 3, "Rate2P", 0.5)
            Assert.Equal("5-7 5-7 5-7 4-7 2-6", Ranges(f, "IS JS JR DR Sta"))
            ' So does any shorter Time with 7 or more.
            Run(f, "RookieA", "Time", 20, "Shot2PAll", 8, "Loc", 4, "Shot3PAll", 2, "Rate3P", 0.5)
            Assert.Equal("5-7 5-7 5-7 3-7 4-7", Ranges(f, "IS JS JR DR Sta"))
            ' Late, with few two-point attempts, guards split the two-point rate at 0.4.
            Run(f, "RookieA", "Time", 30, "Shot2PAll", 6, "Loc", 2, "Shot3PAll", 2, "Rate2P", 0.42)
            Assert.Equal("3-7 2-6 3-5 2-5 2-5", Ranges(f, "IS JS JR DR Sta"))
            ' Big men split on 2 three-point attempts and the three-point rate, then on the two-point rate.
            Run(f, "RookieA", "Time", 5, "Shot2PAll", 3, "Loc", 4, "Shot3PAll", 2, "Rate2P", 0.3, "Rate3P", 0.5)
            Assert.Equal("2-5 4-6 4-7 2-4 1-3", Ranges(f, "IS JS JR DR Sta"))
        End Using
    End Sub

    <Fact>
    Public Sub RookieBBandsFollowTimeStaminaStealsAndPosition()
        Using f As New Form1
            f.txtSta.Text = "4"
            Run(f, "RookieB", "Time", 30, "Steal", 1, "Loc", 4, "Ass", 2, "Rate3P", 0.45)
            Assert.Equal("2-4 3-7 3-5", Ranges(f, "PD HD PS"))
            ' Stamina 5 is high; 3 turnovers hold handling low while 5 assists lift passing.
            f.txtSta.Text = "5"
            Run(f, "RookieB", "Time", 25, "Steal", 0, "Loc", 1, "Ass", 5, "TOAll", 3)
            Assert.Equal("2-5 1-5 5-7", Ranges(f, "PD HD PS"))
            ' Early and tired, 3 steals set a forward's PD; 3 assists and a rate of 0.4 count as high.
            f.txtSta.Text = "2"
            Run(f, "RookieB", "Time", 5, "Steal", 3, "Loc", 3, "Ass", 3, "RateAll", 0.4)
            Assert.Equal("4-7 4-7 5-7", Ranges(f, "PD HD PS"))
        End Using
    End Sub

    <Fact>
    Public Sub RookieCBandsFollowTimeStaminaReboundsAndDefence()
        Using f As New Form1
            f.txtSta.Text = "2"
            Run(f, "RookieC", "Time", 10, "ORB", 1, "dRB", 4, "Loc", 2, "SB", 3, "Foul", 1)
            Assert.Equal("1-5 2-7 5-7", Ranges(f, "RB SB ID"))
            ' An empty stamina box counts as 0; 2 offensive rebounds and 3 fouls count as high.
            f.txtSta.Text = ""
            Run(f, "RookieC", "Time", 30, "ORB", 2, "dRB", 2, "Loc", 1, "SB", 0, "Foul", 3)
            Assert.Equal("3-4 1-3 1-4", Ranges(f, "RB SB ID"))
            ' Stamina 3 is the late high band; 6 defensive rebounds count as many.
            f.txtSta.Text = "3"
            Run(f, "RookieC", "Time", 25, "ORB", 0, "dRB", 6, "Loc", 3, "SB", 1, "Foul", 3)
            Assert.Equal("2-7 1-4 2-5", Ranges(f, "RB SB ID"))
            ' Early games have one band for any stamina.
            f.txtSta.Text = "4"
            Run(f, "RookieC", "Time", 10, "ORB", 1, "dRB", 4, "Loc", 2, "SB", 3, "Foul", 1)
            Assert.Equal("1-5 2-7 5-7", Ranges(f, "RB SB ID"))
            ' In the tired middle band, 6 or more defensive rebounds count as many whatever ORB.
            f.txtSta.Text = "1"
            Run(f, "RookieC", "Time", 15, "ORB", 1, "dRB", 7, "Loc", 2, "SB", 4, "Foul", 3)
            Assert.Equal("5-7 4-7 2-6", Ranges(f, "RB SB ID"))
        End Using
    End Sub

    <Fact>
    Public Sub PotentialSetsThePotentialRatingRange()
        Using f As New Form1
            For Each level In {"1 0-2", "2 3-4", "3 5-6", "4 7-8", "5 9-11"}
                f.ComboBox2.SelectedItem = level.Split(" "c)(0)
                Run(f, "POLevel")
                Assert.Equal(level.Split(" "c)(1), Ranges(f, "PO"))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CalcGivesZeroRatesForZeroAttempts()
        Using f As New Form1
            Run(f, "Calc")
            Assert.Equal(New Object() {0F, 0F, 0F}, {Field(f, "RateAll"), Field(f, "Rate2P"), Field(f, "Rate3P")})
            ' One three from four shots: no two-point attempt, so only that rate is zero.
            f.txtHitAll.Text = "1" : f.txtShotAll.Text = "4" : f.txtHit3P.Text = "1" : f.txt3PAll.Text = "4" : f.txtScore.Text = "3"
            Run(f, "Calc")
            Assert.Equal(New Object() {0.25F, 0F, 0.25F}, {Field(f, "RateAll"), Field(f, "Rate2P"), Field(f, "Rate3P")})
        End Using
    End Sub
End Class
