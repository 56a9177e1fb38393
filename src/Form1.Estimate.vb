Partial Public Class Form1
    ''' <summary>
    ''' Inputs are read and checked once by Calc; a failed check ends the click before any draw.
    ''' Only the ranges and random draws repeat while SalaryCheck returns False. The counter stops
    ''' the loop after 1001 extra rounds, so the click always returns.
    ''' </summary>
    Private Sub btnEstimate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimate.Click
        Dim n As Integer
        CheckColor()
        If Not Calc() Then Exit Sub
        FT()
        POLevel()
        OutputData()

        While SalaryCheck() = False
            FT()
            POLevel()
            OutputData()
            n += 1
            If n > 1000 Then
                Exit While
            End If
        End While
    End Sub

    ''' <summary>
    ''' The estimate loop keeps redrawing for as long as this returns False.
    ''' </summary>
    Function SalaryCheck()
        Return True
    End Function

    Private Sub CheckColor()
        txtHitAll.BackColor = ColorTmp
        txtShotAll.BackColor = ColorTmp
        txtHit3P.BackColor = ColorTmp
        txt3PAll.BackColor = ColorTmp
        txtFTHit.BackColor = ColorTmp
        txtFTAll.BackColor = ColorTmp
        txtORB.BackColor = ColorTmp
        txtRBAll.BackColor = ColorTmp
        txtScore.BackColor = ColorTmp
    End Sub

    '数据输出
    Private Sub OutputData()
        ' Every rating shown here is a fresh random draw between its Min and Max. The bounds
        ' therefore have to be set before the matching draw line.
        TextBox2.Text = CStr(Loc)        '位置

        RookieA()
        SkillJS = EstimateRND(JSMin, JSMax)            '投篮技术
        txtJS.Text = CStr(SkillJS)
        ' The colour follows the drawn shooting value: 5 and above is red, 3 or 4 is blue, and
        ' anything lower is black.
        If SkillJS >= 5 Then
            txtJS.ForeColor = Color.Red
        ElseIf SkillJS > 2 And SkillJS < 5 Then
            txtJS.ForeColor = Color.Blue
        Else
            txtJS.ForeColor = Color.Black
        End If

        FT()
        txtFT.Text = CStr(EstimateRND(FTMin, FTMax))      '罚球

        txtSta.Text = CStr(EstimateRND(StaMin, StaMax))      '体力
        txtJR.Text = CStr(EstimateRND(JRMin, JRMax))      '范围
        txtDR.Text = CStr(EstimateRND(DRMin, DRMax))      '运球
        txtIS.Text = CStr(EstimateRND(ISMin, ISMax))       '内线得分
        RookieB()
        txtHD.Text = CStr(EstimateRND(HDMin, HDMax))        '控球
        txtPD.Text = CStr(EstimateRND(PDMin, PDMax))        '外防
        txtPS.Text = CStr(EstimateRND(PSMin, PSMax))        '传球技术
        RookieC()
        txtID.Text = CStr(EstimateRND(IDMin, IDMax))        '内线防守
        txtRB.Text = CStr(EstimateRND(RBMin, RBMax))        '篮板
        txtShotBlock.Text = CStr(EstimateRND(SBMin, SBMax))        '盖帽
        ' Experience always uses the fixed bounds 1 and 2, whatever the position or level.
        txtExp.Text = CStr(EstimateRND(1, 2))        '经验值
        ' POMin and POMax come from POLevel. If no level case matched, they keep their earlier
        ' values, which are 0 before any match.
        txtPO.Text = CStr(EstimateRND(POMin, POMax))         '潜力
    End Sub

    '数据整理
    Private Function Calc() As Boolean
        '出场时间
        Time = CInt(Val(txtTime.Text))
        '投篮命中数
        HitAll = CInt(Val(txtHitAll.Text))
        ' Val takes the leading number of the text and gives 0 when there is none, so an empty box
        ' counts as zero. CInt then rounds halves to the even integer, so "6.5" gives 6 and "7.5"
        ' gives 8.
        ShotAll = CInt(Val(txtShotAll.Text))
        ' Each failed check colours the conflicting boxes red, moves focus to one of them and
        ' returns False.
        If HitAll > ShotAll Then
            MsgBox("命中数不能多于投篮次数。", MsgBoxStyle.OkOnly, "输入错误")
            txtHitAll.BackColor = Color.Red
            txtShotAll.BackColor = Color.Red
            txtHitAll.Focus()
            Return False
        End If

        '三分命中数
        Hit3P = CInt(Val(txtHit3P.Text))
        Shot3PAll = CInt(Val(txt3PAll.Text))

        '两分数计算
        Hit2P = HitAll - Hit3P
        ' The totals include three-pointers, so two-point figures are differences. For example, 10
        ' hits with 3 threes gives 7, and 20 shots with 8 threes gives 12. The checks below flag
        ' inputs where these would go negative.
        Shot2PAll = ShotAll - Shot3PAll

        If Hit3P > HitAll Then
            MsgBox("三分命中次数不能多于总投篮次数。", MsgBoxStyle.OkOnly, "输入错误")
            txtHitAll.BackColor = Color.Red
            txtHit3P.BackColor = Color.Red
            txtHitAll.Focus()
            Return False
        End If

        If Shot3PAll > ShotAll Then
            MsgBox("三分投篮次数不能多于总投篮次数。", MsgBoxStyle.OkOnly, "输入错误")
            txt3PAll.BackColor = Color.Red
            txtShotAll.BackColor = Color.Red
            txtShotAll.Focus()
            Return False
        End If

        If Hit3P > Shot3PAll Or Hit2P > Shot2PAll Then
            MsgBox("命中数不能多于投篮次数。", MsgBoxStyle.OkOnly, "输入错误")
            txtHit3P.BackColor = Color.Red
            txt3PAll.BackColor = Color.Red
            txtHit3P.Focus()
            Return False
        End If

        '罚球
        HitFT = CInt(Val(txtFTHit.Text))
        FTAll = CInt(Val(txtFTAll.Text))

        If HitFT > FTAll Then
            MsgBox("罚球命中次数不能多于罚球次数。", MsgBoxStyle.OkOnly, "输入错误")
            txtFTHit.BackColor = Color.Red
            txtFTAll.BackColor = Color.Red
            txtFTHit.Focus()
            Return False
        End If

        '篮板
        ORB = CInt(Val(txtORB.Text))            '前场篮板
        RBAll = CInt(Val(txtRBAll.Text))           '合计篮板

        If ORB > RBAll Then
            MsgBox("前场篮板球数量不能多于篮板球总数。", MsgBoxStyle.OkOnly, "输入错误")
            txtORB.BackColor = Color.Red
            txtRBAll.BackColor = Color.Red
            txtORB.Focus()
            Return False
        End If

        ' Defensive rebounds are the total minus offensive ones, e.g. 9 total with 3 offensive
        ' gives 6. The check above keeps this from going below zero.
        dRB = RBAll - ORB                       '后场篮板

        '其他数据
        TOAll = CInt(Val(txtTO.Text))           '失误
        Steal = CInt(Val(txtSteal.Text))        '抢断
        SB = CInt(Val(txtSB.Text))              '盖帽
        Foul = CInt(Val(txtFoul.Text))          '犯规
        Score = CInt(Val(txtScore.Text))        '得分

        ' Points must equal two-point makes times 2, plus threes times 3, plus free throws. For
        ' example, 7, 3 and 4 give 14 + 9 + 4 = 27.
        If Score <> (Hit2P * 2 + Hit3P * 3 + HitFT) Then
            MsgBox("总分输入错误。", MsgBoxStyle.OkOnly, "输入错误")
            txtScore.BackColor = Color.Red
            txtScore.Focus()
            Return False
        End If
        Ass = CInt(Val(txtAss.Text))            '助攻

        '投篮命中率计算
        If ShotAll = 0 Then
            ' With no attempts the rate stays 0 instead of 0/0, which gives NaN for this floating
            ' division. Otherwise a rate is a fraction from 0 to 1, e.g. 7 of 12 gives about
            ' 0.583.
            RateAll = 0
        Else
            RateAll = CSng(HitAll / ShotAll)
        End If
        If Shot2PAll = 0 Then
            Rate2P = 0
        Else
            Rate2P = CSng(Hit2P / Shot2PAll)
        End If
        If Shot3PAll = 0 Then
            Rate3P = 0
        Else
            Rate3P = CSng(Hit3P / Shot3PAll)
        End If

        ' Positions map to 1 through 5, from PG to C. With no match, Loc keeps its previous value,
        ' which starts at 0, and OutputData shows that value.
        Select Case cboxLocation.SelectedItem
            Case "PG"
                Loc = 1
            Case "SG"
                Loc = 2
            Case "SF"
                Loc = 3
            Case "PF"
                Loc = 4
            Case "C"
                Loc = 5
            Case Else
        End Select
        Return True
    End Function

    ''' <summary>
    ''' A higher grade gives a higher SLv, from 4500 for A+ down to 800 for D. An unlisted grade
    ''' leaves SLv unchanged.
    ''' </summary>
    Private Sub SalaryLevel()
        Select Case ComboBox4.SelectedItem
            Case "A+"
                SLv = 4500
            Case "A"
                SLv = 4000
            Case "A-"
                SLv = 3700
            Case "B+"
                SLv = 3300
            Case "B"
                SLv = 2800
            Case "B-"
                SLv = 2400
            Case "C+"
                SLv = 2000
            Case "C"
                SLv = 1600
            Case "C-"
                SLv = 1100
            Case "D"
                SLv = 800
            Case Else
        End Select
    End Sub
    ''' <summary>
    ''' A higher level gives a higher potential range, from 0 to 2 at level 1 up to 9 to 11 at
    ''' level 5. Any other selection leaves the bounds unchanged.
    ''' </summary>
    Private Sub POLevel()
        Select Case ComboBox2.SelectedItem
            Case 5
                POMax = 11
                POMin = 9
            Case 4
                POMax = 8
                POMin = 7
            Case 3
                POMax = 6
                POMin = 5
            Case 2
                POMax = 4
                POMin = 3
            Case 1
                POMax = 2
                POMin = 0
            Case Else
        End Select
    End Sub
End Class
