Partial Public Class Form1
    ''' <summary>
    ''' Captions are set here at run time, so any text set in the designer is replaced when the form
    ''' loads.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "ElreNia Alpha"
        Label1.Text = "星级指标（1～5）"
        Label2.Text = "潜力（1～5）"
        Label3.Text = "位置"
        Label4.Text = "整体能力"
        Label5.Text = "上阵时间（分钟）"
        Label6.Text = "命中"
        Label7.Text = "三分命中"
        Label8.Text = "罚中"
        Label9.Text = "进攻篮板"
        Label10.Text = "篮板总数"
        Label11.Text = "助攻"
        Label12.Text = "失误"
        Label13.Text = "抢断"
        Label14.Text = "盖帽"
        Label15.Text = "犯规"
        Label16.Text = "得分"
        Label17.Text = "中"
        Label18.Text = "投"
        Label19.Text = "中"
        Label20.Text = "投"
        Label21.Text = "中"
        Label22.Text = "投"
        btnEstimate.Text = "模拟技能"
        Label23.Text = "跳投"
        Label24.Text = "范围"
        Label25.Text = "外防"
        Label26.Text = "控球"
        Label27.Text = "运球"
        Label28.Text = "传球"
        Label29.Text = "内投"
        Label30.Text = "内防"
        Label31.Text = "篮板"
        Label32.Text = "盖帽"
        Label33.Text = "体能"
        Label34.Text = "罚球"
        Label35.Text = "经验"
        Label36.Text = "薪金"
        Label37.Text = "潜力"
        ' The made and attempted boxes for field goals, threes and free throws get one shared
        ' width.
        txtHitAll.Width = 44
        txtShotAll.Width = 44
        txtHit3P.Width = 44
        txt3PAll.Width = 44
        txtFTHit.Width = 44
        txtFTAll.Width = 44
        GroupBox1.Text = "基础数据"
        ' Titles of the stat group boxes are cleared, so the label inside each box names its stat.
        GroupBox2.Text = ""
        GroupBox3.Text = ""
        GroupBox4.Text = ""
        GroupBox5.Text = ""
        GroupBox6.Text = ""
        GroupBox7.Text = ""
        GroupBox8.Text = ""
        GroupBox9.Text = ""
        GroupBox10.Text = ""
        GroupBox11.Text = ""
        GroupBox12.Text = ""
        GroupBox13.Text = ""
        ColorTmp = ComboBox4.BackColor
        ' Rnd is seeded from the timer once, here, so all later draws follow one sequence.
        Randomize()
    End Sub
    ''' <summary>
    ''' Returns a whole number from Min to Max inclusive, also left in SkillRND. Rnd() is at least 0
    ''' and below 1, so scaling by (Max - Min + 1) and truncating gives 0 to Max - Min before Min is
    ''' added. Example: Min 3, Max 5 gives 3 * Rnd() in [0, 3), Int of 0, 1 or 2, so 3, 4 or 5. With
    ''' Min equal to Max the result is always Min.
    ''' </summary>
    Function EstimateRND(ByVal Min As Integer, ByVal Max As Integer)
        '项目：新人生成软件
        '功能：产生技能随机数
        ' Int truncates before CInt converts, so the value is never rounded up past Max.
        SkillRND = CInt(Int((Max - Min + 1) * Rnd()) + Min)
        Return SkillRND
        '项目结束
    End Function
    ''' <summary>
    ''' Sets the free-throw skill range from the made-to-attempted ratio, with 0.6 and 5 attempts as
    ''' cutoffs. A ratio of exactly 0.6 counts as high, and exactly 5 attempts counts as enough.
    ''' No attempts count as a low rate, as the shooting rates in Calc count 0.
    ''' </summary>
    Private Sub FT()
        ' Low rate on 5 or more attempts narrows the range to 3 to 5.
        If HitFT / FTAll < 0.6 And FTAll >= 5 Then
            FTMax = 5
            FTMin = 3
        ElseIf (FTAll = 0 Or HitFT / FTAll < 0.6) And FTAll < 5 Then
            FTMax = 5
            FTMin = 1
        ElseIf HitFT / FTAll >= 0.6 And FTAll >= 5 Then
            FTMax = 8
            FTMin = 4
        ElseIf HitFT / FTAll >= 0.6 And FTAll < 5 Then
            FTMax = 8
            FTMin = 3
        End If
    End Sub
End Class
