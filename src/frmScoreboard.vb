' Prices and estimates clicks for up to five ad slots, each driven by a checkbox (W1–W5), a banner
' combo (B1–B5), a start-time box (St1–St5) and a duration box (D1–D5). The compute handler checks
' every ticked slot in turn. It rejects a banner already used by an earlier slot, splits the
' slot's hours across three eight-hour bands, and weights those hours by per-slot rates and a
' banner multiplier. Any failed check sets one shared flag, and only when no slot failed are the
' summed cost and click estimate written to lblAdCost and lblUserClicks. The reset handler clears
' the inputs and both result labels, so the next computation starts with nothing selected.
Partial Friend Class frmScoreboard
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' Handles each slot with the same sequence of steps (banner, duplicate check, start, duration,
	''' end, band overlaps, cost), then totals all five. Slots run in order W1 to W5, so when two
	''' slots pick the same banner, the later one is the one rejected.
	''' </summary>
	Private Sub btnComp_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnComp.Click

        ' Banner multipliers for banner items "1" to "6". For example, banner 6 raises a slot's
        ' cost by 15% and banner 2 lowers it by 14%.
        Const Wp1 As Double = 0.93
        Const Wp2 As Double = 0.86
        Const Wp3 As Double = 1.07
        Const Wp4 As Double = 0.9
        Const Wp5 As Double = 1.02
        Const Wp6 As Double = 1.15

        'user clicks and total cost of each ad
        Dim UC1Cost, UC2Cost, UC3Cost, UC4Cost, UC5Cost As Double

        'hours of overlap with peak, normal or OPH
        Dim TimeOP1, TimeP1, TimeN1, TimeOP2, TimeP2, TimeN2 As Double
        Dim TimeOP3, TimeP3, TimeN3, TimeOP4, TimeP4, TimeN4, TimeOP5, TimeP5, TimeN5 As Double

        Dim StartTime1, StartTime2, StartTime3, StartTime4, StartTime5 As Double
        Dim Duration1, Duration2, Duration3, Duration4, Duration5 As Double
        ' End time is start plus duration. It must stay within 0..24, because the three bands
        ' below only cover hours 0 to 24.
        Dim EndTime1, EndTime2, EndTime3, EndTime4, EndTime5 As Double

        ' Multiplier picked from Wp1..Wp6 per slot. It stays 0 when the banner falls into Case
        ' Else, but that path also sets ErrFlag, so the zero cost is never shown.
        Dim WPrice1, WPrice2, WPrice3, WPrice4, WPrice5 As Double

        Dim UserClicks, TotalCost As Double
        TotalCost = 0
        UserClicks = 0
        ' Collects failures from all slots. Each failed check shows its own message and processing
        ' continues, so one click can raise several message boxes.
        Dim ErrFlag As Boolean
        ErrFlag = False
        'Reset output values:
        UC1Cost = 0 : UC2Cost = 0 : UC3Cost = 0 : UC4Cost = 0 : UC5Cost = 0
        ' Durations start at 0 so that unticked slots add nothing to the click sum at the end.
        Duration1 = 0 : Duration2 = 0 : Duration3 = 0 : Duration4 = 0 : Duration5 = 0

        ' Blanked first, so a run that fails validation leaves no stale result from an earlier
        ' run.
        lblUserClicks.Text = ""
        lblAdCost.Text = ""

        'To check if a banner was selected more than once
        Dim CheckString As String : CheckString = ""
        ' Holds the text of every banner accepted so far, joined together; Contains then rejects a
        ' banner already taken. Because the items "1" to "6" are single characters, the substring
        ' test matches exactly the earlier choices.
        Dim AdSold As Boolean : AdSold = False

        'Ad 1
        If W1.Checked = True Then
            Dim Selection As String
            Selection = B1.SelectedItem

            ' SelectedItem is Nothing when no item is chosen, which includes after the reset sets
            ' SelectedIndex to -1.
            If Selection = Nothing Then
                MsgBox("Please select banner for W1", MsgBoxStyle.OkOnly, "Error")
                ErrFlag = True
            Else
                AdSold = CheckString.Contains(Selection)
                If AdSold = False Then
                    ' The banner is claimed here, before its price and times are checked, so it
                    ' stays taken even if this slot fails a later check.
                    CheckString += Selection

                    ' An item outside "1" to "6" reaches Case Else, and the slot's multiplier
                    ' stays 0.
                    Select Case Selection
                        Case "1" : WPrice1 = Wp1
                        Case "2" : WPrice1 = Wp2
                        Case "3" : WPrice1 = Wp3
                        Case "4" : WPrice1 = Wp4
                        Case "5" : WPrice1 = Wp5
                        Case "6" : WPrice1 = Wp6
                        Case Else
                            MsgBox("Please select banner for W1", MsgBoxStyle.OkOnly, "Error")
                            ErrFlag = True
                    End Select

                    ' Val parses a leading number, and text with no number gives 0. A blank start
                    ' box is therefore read as hour 0 and passes the range check.
                    StartTime1 = Val(St1.Text)
                    If (StartTime1 < 0) Or (StartTime1 > 24) Then
                        MsgBox("SartTime Error for W1", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    ' Same Val reading as the start time. A blank duration is 0, which gives zero
                    ' hours, zero cost and zero clicks for the slot.
                    Duration1 = Val(D1.Text)
                    If (Duration1 < 0) Or (Duration1 > 24) Then
                        MsgBox("Duration Error for W1", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    ' For example, start 20 with duration 6 gives 26, which is out of range and
                    ' raises this error even though start and duration each passed on their own.
                    EndTime1 = StartTime1 + Duration1
                    If (EndTime1 < 0) Or (EndTime1 > 24) Then
                        MsgBox("SartTime + Duration Error for W1", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    ' Overlap with a band is the smaller of band end and EndTime1, minus the
                    ' larger of band start and StartTime1, floored at 0. For start 6 and duration
                    ' 4 (end 10): TimeOP1 = 8 - 6 = 2 and TimeP1 = 10 - 8 = 2.
                    If (Math.Min(8, EndTime1) - Math.Max(StartTime1, 0)) < 0 Then TimeOP1 = 0 Else TimeOP1 = (Math.Min(8, EndTime1) - Math.Max(StartTime1, 0))
                    If (Math.Min(16, EndTime1) - Math.Max(StartTime1, 8)) < 0 Then TimeP1 = 0 Else TimeP1 = (Math.Min(16, EndTime1) - Math.Max(StartTime1, 8))
                    ' For start 6 and end 10, TimeN1 = 10 - 16 = -6, which floors to 0. The three
                    ' overlaps add up to the duration. The cost below weights them 10, 5 and 15
                    ' per hour, times the multiplier, times 1000; with banner "1" that is 30 *
                    ' 0.93 * 1000 = 27900.
                    If (Math.Min(24, EndTime1) - Math.Max(StartTime1, 16)) < 0 Then TimeN1 = 0 Else TimeN1 = (Math.Min(24, EndTime1) - Math.Max(StartTime1, 16))

                    'Cost
                    UC1Cost = ((TimeOP1 * 10) + (TimeP1 * 5) + (TimeN1 * 15)) * WPrice1 * 1000
                Else
                    ' A duplicate banner skips reading times, so this slot's cost stays 0, but the
                    ' flag blocks all output anyway.
                    MsgBox("Ad selected more than once", MsgBoxStyle.OkOnly, "Error")
                    ErrFlag = True

                End If
            End If
        End If

        'Ad 2
        If W2.Checked = True Then
            Dim Selection As String
            Selection = B2.SelectedItem

            If Selection = Nothing Then
                MsgBox("Please select banner for W2", MsgBoxStyle.OkOnly, "Error")
                ErrFlag = True
            Else
                AdSold = CheckString.Contains(Selection)
                If AdSold = False Then
                    CheckString += Selection

                    Select Case Selection
                        Case "1" : WPrice2 = Wp1
                        Case "2" : WPrice2 = Wp2
                        Case "3" : WPrice2 = Wp3
                        Case "4" : WPrice2 = Wp4
                        Case "5" : WPrice2 = Wp5
                        Case "6" : WPrice2 = Wp6
                        Case Else
                            MsgBox("Please select banner for W2", MsgBoxStyle.OkOnly, "Error")
                            ErrFlag = True
                    End Select

                    StartTime2 = Val(St2.Text)
                    If (StartTime2 < 0) Or (StartTime2 > 24) Then
                        MsgBox("SartTime Error for W2", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    Duration2 = Val(D2.Text)
                    If (Duration2 < 0) Or (Duration2 > 24) Then
                        MsgBox("Duration Error for W2", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    EndTime2 = StartTime2 + Duration2
                    If (EndTime2 < 0) Or (EndTime2 > 24) Then
                        MsgBox("SartTime + Duration Error for W2", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    If (Math.Min(8, EndTime2) - Math.Max(StartTime2, 0)) < 0 Then TimeOP2 = 0 Else TimeOP2 = (Math.Min(8, EndTime2) - Math.Max(StartTime2, 0))
                    If (Math.Min(16, EndTime2) - Math.Max(StartTime2, 8)) < 0 Then TimeP2 = 0 Else TimeP2 = (Math.Min(16, EndTime2) - Math.Max(StartTime2, 8))
                    ' Slot 2 weights the three bands 7, 16 and 7. As in every slot, the three
                    ' rates add up to 30, so slots differ only in when their hours are priced
                    ' highest.
                    If (Math.Min(24, EndTime2) - Math.Max(StartTime2, 16)) < 0 Then TimeN2 = 0 Else TimeN2 = (Math.Min(24, EndTime2) - Math.Max(StartTime2, 16))
                    'Cost
                    UC2Cost = ((TimeOP2 * 7) + (TimeP2 * 16) + (TimeN2 * 7)) * WPrice2 * 1000
                Else
                    MsgBox("Ad selected more than once", MsgBoxStyle.OkOnly, "Error")
                    ErrFlag = True

                End If
            End If
        End If

        'Ad 3
        If W3.Checked = True Then
            Dim Selection As String
            Selection = B3.SelectedItem

            If Selection = Nothing Then
                MsgBox("Please select banner for W3", MsgBoxStyle.OkOnly, "Error")
                ErrFlag = True
            Else
                AdSold = CheckString.Contains(Selection)
                If AdSold = False Then
                    CheckString += Selection

                    Select Case Selection
                        Case "1" : WPrice3 = Wp1
                        Case "2" : WPrice3 = Wp2
                        Case "3" : WPrice3 = Wp3
                        Case "4" : WPrice3 = Wp4
                        Case "5" : WPrice3 = Wp5
                        Case "6" : WPrice3 = Wp6
                        Case Else
                            MsgBox("Please select banner for W3", MsgBoxStyle.OkOnly, "Error")
                            ErrFlag = True
                    End Select

                    StartTime3 = Val(St3.Text)
                    If (StartTime3 < 0) Or (StartTime3 > 24) Then
                        MsgBox("SartTime Error for W3", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    Duration3 = Val(D3.Text)
                    If (Duration3 < 0) Or (Duration3 > 24) Then
                        MsgBox("Duration Error for W3", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    EndTime3 = StartTime3 + Duration3
                    If (EndTime3 < 0) Or (EndTime3 > 24) Then
                        MsgBox("SartTime + Duration Error for W3", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    If (Math.Min(8, EndTime3) - Math.Max(StartTime3, 0)) < 0 Then TimeOP3 = 0 Else TimeOP3 = (Math.Min(8, EndTime3) - Math.Max(StartTime3, 0))
                    If (Math.Min(16, EndTime3) - Math.Max(StartTime3, 8)) < 0 Then TimeP3 = 0 Else TimeP3 = (Math.Min(16, EndTime3) - Math.Max(StartTime3, 8))
                    ' Slot 3 weights the three bands 14, 10 and 6.
                    If (Math.Min(24, EndTime3) - Math.Max(StartTime3, 16)) < 0 Then TimeN3 = 0 Else TimeN3 = (Math.Min(24, EndTime3) - Math.Max(StartTime3, 16))
                    'Cost
                    UC3Cost = ((TimeOP3 * 14) + (TimeP3 * 10) + (TimeN3 * 6)) * WPrice3 * 1000
                Else
                    MsgBox("Ad selected more than once", MsgBoxStyle.OkOnly, "Error")
                    ErrFlag = True
                End If
            End If
        End If

        'Ad 4
        If W4.Checked = True Then
            Dim Selection As String
            Selection = B4.SelectedItem

            If Selection = Nothing Then
                MsgBox("Please select banner for W4", MsgBoxStyle.OkOnly, "Error")
                ErrFlag = True
            Else
                AdSold = CheckString.Contains(Selection)
                If AdSold = False Then
                    CheckString += Selection

                    Select Case Selection
                        Case "1" : WPrice4 = Wp1
                        Case "2" : WPrice4 = Wp2
                        Case "3" : WPrice4 = Wp3
                        Case "4" : WPrice4 = Wp4
                        Case "5" : WPrice4 = Wp5
                        Case "6" : WPrice4 = Wp6
                        Case Else
                            MsgBox("Please select banner for W4", MsgBoxStyle.OkOnly, "Error")
                            ErrFlag = True
                    End Select

                    StartTime4 = Val(St4.Text)
                    If (StartTime4 < 0) Or (StartTime4 > 24) Then
                        MsgBox("SartTime Error for W4", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    Duration4 = Val(D4.Text)
                    If (Duration4 < 0) Or (Duration4 > 24) Then
                        MsgBox("Duration Error for W4", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    EndTime4 = StartTime4 + Duration4
                    If (EndTime4 < 0) Or (EndTime4 > 24) Then
                        MsgBox("SartTime + Duration Error for W4", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    If (Math.Min(8, EndTime4) - Math.Max(StartTime4, 0)) < 0 Then TimeOP4 = 0 Else TimeOP4 = (Math.Min(8, EndTime4) - Math.Max(StartTime4, 0))
                    If (Math.Min(16, EndTime4) - Math.Max(StartTime4, 8)) < 0 Then TimeP4 = 0 Else TimeP4 = (Math.Min(16, EndTime4) - Math.Max(StartTime4, 8))
                    ' Slot 4 weights the three bands 11, 9 and 10.
                    If (Math.Min(24, EndTime4) - Math.Max(StartTime4, 16)) < 0 Then TimeN4 = 0 Else TimeN4 = (Math.Min(24, EndTime4) - Math.Max(StartTime4, 16))
                    'Cost
                    UC4Cost = ((TimeOP4 * 11) + (TimeP4 * 9) + (TimeN4 * 10)) * WPrice4 * 1000
                Else
                    MsgBox("Ad selected more than once", MsgBoxStyle.OkOnly, "Error")
                    ErrFlag = True
                End If
            End If
        End If

        'Ad 5
        If W5.Checked = True Then
            Dim Selection As String
            Selection = B5.SelectedItem

            If Selection = Nothing Then
                MsgBox("Please select banner for W5", MsgBoxStyle.OkOnly, "Error")
                ErrFlag = True
            Else
                AdSold = CheckString.Contains(Selection)
                If AdSold = False Then
                    CheckString += Selection

                    Select Case Selection
                        Case "1" : WPrice5 = Wp1
                        Case "2" : WPrice5 = Wp2
                        Case "3" : WPrice5 = Wp3
                        Case "4" : WPrice5 = Wp4
                        Case "5" : WPrice5 = Wp5
                        Case "6" : WPrice5 = Wp6
                        Case Else
                            MsgBox("Please select banner for W5", MsgBoxStyle.OkOnly, "Error")
                            ErrFlag = True
                    End Select

                    StartTime5 = Val(St5.Text)
                    If (StartTime5 < 0) Or (StartTime5 > 24) Then
                        MsgBox("SartTime Error for W5", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    Duration5 = Val(D5.Text)
                    If (Duration5 < 0) Or (Duration5 > 24) Then
                        MsgBox("Duration Error for W5", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    EndTime5 = StartTime5 + Duration5
                    If (EndTime5 < 0) Or (EndTime5 > 24) Then
                        MsgBox("SartTime + Duration Error for W5", MsgBoxStyle.OkOnly, "Error")
                        ErrFlag = True
                    End If

                    If (Math.Min(8, EndTime5) - Math.Max(StartTime5, 0)) < 0 Then TimeOP5 = 0 Else TimeOP5 = (Math.Min(8, EndTime5) - Math.Max(StartTime5, 0))
                    If (Math.Min(16, EndTime5) - Math.Max(StartTime5, 8)) < 0 Then TimeP5 = 0 Else TimeP5 = (Math.Min(16, EndTime5) - Math.Max(StartTime5, 8))
                    ' Slot 5 weights the three bands 7, 7 and 16.
                    If (Math.Min(24, EndTime5) - Math.Max(StartTime5, 16)) < 0 Then TimeN5 = 0 Else TimeN5 = (Math.Min(24, EndTime5) - Math.Max(StartTime5, 16))
                    'Cost
                    UC5Cost = ((TimeOP5 * 7) + (TimeP5 * 7) + (TimeN5 * 16)) * WPrice5 * 1000
                Else
                    MsgBox("Ad selected more than once", MsgBoxStyle.OkOnly, "Error")
                    ErrFlag = True
                End If
            End If
        End If

        ' Results are shown only when every ticked slot passed. A single failure leaves both
        ' labels blank, as set at the start.
        If ErrFlag = False Then
            ' Unticked or duplicate slots keep a cost of 0 and add nothing here.
            TotalCost = UC1Cost + UC2Cost + UC3Cost + UC4Cost + UC5Cost
            lblAdCost.Text = TotalCost.ToString()

            ' Clicks depend only on duration and a fixed per-slot rate (15, 10, 8, 8, 12), not on
            ' banner or time of day. For example, slot 1 for 4 hours plus slot 5 for 2 hours gives
            ' 60 + 24 = 84.
            UserClicks = (Duration1 * 15) + (Duration2 * 10) + (Duration3 * 8) + (Duration4 * 8) + (Duration5 * 12)
            lblUserClicks.Text = UserClicks.ToString()
        End If

    End Sub

    ''' <summary>
    ''' Returns the form to an unselected state, so the next compute finds unticked slots and empty
    ''' combos.
    ''' </summary>
    Private Sub btnReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReset.Click
        Dim ctl As Control
        ' Me.Controls lists only the form's direct children. Controls placed inside a container
        ' control are not visited here.
        For Each ctl In Me.Controls

            ' Each control is handled inside its own Try, and any exception is discarded, so one
            ' failing control does not stop the rest from being reset.
            Try

                If TypeOf ctl Is CheckBox Then
                    CType(ctl, CheckBox).Checked = False
                End If

                If TypeOf ctl Is TextBox Then
                    CType(ctl, TextBox).Clear()
                End If


                If TypeOf ctl Is ComboBox Then
                    ' A SelectedIndex of -1 clears the choice, so the combo's SelectedItem becomes
                    ' Nothing.
                    CType(ctl, ComboBox).SelectedIndex = -1
                End If
                ' Runs once per visited control. Repeating it has the same effect as clearing both
                ' labels once.
                lblAdCost.Text = ""
                lblUserClicks.Text = ""
            Catch myerror As Exception

            End Try

        Next

    End Sub
End Class
