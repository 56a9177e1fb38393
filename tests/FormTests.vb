''' <summary>The program's jobs, run as a user runs them: the start, and 模拟技能 on good and bad input.</summary>
Public Class FormTests

    <Fact>
    Public Sub StartShowsTheMainWindow()
        ' The path is quoted so a base directory containing spaces stays a single argument to
        ' mono, and UseShellExecute is off so the test holds the started process and can kill it.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ElreNia.exe") & """") With {.UseShellExecute = False}
        Using app = Process.Start(start)
            Try
                Dim found = False
                ' Polls up to 60 times at 500 ms, giving the window about 30 seconds to appear,
                ' while the HasExited check fails at once if the program quits instead.
                For i = 1 To 60
                    Threading.Thread.Sleep(500)
                    Assert.False(app.HasExited, "ElreNia ended at its start")
                    ' The title pattern is anchored at both ends, so only a window titled exactly
                    ' ElreNia Alpha counts, and xdotool exits with 0 only when it finds a match.
                    Using search = Process.Start(New ProcessStartInfo("xdotool", "search --name ""^ElreNia Alpha$""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        search.WaitForExit()
                        found = search.ExitCode = 0
                    End Using
                    If found Then Exit For
                Next
                Assert.True(found, "no window titled ElreNia Alpha")
            Finally
                ' Runs even when an assertion fails, so no program instance outlives the test.
                app.Kill()
            End Try
        End Using
    End Sub

    Private Shared Sub InRange(box As TextBox, min As Integer, max As Integer)
        ' CInt throws on empty or non-numeric text, which fails the test just as an out-of-range
        ' value does.
        Assert.InRange(CInt(box.Text), min, max)
    End Sub

    <Fact>
    Public Sub EstimateDrawsEveryRatingWithinItsRules()
        Using f = ShownForm()
            ' The ratings are drawn at random, so five rounds give more chances to catch a value
            ' outside its band.
            For round = 1 To 5
                Assert.Empty(Click(f))
                Assert.Equal("2", f.TextBox2.Text)
                InRange(f.txtJS, 5, 7)
                Assert.Equal(Color.Red, f.txtJS.ForeColor)
                InRange(f.txtJR, 5, 7)
                InRange(f.txtDR, 4, 7)
                InRange(f.txtIS, 5, 7)
                InRange(f.txtSta, 2, 6)
                InRange(f.txtFT, 4, 8)
                InRange(f.txtPO, 5, 6)
                InRange(f.txtExp, 1, 2)
                ' The drawn stamina picks the band of the later rules.
                Dim lowStamina = Val(f.txtSta.Text) < 3
                ' For example, a stamina of 2 allows 3 to 7 here and 3 to 4 for txtRB, while a
                ' stamina of 4 allows 2 to 5 here and 3 to 5 for txtRB.
                InRange(f.txtPD, If(lowStamina, 3, 2), If(lowStamina, 7, 5))
                InRange(f.txtHD, 4, 7)
                InRange(f.txtPS, 4, 7)
                InRange(f.txtRB, 3, If(lowStamina, 4, 5))
                InRange(f.txtShotBlock, 1, 3)
                InRange(f.txtID, 1, 4)
            Next
        End Using
    End Sub

    <Theory>
    <InlineData("txtHitAll", "18", "命中数不能多于投篮次数。", "txtHitAll txtShotAll")>
    <InlineData("txtHit3P", "9", "三分命中次数不能多于总投篮次数。", "txtHitAll txtHit3P")>
    <InlineData("txt3PAll", "18", "三分投篮次数不能多于总投篮次数。", "txt3PAll txtShotAll")>
    <InlineData("txtFTHit", "6", "罚球命中次数不能多于罚球次数。", "txtFTHit txtFTAll")>
    <InlineData("txtORB", "8", "前场篮板球数量不能多于篮板球总数。", "txtORB txtRBAll")>
    <InlineData("txtScore", "21", "总分输入错误。", "txtScore")>
    Public Sub InconsistentStatsDrawNothingAndStayMarkedUntilCorrected(box As String, bad As String, message As String, marked As String)
        Using f = ShownForm()
            Dim input = f.Controls.Find(box, True).Single()
            Dim good = input.Text
            ' Each name must match exactly one control anywhere on the form, or Single throws.
            Dim markedBoxes = marked.Split(" "c).Select(Function(name) f.Controls.Find(name, True).Single()).ToArray()
            input.Text = bad
            Assert.Contains(message, Click(f))
            Assert.All(markedBoxes, Sub(b) Assert.Equal(Color.Red, b.BackColor))
            ' An empty txtJS shows that no rating was drawn for the bad input.
            Assert.Equal("", f.txtJS.Text)
            input.Text = good
            ' The restored value must report nothing and clear the red marking from every listed
            ' box.
            Assert.Empty(Click(f))
            Assert.All(markedBoxes, Sub(b) Assert.NotEqual(Color.Red, b.BackColor))
        End Using
    End Sub
End Class
