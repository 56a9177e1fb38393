Partial Public Class Form1

    ''' <summary>
    ''' Sets six fields, PDMin/PDMax, HDMin/HDMax and PSMin/PSMax, and returns nothing. The outer
    ''' chain crosses Time (below 12, 12 to under 25, 25 and up) with stamina (below 3, 3 to under
    ''' 5, 5 and up). That gives nine bands that never overlap, so the ElseIf order does not change
    ''' the result. A Time of exactly 12 falls in the middle band and exactly 25 in the last.
    ''' Stamina comes from Val on the text box, which reads only leading numeric characters and
    ''' gives 0 when there are none, so a non-numeric entry lands in the below-3 bands. The box is
    ''' read again in each condition, so this must run on the UI thread. Within a band, Steal and
    ''' then Loc pick PD. The HD and PS values depend on Loc, Ass, and one of TOAll, RateAll or
    ''' Rate3P. Every value written lies between 1 and 7, and no Min exceeds its Max. Example: Time
    ''' 30, stamina "4", Steal 1, Loc 4, Ass 2 and Rate3P 0.45 give PD 2 to 4, HD 3 to 7 and PS 3 to
    ''' 5.
    ''' </summary>
    Private Sub RookieB()

        '1 = PG, 2 = SG, 3 = SF, 4 = PF, 5 = C

        If Time < 12 And Val(txtSta.Text) < 3 Then
            ' Steal below 3 and Steal of 3 or more cover every value, so each band always takes
            ' one branch. Within a band the two Steal branches differ only in PD; their HD and PS
            ' assignments are identical.
            If Steal < 3 Then
                ' There is no Case Else. A Loc outside 1 to 5 writes none of the six fields, and
                ' whatever an earlier call or other code left in them stays in use.
                Select Case Loc
                    ' Loc 1 reads TOAll and Ass, with an Ass threshold of 5, but neither shooting
                    ' rate. Three or more turnovers hold HD at 1 to 5 whatever the assists. Five
                    ' or more assists then lift only PS, from 1 to 5 up to 5 to 7. Example: TOAll
                    ' 4 and Ass 6 give HD 1 to 5 and PS 5 to 7.
                    Case 1
                        ' The stamina that picks the band was written to txtSta by OutputData just
                        ' before this call, drawn from RookieA's StaMin and StaMax. So a RookieA
                        ' arm with Sta 1 to 2 always sends this method to a below-3 band. Loc 1 PD
                        ' is 4 to 7 here, so OutputData can draw 4, 5, 6 or 7.
                        PDMax = 7 : PDMin = 4
                        ' The four arms cover every combination of the two tests, so the last
                        ' ElseIf is always true when reached and all four HD and PS fields are set
                        ' for Loc 1. A TOAll of exactly 3 and an Ass of exactly 5 fall in the >=
                        ' arms.
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            ' TOAll 1 with Ass 6 lands here. HD and PS are both 5 to 7, the
                            ' highest floors Loc 1 gets for either pair.
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            ' Three or more turnovers with fewer than five assists, e.g. TOAll 4
                            ' and Ass 2, give both pairs 1 to 5. This is the only cell, for any
                            ' position, where PSMin is 1.
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            ' PS is 5 to 7 while HD is 1 to 5, so with TOAll 3 and Ass 5 the drawn
                            ' PS is always at least the drawn HD.
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If

                    ' Loc 2 reads Ass with a threshold of 4 and RateAll with a threshold of 0.4;
                    ' TOAll is not used. A RateAll of exactly 0.4 counts as the higher rate.
                    Case 2
                        ' Without steals, Loc 2 keeps PD 3 to 7 in the three low-stamina bands and
                        ' the first two middle-stamina bands. It becomes 2 to 5 at Time 25+ with
                        ' middle stamina, 3 to 5 at stamina 5+ before Time 25, and 2 to 5 at Time
                        ' 25+ with stamina 5+.
                        PDMax = 7 : PDMin = 3
                        ' With fewer than 4 assists, PS stays at 3 to 5 whatever the rate. RateAll
                        ' then moves only HD, from 1 to 5 below 0.4 up to 5 to 7 at or above it.
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            ' Ass 2 with 5 of 10 shots (RateAll 0.5) lands here. It gives HD 5 to
                            ' 7, a higher HD floor than the 4 that four or more assists get at the
                            ' same rate.
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            ' A player with no shots has RateAll 0 from Calc. With Ass 4 or more
                            ' that player lands here, HD 2 to 5 and PS 4 to 7; with fewer assists,
                            ' in the first arm.
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            ' For example, Ass 5 with 4 of 8 shots gives HD and PS both 4 to 7.
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                    ' Loc 3 uses the same tests as Loc 2 but with an Ass threshold of 3. In the
                    ' below-3 stamina bands and in the under-12, 3-to-5 band, PDMin here is 5 and
                    ' drops to 4 with three or more steals. Loc 1 and 2 go the other way, where
                    ' steals raise PDMin.
                    Case 3
                        PDMax = 7 : PDMin = 5
                        ' For Loc 3, PS follows Ass alone: 3 to 5 below three assists and 5 to 7
                        ' at three or more, whatever RateAll is. This holds here and in every
                        ' other band.
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            ' Both low-assist arms keep HDMax at 6, so RateAll moves only the HD
                            ' floor, from 2 to 4. For example, Ass 1 with 6 of 12 shots gives HD 4
                            ' to 6.
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            ' Three or more assists with a low rate keep HD at 2 to 6 while
                            ' pushing PS up to 5 to 7.
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            ' Ass 3 with 5 of 10 shots lands in this top Loc 3 cell: HD 4 to 7 and
                            ' PS 5 to 7.
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If

                    ' Positions 4 and 5 share one table and test Rate3P instead of RateAll, with
                    ' an Ass threshold of 3. Their PD range here, 2 to 5, tops out below every
                    ' other position in this branch.
                    Case 4, 5
                        PDMax = 5 : PDMin = 2
                        ' A Rate3P of exactly 0.4 counts as high. With fewer than 3 assists, the
                        ' rate moves only HD, from 2 to 6 up to 3 to 7, while PS stays 3 to 5.
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            ' Rate3P is 0 when there were no three-point tries, so a Loc 4 or 5
                            ' player without threes never reaches this arm or the last one. Ass 1
                            ' with 2 of 4 threes gives HD 3 to 7.
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            ' Three or more assists with a low Rate3P give these positions their
                            ' widest PS range, 3 to 7, and lift HDMin to 4.
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            ' Unlike Loc 1 to 3, Ass here also moves HDMin. Three or more assists
                            ' give HDMin 4 in both rate arms, against 2 or 3 with fewer.
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            ElseIf Steal >= 3 Then
                ' PDMax is 7 in every Steal 3+ branch except Loc 4 and 5 in this band, where
                ' steals only raise PDMin from 2 to 3.
                Select Case Loc
                    Case 1
                        ' A Steal of exactly 3 already lands in this branch. With steals, Loc 1 PD
                        ' is 5 to 7 in every band below stamina 5. At stamina 5 or more it is 3 to
                        ' 7 before Time 25 and 2 to 7 from Time 25.
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If

                    Case 2
                        ' Loc 2 gains the most from steals in this band: PDMin goes from 3 to 5,
                        ' so draws of 3 and 4 are no longer possible.
                        PDMax = 7 : PDMin = 5
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                    Case 3
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If

                    Case 4, 5
                        PDMax = 5 : PDMin = 3
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            End If

        ElseIf Time >= 12 And Time < 25 And Val(txtSta.Text) < 3 Then
            ' This band repeats the under-12 low-stamina band cell for cell, except PD for Loc 4
            ' and 5 with three or more steals, which widens from 3 to 5 to 3 to 7.
            If Steal < 3 Then
                ' Calc stores Time through CInt, so it is a whole number, and this band covers
                ' Time 12 to 24.
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 4
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            ' Worked trace: Time 15, stamina 2, Steal 0, Loc 1, TOAll 5 and Ass 1
                            ' reach this arm. They give PD 4 to 7, HD 1 to 5 and PS 1 to 5.
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        ' Without steals, Loc 3 has PD 5 to 7 in the first five bands and 3 to 6
                        ' at Time 25+ with middle stamina. Across the three stamina 5+ bands it is
                        ' 3 to 5, 2 to 5 and 3 to 5.
                        PDMax = 7 : PDMin = 5
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' Without steals, Loc 4 and 5 PD is 2 to 5 in all three low-stamina bands
                        ' and the first two middle-stamina bands. It is 2 to 4 at Time 25+ with
                        ' middle stamina, and 1 to 4 in the stamina 5+ bands.
                        PDMax = 5 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select


            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If

                    Case 2
                        PDMax = 7 : PDMin = 5
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                    Case 3
                        ' With steals, Loc 3 has PD 4 to 7 in every band below stamina 5 except
                        ' Time 12 to 24 at middle stamina, where it is 5 to 7. At stamina 5 or
                        ' more it becomes 3 to 7, 2 to 7 and 3 to 7.
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If

                    Case 4, 5
                        PDMax = 7 : PDMin = 3
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                End Select

            End If
        ElseIf Time >= 25 And Val(txtSta.Text) < 3 Then
            ' From Time 25 at low stamina, the values match the earlier low-stamina bands with two
            ' exceptions. One is the Loc 3 cell for fewer than 3 assists and a rate of 0.4 or
            ' more. The other is PD for Loc 4 and 5 with steals, which rises to 4 to 7.
            If Steal < 3 Then
                Select Case Loc
                    Case 1
                        ' For Loc 1 and 2, the rows in this band, PD included, are the same as in
                        ' the two earlier low-stamina bands. So while stamina is below 3, Time
                        ' changes nothing for these positions.
                        PDMax = 7 : PDMin = 4
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 5
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            ' HD is 4 to 7 here and in the matching Steal branch of this band; the
                            ' same Loc 3 cell is 4 to 6 in every other band.
                            HDMax = 7 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 5 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 5
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            ' This matches the Steal-below-3 branch of this band: HD 4 to 7, not
                            ' the 4 to 6 used for this cell elsewhere.
                            HDMax = 7 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' PDMin 4 is the highest floor Loc 4 and 5 get in any band. It applies
                        ' only with Time 25 or more, stamina below 3 and three or more steals.
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                End Select


            End If

        ElseIf Time < 12 And Val(txtSta.Text) >= 3 And Val(txtSta.Text) < 5 Then
            ' This matches the under-12 low-stamina band except Loc 4 and 5 with three or more
            ' steals, whose PD widens to 2 to 7.
            If Steal < 3 Then
                ' A stamina of 3 or 4 reaches the middle bands. A RookieA arm whose Sta range
                ' spans 2 to 4 can send the same inputs here on one click and to a low band on the
                ' next, since OutputData draws stamina again each time.
                Select Case Loc
                    Case 1
                        ' Without steals, Loc 1 keeps PD 4 to 7 through the first five bands. It
                        ' is 3 to 5 at Time 25+ with middle stamina and at stamina 5+ before Time
                        ' 25, and 2 to 5 at Time 25+ with stamina 5+.
                        PDMax = 7 : PDMin = 4
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        ' Worked trace: Time 5, stamina 3, Steal 2, Loc 2, Ass 4 and no shots
                        ' (RateAll 0) give PD 3 to 7, HD 2 to 5 and PS 4 to 7.
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 5
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 5 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 5
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' With steals, Loc 4 and 5 PD widens to 2 to 7 in all three middle-stamina
                        ' bands without raising the floor, so a draw of 2 stays possible. In the
                        ' low-stamina bands, steals raised the floor instead.
                        PDMax = 7 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            End If

        ElseIf Time >= 12 And Time < 25 And Val(txtSta.Text) >= 3 And Val(txtSta.Text) < 5 Then
            ' Two cells in this band differ from the other bands. For Loc 2 with 4 or more assists
            ' and RateAll at or above 0.4, both HD and PS become 5 to 7. For Loc 3 with 3 or more
            ' assists and a high rate, HDMin rises to 5. Both Steal branches carry the same
            ' change.
            If Steal < 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 4
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            ' Worked trace: Time 20, stamina 4, Steal 1, Loc 2, Ass 2 and 3 of 10
                            ' shots (RateAll 0.3) give PD 3 to 7, HD 1 to 5 and PS 3 to 5.
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            ' In the other bands this cell is HD 4 to 7 and PS 4 to 7.
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        End If
                    Case 3
                        ' Worked trace: Time 20, stamina 3, Steal 0, Loc 3, Ass 4 and 6 of 10
                        ' shots give PD 5 to 7 and reach the raised cell below, with HD and PS
                        ' both 5 to 7.
                        PDMax = 7 : PDMin = 5
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            ' In the other bands this cell has HDMin 4.
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 5 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select


            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        ' With steals, Loc 2 PDMin is 4 in this band and 5 in the other bands
                        ' below stamina 5.
                        PDMax = 7 : PDMin = 4
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            ' This is the same raised cell as with fewer steals: HD and PS both 5
                            ' to 7.
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 5
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            ' This is the same raised HDMin of 5 as with fewer steals.
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' As in the other middle-stamina bands, steals raise only PDMax for Loc 4
                        ' and 5 here, from 5 to 7.
                        PDMax = 7 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            End If
        ElseIf Time >= 25 And Val(txtSta.Text) >= 3 And Val(txtSta.Text) < 5 Then
            ' Late in the game at middle stamina, PD narrows only without steals. Loc 1 goes to 3
            ' to 5, Loc 2 to 2 to 5, Loc 3 to 3 to 6, and Loc 4 and 5 to 2 to 4. With three or
            ' more steals PDMax stays 7.
            If Steal < 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 5 : PDMin = 3
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        ' Loc 2 PD drops to 2 to 5 here without steals. Ass 4 with 5 of 10 shots
                        ' gives HD and PS 4 to 7 here, not the 5 to 7 of the band before.
                        PDMax = 5 : PDMin = 2
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        ' This is the only place PDMax is 6.
                        PDMax = 6 : PDMin = 3
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 4 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        ' Steals matter most in this band. Loc 1 PD goes from 3 to 5 to 5 to 7,
                        ' and Loc 2 from 2 to 5 to 5 to 7, so the ranges with and without steals
                        ' share only the value 5.
                        PDMax = 7 : PDMin = 5
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 5
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 4
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 7 : PDMin = 2
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            End If


        ElseIf Time < 12 And Val(txtSta.Text) >= 5 Then

            ' At stamina 5 or more, PDMax drops to 5 (4 for Loc 4 and 5) when Steal is below 3.
            ' Three or more steals raise PDMax to 7 and leave PDMin unchanged. This holds in all
            ' three time bands.
            If Steal < 3 Then
                Select Case Loc
                    Case 1
                        ' Here Loc 1, 2 and 3 all get PD 3 to 5, and 3 to 7 in the steal branch.
                        ' This is the only band where these three positions share one PD pair.
                        PDMax = 5 : PDMin = 3
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 5 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 5 : PDMin = 3
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' PDMin 1 for Loc 4 and 5 appears only in the stamina 5+ bands, in both
                        ' Steal branches.
                        PDMax = 4 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 3
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        PDMax = 7 : PDMin = 3
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        ' PD 1 to 7 allows all seven draws and is the widest PD range in this
                        ' method. It appears only in the steal branches of the three stamina 5+
                        ' bands.
                        PDMax = 7 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select

            End If

        ElseIf Time >= 12 And Time < 25 And Val(txtSta.Text) >= 5 Then

            ' This matches the under-12 band at this stamina except Loc 3, whose PDMin falls from
            ' 3 to 2 in both Steal branches.
            If Steal < 3 Then
                Select Case Loc
                    Case 1
                        PDMax = 5 : PDMin = 3
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 5 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        ' Worked trace: Time 20, stamina 6, Steal 0, Loc 3, Ass 4 and 5 of 10
                        ' shots give PD 2 to 5, HD 4 to 7 and PS 5 to 7.
                        PDMax = 5 : PDMin = 2
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 4 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            ElseIf Steal >= 3 Then
                Select Case Loc
                    Case 1
                        ' A stamina of exactly 5 belongs to these high bands. Time 18, stamina 5,
                        ' Steal 3, Loc 1, TOAll 0 and Ass 7 give PD 3 to 7 and HD and PS both 5 to
                        ' 7.
                        PDMax = 7 : PDMin = 3
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If
                    Case 2
                        PDMax = 7 : PDMin = 3
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                    Case 3
                        ' PD 2 to 7 is the lowest Loc 3 floor with steals, matching the 2 to 5
                        ' that this band gives without steals.
                        PDMax = 7 : PDMin = 2
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If
                    Case 4, 5
                        PDMax = 7 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            End If

        ElseIf Time >= 25 And Val(txtSta.Text) >= 5 Then

            ' From Time 25 at high stamina, PDMin for Loc 1 and 2 falls to 2 and Loc 3 goes back
            ' to 3. One Loc 3 HD cell below also differs from the other bands.
            If Steal < 3 Then

                Select Case Loc
                    Case 1
                        ' PDMin 2 is the lowest Loc 1 floor in any band. It is reached, with and
                        ' without steals, only from Time 25 at stamina 5 or more.
                        PDMax = 5 : PDMin = 2
                        If TOAll < 3 And Ass < 5 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If

                    Case 2
                        ' In this band Loc 2 has the same PD as Loc 1: 2 to 5, and 2 to 7 with
                        ' steals. Its HD and PS cells keep the values of the other bands.
                        PDMax = 5 : PDMin = 2
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                    Case 3
                        PDMax = 5 : PDMin = 3
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            ' HDMin is 1 here and in the Steal branch below; every other band uses
                            ' 2 for this cell.
                            HDMax = 6 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If

                    Case 4, 5
                        PDMax = 4 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            ElseIf Steal >= 3 Then

                Select Case Loc
                    Case 1
                        PDMax = 7 : PDMin = 2
                        If TOAll < 3 And Ass < 5 Then
                            ' The Loc 1 HD and PS rows are identical in all eighteen Steal
                            ' branches of this method, so for Loc 1 only PD depends on Time,
                            ' stamina and Steal.
                            HDMax = 6 : HDMin = 4 : PSMax = 6 : PSMin = 4
                        ElseIf TOAll < 3 And Ass >= 5 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 7 : PSMin = 5
                        ElseIf TOAll >= 3 And Ass < 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 1
                        ElseIf TOAll >= 3 And Ass >= 5 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        End If

                    Case 2
                        PDMax = 7 : PDMin = 2
                        If Ass < 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 1 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 5 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 4 And RateAll < 0.4 Then
                            HDMax = 5 : HDMin = 2 : PSMax = 7 : PSMin = 4
                        ElseIf Ass >= 4 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If

                    Case 3
                        PDMax = 7 : PDMin = 3
                        If Ass < 3 And RateAll < 0.4 Then
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And RateAll >= 0.4 Then
                            HDMax = 6 : HDMin = 4 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And RateAll < 0.4 Then
                            ' This is the same lowered HDMin of 1 as with fewer steals.
                            HDMax = 6 : HDMin = 1 : PSMax = 7 : PSMin = 5
                        ElseIf Ass >= 3 And RateAll >= 0.4 Then
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 5
                        End If

                    Case 4, 5
                        PDMax = 7 : PDMin = 1
                        If Ass < 3 And Rate3P < 0.4 Then
                            ' Loc 4 and 5 likewise use the same four HD and PS cells in all
                            ' eighteen branches, so for them too only PD changes with Time,
                            ' stamina and Steal.
                            HDMax = 6 : HDMin = 2 : PSMax = 5 : PSMin = 3
                        ElseIf Ass < 3 And Rate3P >= 0.4 Then
                            HDMax = 7 : HDMin = 3 : PSMax = 5 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P < 0.4 Then
                            ' Worked trace: Time 30, stamina 6, Steal 4, Loc 5, Ass 3 and 1 of 3
                            ' threes (Rate3P about 0.33) reach this arm. They give PD 1 to 7, HD 4
                            ' to 6 and PS 3 to 7.
                            HDMax = 6 : HDMin = 4 : PSMax = 7 : PSMin = 3
                        ElseIf Ass >= 3 And Rate3P >= 0.4 Then
                            ' The nine bands cover every Time and stamina value, and the two Steal
                            ' tests cover every Steal, so one Select Case on Loc always runs.
                            HDMax = 7 : HDMin = 4 : PSMax = 7 : PSMin = 4
                        End If
                End Select
            End If

        End If
    End Sub

End Class
