' Declares the designer-side half of a Windows Forms window. The constructor builds the controls
' and then `Dispose` tears them down. The form's controls are combo boxes, labels inside group
' boxes, one button and text boxes whose names mirror the counter and skill fields declared at the
' end. Those trailing fields hold per-form state in three groups: integer game counters, integer
' skill values with a Max/Min pair per skill, and Single rates. All of them start at zero until
' other code assigns them, and they keep their values between event handlers for as long as the
' form instance lives.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent must run before anything reads a control field, because every WithEvents
    ''' field below stays Nothing until it assigns them, and touching one earlier throws
    ''' NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed, releasing its window handle
        ' and child controls, even if disposing the component container throws.
        Try
            ' When disposing is False the call comes from finalization, so managed objects are
            ' left alone. The container is Nothing when no designer component needed one, hence
            ' the null check.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend exposes each control to the rest of the assembly. WithEvents lets methods attach to
    ''' its events with Handles clauses, and assigning a new control to the field moves those
    ''' handlers onto the new instance.
    ''' </summary>
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents cboxLocation As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtTime As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtShotAll As System.Windows.Forms.TextBox
    Friend WithEvents txtHitAll As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txt3PAll As System.Windows.Forms.TextBox
    Friend WithEvents txtHit3P As System.Windows.Forms.TextBox
    Friend WithEvents txtFTAll As System.Windows.Forms.TextBox
    Friend WithEvents txtFTHit As System.Windows.Forms.TextBox
    Friend WithEvents txtORB As System.Windows.Forms.TextBox
    Friend WithEvents txtRBAll As System.Windows.Forms.TextBox
    Friend WithEvents txtAss As System.Windows.Forms.TextBox
    Friend WithEvents txtTO As System.Windows.Forms.TextBox
    Friend WithEvents txtSteal As System.Windows.Forms.TextBox
    Friend WithEvents txtSB As System.Windows.Forms.TextBox
    Friend WithEvents txtFoul As System.Windows.Forms.TextBox
    Friend WithEvents txtScore As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is the only button on the form. Its click reaches code only through a Handles
    ''' btnEstimate.Click clause or an AddHandler call.
    ''' </summary>
    Friend WithEvents btnEstimate As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents txtJS As System.Windows.Forms.TextBox
    Friend WithEvents txtJR As System.Windows.Forms.TextBox
    Friend WithEvents txtPD As System.Windows.Forms.TextBox
    Friend WithEvents txtHD As System.Windows.Forms.TextBox
    Friend WithEvents txtDR As System.Windows.Forms.TextBox
    Friend WithEvents txtPS As System.Windows.Forms.TextBox
    Friend WithEvents txtIS As System.Windows.Forms.TextBox
    Friend WithEvents txtID As System.Windows.Forms.TextBox
    Friend WithEvents txtRB As System.Windows.Forms.TextBox
    Friend WithEvents txtShotBlock As System.Windows.Forms.TextBox
    Friend WithEvents txtSta As System.Windows.Forms.TextBox
    Friend WithEvents txtFT As System.Windows.Forms.TextBox
    Friend WithEvents txtExp As System.Windows.Forms.TextBox
    Friend WithEvents txtSalary As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents txtPO As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A Dim at class level makes each field Private to this form instance. Each Integer here
    ''' begins at 0, so anything accumulated must be reset explicitly before reuse, or totals from
    ''' an earlier run carry over.
    ''' </summary>
    Dim SkillRND As Integer     ' 技能確率 0~100
    Dim SkillRange As Integer  ' 技能確率判定用閾値
    Dim SkillNo As Integer ' 技能番号（その試合中に発動した技能の番号）
    ''' <summary>
    ''' Color is a structure, so assigning it copies the value. An unassigned field equals
    ''' Color.Empty, not a visible colour.
    ''' </summary>
    Dim ColorTmp As System.Drawing.Color ' Color構造体の一時データ
    Dim Time As Integer  ' 時間
    ''' <summary>
    ''' With the default overflow checking, adding past 2,147,483,647 raises OverflowException
    ''' rather than wrapping.
    ''' </summary>
    Dim HitAll As Integer ' シュート成功本数
    Dim ShotAll As Integer  ' シュート本数
    Dim Hit3P As Integer  ' 3P成功本数
    Dim Shot3PAll As Integer  ' 3P本数
    ''' <summary>
    ''' The 2P, 3P and overall shot counters are separate fields, so nothing here keeps Hit2P +
    ''' Hit3P equal to HitAll or Shot2PAll + Shot3PAll equal to ShotAll. Code that changes one needs
    ''' to change the matching total as well.
    ''' </summary>
    Dim Hit2P As Integer  ' 2P成功本数
    Dim Shot2PAll As Integer  ' 2P本数
    Dim HitFT As Integer  ' FT成功本数
    Dim FTAll As Integer  ' FT本数
    Dim ORB As Integer  ' OR本数
    Dim RBAll As Integer  ' Reb本数
    Dim TOAll As Integer  ' TO本数
    Dim Steal As Integer  ' Steal本数
    Dim SB As Integer  ' SB本数
    Dim Foul As Integer ' パーソナルファウル本数
    ''' <summary>
    ''' Score is stored, not derived from the made-shot counters, so it changes only where code
    ''' assigns it.
    ''' </summary>
    Dim Score As Integer  ' 得点
    Dim Ass As Integer  ' アシスト本数

    Dim SLv As Integer  ' 選手レベル
    Dim SkillJS As Integer  ' シュート技能
    Dim SkillJR As Integer  ' シュート範囲
    Dim SkillPD As Integer  ' 外角ディフェンス技能
    Dim SkillHD As Integer  ' ハンドリング技能
    Dim SkillDR As Integer  ' ドライブ技能
    Dim SkillPS As Integer  ' パス技能
    Dim SkillIS As Integer  ' インサイドシュート技能
    Dim SkillID As Integer  ' インサイドディフェンス技能
    Dim SkillRB As Integer  ' リバウンド技能
    Dim SkillSB As Integer  ' シュートブロック技能
    Dim SkillSta As Integer ' スタミナ
    Dim SkillFT As Integer  ' フリースロー技能
    Dim Loc As Integer  ' ポジション

    ''' <summary>
    ''' Each Max/Min pair is two independent fields that both start at 0, so nothing here keeps the
    ''' lower bound at or below the upper one. Whatever sets a bound should keep its pair ordered.
    ''' </summary>
    Dim JSMax As Integer      '　選手の技能幅（上限）
    Dim JSMin As Integer      '　選手の技能幅（下限）
    Dim JRMax As Integer      '　選手の技能幅（上限）
    Dim JRMin As Integer      '　選手の技能幅（下限）
    Dim PDMax As Integer      '　選手の技能幅（上限）
    Dim PDMin As Integer      '　選手の技能幅（下限）
    Dim HDMax As Integer      '　選手の技能幅（上限）
    Dim HDMin As Integer      '　選手の技能幅（下限）
    Dim DRMax As Integer      '　選手の技能幅（上限）
    Dim DRMin As Integer      '　選手の技能幅（下限）
    Dim PSMax As Integer      '　選手の技能幅（上限）
    Dim PSMin As Integer      '　選手の技能幅（下限）
    Dim ISMax As Integer      '　選手の技能幅（上限）
    Dim ISMin As Integer      '　選手の技能幅（下限）
    Dim IDMax As Integer      '　選手の技能幅（上限）
    Dim IDMin As Integer      '　選手の技能幅（下限）
    Dim RBMax As Integer      '　選手の技能幅（上限）
    Dim RBMin As Integer      '　選手の技能幅（下限）
    Dim SBMax As Integer      '　選手の技能幅（上限）
    Dim SBMin As Integer       '　選手の技能幅（下限）
    Dim StaMax As Integer       '　スタミナ幅（上限）
    Dim StaMin As Integer       '　スタミナ幅（下限）
    Dim FTMax As Integer      '　選手の技能幅（上限）
    Dim FTMin As Integer      '　選手の技能幅（下限）
    Dim POMax As Integer      '　選手の技能幅（上限）
    Dim POMin As Integer      '　選手の技能幅（下限）

    ''' <summary>
    ''' VB's / on Integers yields a floating value. For example, HitAll 7 over ShotAll 10 gives 0.7,
    ''' but a zero count on the bottom gives NaN or Infinity instead of an exception, so a zero shot
    ''' count needs a check before dividing.
    ''' </summary>
    Dim Rate2P As Single     '2P確率
    Dim Rate3P As Single     '3P確率
    Dim RateAll As Single     '得点率（フリースロー含む）
    Dim dRB As Integer     'RB判定


End Class
