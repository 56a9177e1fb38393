Partial Public Class Form1
    ''' <summary>
    ''' Sets three ranges from Time, the stamina box, ORB, dRB, Loc, SB and Foul: RBMin to RBMax,
    ''' SBMin to SBMax, and IDMin to IDMax. The tests run in a fixed order. First comes the Time
    ''' band with stamina, then ORB with dRB, then Loc for the RB pair, then SB with Foul for the SB
    ''' and ID pairs. Nothing is cleared on entry. Any input that no branch matches leaves all six
    ''' values exactly as the previous call left them. Stamina is read with Val(txtSta.Text), which
    ''' returns 0 for an empty or non-numeric box and reads only a leading number. So "" and "abc"
    ''' count as under 3, "4 pts" counts as 4, and a fraction such as 2.5 counts as under 3. Time
    ''' below 12 has one band for any stamina. Every pair assigned in this method keeps Min &lt;=
    ''' Max, with both ends between 1 and 7; hold to that when editing any row.
    ''' </summary>
    Private Sub RookieC()
        ' Time picks one of five top-level arms: below 12, then 12 up to but not including 25,
        ' then 25 and above, with the last two bands each split by stamina at 3. The early band
        ' never reads txtSta. The later tests join their parts with And rather than AndAlso, so VB
        ' evaluates every part. Val(txtSta.Text) is therefore computed in each of those tests that
        ' is reached, even when its Time part is already False.
        If Time < 12 Then
            ' ORB splits at 2 and dRB at 6, and both tests are strict below tests, so ORB 2 or dRB
            ' 6 already counts as the high side. Example: ORB 1 and dRB 5 stay in this arm, while
            ' ORB 1 and dRB 6 move to the next. The four arms of this band cover every pair of
            ' ordinary numbers, so one of them always runs.
            If ORB < 2 And dRB < 6 Then
                ' Early band with ORB below 2 and dRB below 6. Loc 3 gets its own Case only in the
                ' two ORB < 2 arms of this band; everywhere else it shares a Case with Loc 1 and
                ' 2. A change meant for Loc 3 in every band must be made in both shapes. There is
                ' no Case Else here or in any Loc selection, so a Loc outside 1 to 5 leaves all
                ' six values unchanged.
                Select Case Loc
                ' Worked example: Time 10, stamina "2", ORB 1, dRB 4, Loc 2, SB 3, Foul 1 gives RB
                ' 1 to 5, SB 2 to 7 and ID 5 to 7.
                Case 1, 2
                    ' RBMin is 1 only in this Case and in the Loc 1 and 2 Case of the next arm;
                    ' every other Case starts RB at 2 or higher.
                    RBMax = 5
                    RBMin = 1
                    ' These four tests split SB at 2 and Foul at 3, and together they cover every
                    ' pair of ordinary numbers. So exactly one arm runs, and the SB and ID pairs
                    ' are always set once a Loc Case is entered. The same 2 and 3 thresholds
                    ' repeat in every leaf of this method; changing them in one leaf and not the
                    ' others makes the bands disagree.
                    If SB < 2 And Foul < 3 Then
                        ' With SB below 2 and Foul below 3, ID gets the full 1 to 7 here. Example:
                        ' SB 0 and Foul 2 give SB 1 to 3 and ID 1 to 7.
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' Raising Foul to 3 or more keeps the same SB range and only cuts IDMax
                        ' from 7 to 4, so ID becomes 1 to 4.
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' SB of 2 or more with Foul of 3 or more keeps the wide SB 2 to 7 of the
                        ' row above but drops ID to 1 to 5.
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                ' Loc 3 narrows RB to 3 through 5, against 1 through 5 for Loc 1 and 2 just above.
                Case 3
                    ' Example: Time 5 with any stamina text, ORB 0, dRB 0, Loc 3, SB 2 and Foul 3
                    ' give RB 3 to 5, SB 3 to 7 and ID 1 to 7, from the last leaf below.
                    RBMax = 5
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' For Loc 3, SB of 2 or more with Foul below 3 caps SBMax at 5 and sets
                        ' IDMin to 3, unlike the Loc 1 and 2 row above, which gives SB 2 to 7 and
                        ' ID 5 to 7.
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 1
                    End If
                ' Loc 4 and 5 widen RB to 2 through 7 in this arm.
                Case 4, 5
                    ' Example: Loc 5, SB 1 and Foul 0 give RB 2 to 7, SB 1 to 5 and ID 2 to 6. In
                    ' this arm, Loc 4 and 5 form the only Case whose SB range reaches 5 when SB is
                    ' below 2.
                    RBMax = 7
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        ' The four SB and ID rows of this Case appear again, value for value, in
                        ' the Loc 4 and 5 Cases of several later arms. Each copy is separate, so
                        ' editing a row here changes no other arm.
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB < 2 And dRB >= 6 Then
                ' Same layout as the arm above, for dRB of 6 or more. Example: Loc 3, SB 1, Foul 4
                ' gives RB 3 to 7, SB 1 to 3 and ID 2 to 5.
                Select Case Loc
                Case 1, 2
                    ' Example: Time 0, ORB 0, dRB 6, Loc 1, SB 0 and Foul 0 give RB 1 to 6, SB 1
                    ' to 3 and ID 1 to 6.
                    RBMax = 6
                    RBMin = 1
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 6
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' SBMax 4 here is one above the SBMax 3 that the same SB and Foul row gets
                        ' for Loc 1 and 2 in the dRB below 6 arm.
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 3
                    ' Loc 3 keeps RBMin 3 as in the arm above, but RBMax rises from 5 to 7 once
                    ' dRB is 6 or more.
                    RBMax = 7
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' SB of 2 or more with Foul below 3 gives SB 3 to 5 and ID 4 to 7 here,
                        ' while the matching Loc 1 and 2 row above gives SB 3 to 7 and ID 3 to 7.
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 2
                    End If
                Case 4, 5
                    ' Example: Loc 4, SB 5 and Foul 0 give RB 4 to 7, SB 2 to 7 and ID 5 to 7.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' With SB of 2 or more and Foul of 3 or more, this Case sets SB 3 to 7 and
                        ' ID 3 to 6. That IDMin of 3 is higher than the 1 of the Loc 1 and 2 row
                        ' and the 2 of the Loc 3 row in this arm.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 3
                    End If
                End Select
            ElseIf ORB >= 2 And dRB < 6 Then
                ' From here on, Loc 1, 2 and 3 share one Case in every arm. Example: ORB 2, dRB 5,
                ' Loc 4, SB 0, Foul 0 gives RB 5 to 7, SB 1 to 5 and ID 2 to 6.
                Select Case Loc
                Case 1, 2, 3
                    ' Both SB below 2 rows in this Case give SB 1 to 4 with IDMax 5. They differ
                    ' only in IDMin, which is 2 when Foul is below 3 and 1 otherwise.
                    RBMax = 6
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 6
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Apart from RB, the four SB and ID rows of this Case match those of the Loc 4
                    ' and 5 Case in the first arm of this band.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB >= 2 And dRB >= 6 Then
                Select Case Loc
                ' Example: ORB 3, dRB 8, Loc 1, SB 2, Foul 0 gives RB 4 to 7, SB 3 to 7 and ID 4
                ' to 7.
                Case 1, 2, 3
                    ' Example: ORB 2, dRB 7, Loc 3, SB 1 and Foul 0 give RB 4 to 7, SB 1 to 3 and
                    ' ID 2 to 7.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Time 8, ORB 2, dRB 6, Loc 5, SB 2 and Foul 2 give RB 5 to 7, SB 4
                    ' to 7 and ID 5 to 7.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' This is the only row with SB of 2 or more and Foul below 3 where SBMin
                        ' is 4; every other such row uses 2 or 3.
                        SBMax = 7
                        SBMin = 4
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 1
                    End If
                End Select
            End If
            'END Time < 12
            'Time >= 12 and < 25
        ElseIf Time >= 12 And Time < 25 And Val(txtSta.Text) < 3 Then
            ' Middle band with stamina under 3, where Time 12 lands here and Time 25 does not.
            ' This band has only three ORB/dRB arms: dRB of 6 or more takes the last one for any
            ' ORB. The middle band with stamina of 3 or more and both late bands split it on ORB.
            If ORB < 2 And dRB < 6 Then
                ' Example: Time 20, stamina "0", ORB 1, dRB 5, Loc 3, SB 0 and Foul 0 give RB 3 to
                ' 6, SB 1 to 4 and ID 1 to 5.
                Select Case Loc
                Case 1, 2, 3
                    RBMax = 6
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' In this Case, Foul of 3 or more lowers SBMax from 4 to 3 against the
                        ' Foul below 3 row and raises IDMin from 1 to 2.
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 2
                    End If
                ' Example: Time 15, stamina "1", ORB 0, dRB 2, Loc 5, SB 1, Foul 3 gives RB 4 to
                ' 7, SB 2 to 5 and ID 2 to 5.
                Case 4, 5
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' SBMin 2 in a row with SB below 2 occurs only in the middle band: here,
                        ' and in four rows of the stamina 3 or more arm.
                        SBMax = 5
                        SBMin = 2
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 2
                    End If
                End Select
            ElseIf ORB >= 2 And dRB < 6 Then
                ' Example: Time 12, stamina "2.9", ORB 5, dRB 0, Loc 1, SB 1 and Foul 4 give RB 2
                ' to 5, SB 1 to 3 and ID 3 to 5. Val reads 2.9, which is below 3, so this band
                ' applies.
                Select Case Loc
                Case 1, 2, 3
                    RBMax = 5
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 3
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 1
                    End If
                Case 4, 5
                    ' RBMax 6 for Loc 4 and 5 occurs only here and in the first arm of the late
                    ' band with stamina under 3; every other Loc 4 and 5 Case reaches 7.
                    RBMax = 6
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        ' These four rows repeat the Loc 4 and 5 rows of the early band's first
                        ' arm value for value, and each copy stands alone.
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            ElseIf dRB >= 6 Then
                ' Example: ORB 2, dRB 6, Loc 2, SB 4, Foul 3 gives RB 5 to 7, SB 4 to 7 and ID 2
                ' to 6.
                Select Case Loc
                Case 1, 2, 3
                    ' This is the only Case 1, 2, 3 in the method with RBMin 5, so Loc 1 to 3 get
                    ' RB 5 to 7 here.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' SB of 2 or more with Foul below 3 gives SB 2 to 7 and ID 5 to 7. With
                        ' Foul of 3 or more, the next row gives SB 4 to 7 and ID 2 to 6.
                        SBMax = 7
                        SBMin = 2
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 4
                        IDMax = 6
                        IDMin = 2
                    End If
                Case 4, 5
                    ' Example: Time 24, stamina "1", ORB 0, dRB 9, Loc 4, SB 0 and Foul 5 give RB
                    ' 6 to 7, SB 1 to 5 and ID 1 to 5. Time 24 is still below 25, so the middle
                    ' band applies.
                    RBMax = 7
                    RBMin = 6
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            End If
        ElseIf Time >= 12 And Time < 25 And Val(txtSta.Text) >= 3 Then
            ' Middle band with stamina of 3 or more, which has all four ORB/dRB arms. Example: ORB
            ' 1, dRB 3, Loc 2, SB 0, Foul 5 gives RB 2 to 5, SB 2 to 3 and ID 2 to 5.
            If ORB < 2 And dRB < 6 Then
                Select Case Loc
                ' Loc 1 to 3 get RB 2 to 5 in this arm and in the next one, while Loc 4 and 5
                ' start RB at 4 here and at 5 there.
                Case 1, 2, 3
                    RBMax = 5
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 2
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 2
                    End If
                Case 4, 5
                    ' Example: Time 12, stamina "3", ORB 0, dRB 0, Loc 4, SB 9 and Foul 9 give RB
                    ' 4 to 7, SB 2 to 7 and ID 2 to 5. Val("3") is 3, which is not below 3, so a
                    ' stamina of exactly 3 lands in this band.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 2
                    End If
                End Select
            ElseIf ORB < 2 And dRB >= 6 Then
                ' The stamina-under-3 middle band has no arm of its own for this. Here the quiet case
                ' of SB below 2 and Foul below 3 gives SB 2 to 3 and ID 2 to 4 for Loc 1 to 3.
                Select Case Loc
                Case 1, 2, 3
                    RBMax = 5
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 2
                        IDMax = 4
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' SB of 2 or more with Foul of 3 or more gives ID the full 1 to 7, wider
                        ' than the 4 to 7 of the Foul below 3 row just above.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Loc 5, SB 2 and Foul 2 give RB 5 to 7, SB 3 to 7 and ID 4 to 7.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB >= 2 And dRB < 6 Then
                ' Example: ORB 4, dRB 1, Loc 5, SB 3, Foul 0 gives RB 5 to 7, SB 3 to 7 and ID 5
                ' to 7.
                Select Case Loc
                Case 1, 2, 3
                    ' Example: ORB 2, dRB 0, Loc 2, SB 2 and Foul 0 give RB 3 to 7, SB 3 to 6 and
                    ' ID 4 to 7.
                    RBMax = 7
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 2
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' SBMax 6 occurs only in this row; every other SBMax in the method is 3,
                        ' 4, 5 or 7.
                        SBMax = 6
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 2
                    End If
                Case 4, 5
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' This row gives Loc 4 and 5 the full ID 1 to 7, while the same row in the
                        ' Loc 4 and 5 Cases of this band's other three arms has IDMax 5.
                        SBMax = 7
                        SBMin = 2
                        IDMax = 7
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB >= 2 And dRB >= 6 Then
                Select Case Loc
                Case 1, 2, 3
                    ' Example: ORB 6, dRB 6, Loc 3, SB 3 and Foul 1 give RB 4 to 7, SB 2 to 7 and
                    ' ID 3 to 7.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Loc 4 and 5 start RB at 6 here, as in the dRB 6 or more arm of the other
                    ' middle band, which leaves RB 6 to 7.
                    RBMax = 7
                    RBMin = 6
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' With SB of 2 or more and Foul below 3, Loc 4 and 5 get ID 5 to 7 here
                        ' and in the ORB 2 or more, dRB below 6 arm. In this band's two ORB below
                        ' 2 arms they get ID 4 to 7.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 2
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            End If
            'Time >= 12 And < 25
            'Time >= 25
        ElseIf Time >= 25 And Val(txtSta.Text) < 3 Then
            ' Late band with stamina under 3. Time 25 and anything above land here or in the next
            ' top-level arm, because the middle bands stop below 25. All four ORB/dRB arms are
            ' present, with Loc split into 1 to 3 and 4 to 5.
            If ORB < 2 And dRB < 6 Then
                Select Case Loc
                ' Example: Time 25, stamina "1", ORB 0, dRB 0, Loc 1, SB 0 and Foul 0 give RB 2 to
                ' 5, SB 1 to 3 and ID 1 to 7.
                Case 1, 2, 3
                    RBMax = 5
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 2
                    End If
                Case 4, 5
                    ' RBMin 2 here equals the RBMin of the Loc 1 to 3 Case above. In every other
                    ' arm that has a Case 1, 2, 3, the Loc 4 and 5 RBMin is higher than the Loc 1
                    ' to 3 one.
                    RBMax = 6
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        ' For Loc 4 and 5 with SB below 2 and Foul below 3, SB 1 to 5 with ID 2 to
                        ' 6 is the rule. This row's SB 1 to 4 with ID 2 to 5, and the ID 4 to 7 in
                        ' the last arm of the method, are the only departures.
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        ' Example: Loc 4, SB 2 and Foul 3 give RB 2 to 6, SB 3 to 7 and ID 3 to 5,
                        ' from the row below.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 3
                    End If
                End Select
            ElseIf ORB < 2 And dRB >= 6 Then
                Select Case Loc
                ' Example: Time 26, stamina "2", ORB 0, dRB 6, Loc 2, SB 4 and Foul 0 give RB 3 to
                ' 6, SB 3 to 5 and ID 4 to 7.
                Case 1, 2, 3
                    RBMax = 6
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Time 40, stamina "2", ORB 1, dRB 6, Loc 4, SB 1 and Foul 3 give RB
                    ' 4 to 7, SB 1 to 5 and ID 2 to 5.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 2
                    End If
                End Select
            ElseIf ORB >= 2 And dRB < 6 Then
                ' Example: Time 30, empty stamina box (Val gives 0), ORB 3, dRB 2, Loc 1, SB 0,
                ' Foul 0 gives RB 3 to 4, SB 1 to 3 and ID 1 to 7.
                Select Case Loc
                Case 1, 2, 3
                    ' This is the only place RBMax falls below 5.
                    RBMax = 4
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Loc 5, SB 3 and Foul 4 give RB 5 to 7, SB 4 to 7 and ID 1 to 5.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 4
                        IDMax = 5
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB >= 2 And dRB >= 6 Then
                Select Case Loc
                Case 1, 2, 3
                    ' With SB below 2 and Foul below 3, Loc 1 to 3 get ID only 1 to 4 here,
                    ' narrower than the 1 to 7 that the ORB 2 or more, dRB below 6 arm gives just
                    ' above.
                    RBMax = 5
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' ID 1 to 3 here is the lowest IDMax anywhere in the method.
                        SBMax = 3
                        SBMin = 1
                        IDMax = 3
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Time 25, stamina "0", ORB 2, dRB 6, Loc 5, SB 3 and Foul 3 give RB
                    ' 5 to 7, SB 4 to 7 and ID 3 to 6.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 4
                        IDMax = 6
                        IDMin = 3
                    End If
                End Select
            End If
        ElseIf Time >= 25 And Val(txtSta.Text) >= 3 Then
            ' Late band with stamina of 3 or more. It mirrors the arm above, but several ranges
            ' start higher.
            If ORB < 2 And dRB < 6 Then
                Select Case Loc
                ' Example: Time 25, stamina "3", ORB 0, dRB 0, Loc 2, SB 2 and Foul 0 give RB 3 to
                ' 5, SB 3 to 7 and ID 2 to 7.
                Case 1, 2, 3
                    RBMax = 5
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 2
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Against the same arm under stamina below 3, Loc 4 and 5 move from RB 2 to 6
                    ' to RB 4 to 7 here.
                    RBMax = 7
                    RBMin = 4
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' SB of 2 or more with Foul of 3 or more gives ID the full 1 to 7 in this
                        ' Case, while the Foul below 3 row above starts ID at 4.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB < 2 And dRB >= 6 Then
                ' Example: ORB 0, dRB 7, Loc 3, SB 1, Foul 3 gives RB 2 to 7, SB 1 to 4 and ID 2
                ' to 5.
                Select Case Loc
                Case 1, 2, 3
                    ' Loc 1 to 3 span RB 2 to 7 here, the widest RB of any Case 1, 2, 3 in the
                    ' method.
                    RBMax = 7
                    RBMin = 2
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 4
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 4, 5
                    ' Example: Loc 4, SB 2 and Foul 3 give RB 5 to 7, SB 3 to 7 and ID 4 to 6.
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 6
                        IDMin = 4
                    End If
                End Select
            ElseIf ORB >= 2 And dRB < 6 Then
                Select Case Loc
                Case 1, 2, 3
                    ' Example: Time 50, stamina "7", ORB 3, dRB 0, Loc 3, SB 1 and Foul 5 give RB
                    ' 3 to 5, SB 1 to 3 and ID 1 to 4.
                    RBMax = 5
                    RBMin = 3
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 1
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 4
                        IDMin = 1
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 3
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 5
                        IDMin = 1
                    End If
                Case 4, 5
                    RBMax = 7
                    RBMin = 5
                    If SB < 2 And Foul < 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB < 2 And Foul >= 3 Then
                        ' ID 3 to 6 gives this row the highest IDMin of any Loc 4 and 5 row with
                        ' SB below 2 and Foul of 3 or more; elsewhere those rows start ID at 1 or
                        ' 2.
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 3
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        ' With SB of 2 or more and Foul of 3 or more, this Case gives ID the full
                        ' 1 to 7, even though the Foul below 3 row above starts ID at 5.
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 1
                    End If
                End Select
            ElseIf ORB >= 2 And dRB >= 6 Then
                ' This arm holds the highest minimums in the method. SBMin is 5 in both leaves
                ' where SB is 2 or more and Foul is 3 or more, and those are the only places SBMin
                ' reaches 5. With Loc 4 or 5, every ID minimum is at least 2.
                Select Case Loc
                Case 1, 2, 3
                    RBMax = 7
                    RBMin = 4
                    ' Example: Time 30, stamina "5", ORB 2, dRB 6, Loc 1, SB 0 and Foul 0 give RB
                    ' 4 to 7, SB 1 to 3 and ID 3 to 7.
                    If SB < 2 And Foul < 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 7
                        IDMin = 3
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 3
                        SBMin = 1
                        IDMax = 5
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 5
                        IDMax = 7
                        IDMin = 3
                    End If
                ' Example: Loc 4, SB 2, Foul 3 gives RB 6 to 7, SB 5 to 7 and ID 4 to 7.
                Case 4, 5
                    RBMax = 7
                    RBMin = 6
                    If SB < 2 And Foul < 3 Then
                        ' With SB below 2 and Foul below 3, this row gives ID 4 to 7. In every
                        ' other Loc 4 and 5 Case the same row has IDMin 2 and IDMax 6, except
                        ' IDMax 5 in the first arm of the late band with stamina under 3.
                        SBMax = 5
                        SBMin = 1
                        IDMax = 7
                        IDMin = 4
                    ElseIf SB < 2 And Foul >= 3 Then
                        SBMax = 5
                        SBMin = 1
                        IDMax = 6
                        IDMin = 2
                    ElseIf SB >= 2 And Foul < 3 Then
                        SBMax = 7
                        SBMin = 3
                        IDMax = 7
                        IDMin = 5
                    ElseIf SB >= 2 And Foul >= 3 Then
                        SBMax = 7
                        SBMin = 5
                        IDMax = 7
                        IDMin = 4
                    End If
                End Select
            End If
        End If
        ' END TIME >= 25
    End Sub

End Class
