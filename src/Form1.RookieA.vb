Partial Public Class Form1
    ''' <summary>
    ''' Fills the five Min/Max rating pairs from Time, the shot counts, the rates and Loc. The four
    ''' outer blocks exclude each other on Time and Shot2PAll, so at most one runs and their order
    ''' does not matter. Shot2PAll of 7 or more goes to the last block at any Time.
    ''' Nothing is set when Loc is outside 1 to 5 or when a rate is NaN, because NaN fails
    ''' both &lt; and &gt;=. In all these cases every pair keeps the value it held before the call.
    ''' </summary>
    Private Sub RookieA()
        ' Time and Shot2PAll were set by Calc, and Shot2PAll counts two-point attempts only. For
        ' example, 12 shots with 6 threes gives 6 and can stay in this block when Time is 10,
        ' while 13 shots with 6 threes gives 7 and skips it.
        If Time < 12 And Shot2PAll < 7 Then
            ' Positions 1, 2 and 3 share one table and positions 4 and 5 share another. Within a
            ' block, two positions of the same group always get the same ranges.
            Select Case Loc
                Case 1, 2, 3
                    ' For Loc 1 to 3 the three-point split is 3 attempts, and Rate3P is never
                    ' read. For Loc 4 and 5 the split is 2 attempts, combined with Rate3P at 0.4.
                    If Shot3PAll < 3 And Rate2P < 0.45 Then
                        ' Example: Time 8, 5 two-point tries with 1 make (Rate2P 0.2) and 1
                        ' three-point try. The Sta pair here is 1 to 2, and OutputData writes the
                        ' drawn stamina to txtSta before RookieB runs. RookieB then always takes
                        ' one of its below-3 stamina bands.
                        ISMax = 5 : ISMin = 2 : JSMax = 5
                        JSMin = 4 : JRMax = 5 : JRMin = 3 : DRMax = 5
                        DRMin = 1 : StaMax = 2 : StaMin = 1
                    ElseIf Shot3PAll < 3 And Rate2P >= 0.45 Then
                        ' JS is 4 to 6 here, so OutputData colours a drawn 4 blue and a drawn 5 or
                        ' 6 red.
                        ISMax = 5 : ISMin = 3 : JSMax = 6
                        JSMin = 4 : JRMax = 5 : JRMin = 2 : DRMax = 5
                        DRMin = 2 : StaMax = 3 : StaMin = 1
                    ElseIf Shot3PAll >= 3 And Rate2P >= 0.45 Then
                        ' With Sta 2 to 4, a later stamina draw of 2 puts RookieB in its below-3
                        ' band, and a draw of 3 or 4 puts it in its 3-to-5 band.
                        ISMax = 5 : ISMin = 2 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 4 : DRMax = 7
                        DRMin = 4 : StaMax = 4 : StaMin = 2
                    ElseIf Shot3PAll >= 3 And Rate2P < 0.45 Then
                        ' A low two-point rate with three or more three-point tries gives this
                        ' block's lowest IS range, 1 to 4, and its highest JR floor, 5.
                        ISMax = 4 : ISMin = 1 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 5 : DRMax = 6
                        DRMin = 3 : StaMax = 3 : StaMin = 2
                    End If
                Case 4, 5
                    ' For Loc 4 and 5 the outer test on Shot3PAll and Rate3P sets only the JS and
                    ' JR pairs. The nested Rate2P test then sets IS, DR and Sta. If the nested
                    ' test matches nothing, those three pairs keep their earlier values.
                    If Shot3PAll < 2 And Rate3P < 0.4 Then
                        ' Loc 4 and 5 JSMax stays at 5 or 6 in the first three blocks. It reaches
                        ' 7 only in the Shot2PAll-7-or-more block, and only with two or more
                        ' three-point tries.
                        JSMax = 5 : JSMin = 2 : JRMax = 7
                        ' The colon lets the block If start on the same line as the JRMin
                        ' assignment. The assignment runs first, whatever Rate2P is.
                        JRMin = 2 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ' Example: Time 8, Loc 5, 4 two-point tries with 2 makes (Rate2P 0.5)
                            ' and no threes (Rate3P 0). This gives JS 2 to 5, JR 2 to 7, IS 5 to
                            ' 7, DR 3 to 7 and Sta 2 to 3.
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 3 : StaMin = 2
                        End If
                    ElseIf Shot3PAll < 2 And Rate3P >= 0.4 Then
                        JSMax = 5 : JSMin = 3 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 3 : DRMax = 5
                            DRMin = 3 : StaMax = 3 : StaMin = 2
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P < 0.4 Then
                        ' JS 4 to 5 is the only two-value JS range for Loc 4 and 5. OutputData
                        ' shows a drawn 4 in blue and a 5 in red.
                        JSMax = 5 : JSMin = 4 : JRMax = 7
                        JRMin = 3 : If Rate2P < 0.45 Then
                            ISMax = 5 : ISMin = 3 : DRMax = 4
                            DRMin = 1 : StaMax = 2 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 6
                            DRMin = 3 : StaMax = 3 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P >= 0.4 Then
                        JSMax = 6 : JSMin = 4 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 5 : ISMin = 2 : DRMax = 4
                            DRMin = 2 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    End If
            End Select
        End If
        ' A Time of exactly 12 lands in this block. A Time of exactly 25 goes to the next block
        ' when Shot2PAll is below 7.
        If Time >= 12 And Time < 25 And Shot2PAll < 7 Then
            Select Case Loc
                Case 1, 2, 3
                    If Shot3PAll < 3 And Rate2P < 0.45 Then
                        ' Sta is 2 to 4 here, instead of the 1 to 2 of the matching arm when Time
                        ' is under 12. The IS, JS, JR and DR ranges are the same as in that arm.
                        ISMax = 5 : ISMin = 2 : JSMax = 5
                        JSMin = 4 : JRMax = 5 : JRMin = 3 : DRMax = 5
                        DRMin = 1 : StaMax = 4 : StaMin = 2
                    ElseIf Shot3PAll < 3 And Rate2P >= 0.45 Then
                        ISMax = 7 : ISMin = 4 : JSMax = 7
                        JSMin = 4 : JRMax = 6 : JRMin = 3 : DRMax = 5
                        DRMin = 1 : StaMax = 4 : StaMin = 1
                    ElseIf Shot3PAll >= 3 And Rate2P >= 0.45 Then
                        ISMax = 5 : ISMin = 2 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 4 : DRMax = 7
                        ' Sta 2 to 5 can send the later stamina draw to any of RookieB's three
                        ' stamina bands: 2 to the lowest, 3 or 4 to the middle and 5 to the
                        ' highest.
                        DRMin = 4 : StaMax = 5 : StaMin = 2
                    ElseIf Shot3PAll >= 3 And Rate2P < 0.45 Then
                        ISMax = 5 : ISMin = 2 : JSMax = 7
                        JSMin = 5 : JRMax = 7 : JRMin = 5 : DRMax = 6
                        DRMin = 4 : StaMax = 5 : StaMin = 1
                    End If
                Case 4, 5
                    If Shot3PAll < 2 And Rate3P < 0.4 Then
                        JSMax = 5 : JSMin = 2 : JRMax = 7
                        JRMin = 2 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 1
                        End If
                    ElseIf Shot3PAll < 2 And Rate3P >= 0.4 Then
                        ' These ranges match the branch above, so in this block Rate3P does not
                        ' change the result when Shot3PAll is below 2.
                        JSMax = 5 : JSMin = 2 : JRMax = 7
                        JRMin = 2 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 1
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P >= 0.4 Then
                        ' These branches come in a different order from the other blocks. Their
                        ' conditions exclude each other, so the order does not change which one
                        ' runs.
                        JSMax = 5 : JSMin = 3 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 3 : DRMax = 5
                            DRMin = 3 : StaMax = 4 : StaMin = 2
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P < 0.4 Then
                        ' Loc 4 and 5 with two or more three-point tries and Rate3P below 0.4 get
                        ' JR 1 to 5 here. This is the only JR floor of 1 in this method.
                        JSMax = 5 : JSMin = 3 : JRMax = 5
                        JRMin = 1 : If Rate2P < 0.45 Then
                            ISMax = 5 : ISMin = 3 : DRMax = 4
                            DRMin = 1 : StaMax = 4 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    End If
            End Select
        End If
        ' In this block the Loc 1 to 3 branches split Rate2P at 0.4, not at 0.45 as elsewhere. The
        ' Loc 4 and 5 branches here still split at 0.45.
        If Time >= 25 And Shot2PAll < 7 Then
            Select Case Loc
                Case 1, 2, 3
                    ' Shot2PAll is at most 6 here, so Rate2P can only be a ratio such as 1/3, 1/2
                    ' or 2/5. Of these, 2 of 5 is the only one between 0.4 and 0.45. The lower
                    ' cutoff therefore changes the arm only for that input, which now counts as
                    ' high.
                    If Shot3PAll < 3 And Rate2P < 0.4 Then
                        ' Sta 3 to 5 keeps the later stamina draw at 3 or more, so for this arm
                        ' RookieB never takes its below-3 bands.
                        ISMax = 5 : ISMin = 2 : JSMax = 5
                        JSMin = 4 : JRMax = 5 : JRMin = 3 : DRMax = 5
                        DRMin = 1 : StaMax = 5 : StaMin = 3
                    ElseIf Shot3PAll < 3 And Rate2P >= 0.4 Then
                        ISMax = 7 : ISMin = 3 : JSMax = 6
                        JSMin = 2 : JRMax = 5 : JRMin = 3 : DRMax = 5
                        DRMin = 2 : StaMax = 5 : StaMin = 2
                    ElseIf Shot3PAll >= 3 And Rate2P >= 0.4 Then
                        ISMax = 7 : ISMin = 4 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 4 : DRMax = 7
                        ' Sta 3 to 6 is the highest stamina range in this block. A draw of 5 or 6
                        ' sends RookieB to its stamina 5+ bands.
                        DRMin = 4 : StaMax = 6 : StaMin = 3
                    ElseIf Shot3PAll >= 3 And Rate2P < 0.4 Then
                        ISMax = 5 : ISMin = 2 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 5 : DRMax = 7
                        DRMin = 3 : StaMax = 5 : StaMin = 3
                    End If
                Case 4, 5
                    If Shot3PAll < 2 And Rate3P < 0.4 Then
                        JSMax = 5 : JSMin = 2 : JRMax = 5
                        JRMin = 2 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 1
                        End If
                    ElseIf Shot3PAll < 2 And Rate3P >= 0.4 Then
                        ' With fewer than 2 three-point tries, Rate3P moves JR from 2 to 5 up to 4
                        ' to 6 here, while JS stays 2 to 5.
                        JSMax = 5 : JSMin = 2 : JRMax = 6
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 1
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P >= 0.4 Then
                        JSMax = 5 : JSMin = 3 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 3 : DRMax = 5
                            DRMin = 3 : StaMax = 4 : StaMin = 2
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P < 0.4 Then
                        ' Example: Loc 4, Time 30, 6 two-point tries with 2 makes, and 3
                        ' three-point tries with 1 make (Rate3P about 0.33). This gives JS 3 to 5,
                        ' JR 4 to 7, IS 2 to 4, DR 1 to 4 and Sta 2 to 4.
                        JSMax = 5 : JSMin = 3 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 4 : ISMin = 2 : DRMax = 4
                            DRMin = 1 : StaMax = 4 : StaMin = 2
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 2
                        End If
                    End If
            End Select
        End If
        ' A Shot2PAll of exactly 7 lands here.
        If Shot2PAll >= 7 Then
            Select Case Loc
                Case 1, 2, 3
                    If Shot3PAll < 3 And Rate2P < 0.45 Then
                        ISMax = 5 : ISMin = 2 : JSMax = 5
                        JSMin = 4 : JRMax = 5 : JRMin = 3 : DRMax = 5
                        DRMin = 1 : StaMax = 5 : StaMin = 3
                    ElseIf Shot3PAll < 3 And Rate2P >= 0.45 Then
                        ISMax = 7 : ISMin = 4 : JSMax = 6
                        JSMin = 3 : JRMax = 4 : JRMin = 2 : DRMax = 7
                        DRMin = 3 : StaMax = 5 : StaMin = 3
                    ElseIf Shot3PAll >= 3 And Rate2P >= 0.45 Then
                        ' This is the only Loc 1 to 3 arm where IS, JS and JR are all 5 to 7.
                        ISMax = 7 : ISMin = 5 : JSMax = 7
                        JSMin = 5 : JRMax = 7 : JRMin = 5 : DRMax = 7
                        DRMin = 4 : StaMax = 6 : StaMin = 2
                    ElseIf Shot3PAll >= 3 And Rate2P < 0.45 Then
                        ISMax = 6 : ISMin = 3 : JSMax = 7
                        JSMin = 4 : JRMax = 7 : JRMin = 4 : DRMax = 6
                        ' Sta 1 to 5 lets the stamina draw reach any of RookieB's three stamina
                        ' bands.
                        DRMin = 3 : StaMax = 5 : StaMin = 1
                    End If
                Case 4, 5
                    If Shot3PAll < 2 And Rate3P < 0.4 Then
                        JSMax = 5 : JSMin = 2 : JRMax = 6
                        JRMin = 3 : If Rate2P < 0.45 Then
                            ISMax = 7 : ISMin = 3 : DRMax = 5
                            DRMin = 1 : StaMax = 3 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 4 : StaMin = 1
                        End If
                    ElseIf Shot3PAll < 2 And Rate3P >= 0.4 Then
                        JSMax = 5 : JSMin = 3 : JRMax = 7
                        JRMin = 4 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 3 : DRMax = 5
                            DRMin = 3 : StaMax = 4 : StaMin = 2
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 4 : DRMax = 7
                            DRMin = 5 : StaMax = 4 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P < 0.4 Then
                        JSMax = 7 : JSMin = 4 : JRMax = 6
                        JRMin = 2 : If Rate2P < 0.45 Then
                            ISMax = 5 : ISMin = 3 : DRMax = 5
                            DRMin = 1 : StaMax = 4 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            DRMin = 3 : StaMax = 5 : StaMin = 2
                        End If
                    ElseIf Shot3PAll >= 2 And Rate3P >= 0.4 Then
                        ' Loc 4 and 5 with two or more threes and Rate3P of 0.4 or more get JS 5
                        ' to 7 here, which OutputData always colours red.
                        JSMax = 7 : JSMin = 5 : JRMax = 7
                        JRMin = 5 : If Rate2P < 0.45 Then
                            ISMax = 6 : ISMin = 4 : DRMax = 5
                            DRMin = 1 : StaMax = 5 : StaMin = 1
                        ElseIf Rate2P >= 0.45 Then
                            ISMax = 7 : ISMin = 5 : DRMax = 7
                            ' Sta 4 to 7 is the only range with a floor of 4, so RookieB then
                            ' always reads a stamina of 4 or more and never takes its below-3
                            ' bands.
                            DRMin = 3 : StaMax = 7 : StaMin = 4
                        End If
                    End If
            End Select
        End If
    End Sub

End Class
