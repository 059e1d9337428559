Partial Public Class frmAddReservation
   Inherits System.Windows.Forms.Form

#Region "Returns"

   ''' <summary>
   ''' Builds the tail of the INSERT for a new booking: the slot column names, the closing
   ''' parenthesis of the column list, and the VALUES clause. The values list has one more entry
   ''' than the column list here, because newID comes first. So the text put before this must open
   ''' the column list and name exactly one column for newID ahead of these. Each slot column gets
   ''' the value 1 to mark it taken. The result is always a String even though the declared type is
   ''' Object.
   ''' </summary>
   Public Function returnInsertSQL(ByVal newID As Integer) As Object
      ' retString is declared as String and returned through the Object return type, so a caller
      ' receives a boxed String. Each branch below assigns one complete literal with newID spliced
      ' in and never appends to an earlier value, so the result comes from a single assignment or
      ' from none. The text starts directly with a column name and has no leading comma, so the
      ' caller's prefix must end with a comma after its newID column, as in "(id, ".
      Dim retString As String
      ' Stays empty if t_duration.Text is none of the six captions tested below, or if t_hour is
      ' not one of the whole or half hours from 7 to 23.5 (for example 6, 24 or 7.25). The caller
      ' then gets an empty string and no slot is marked.
      retString = ""
      ' Durations are matched by their exact caption text. If an item in the duration list is
      ' renamed without changing it here, every booking of that length falls through to the empty
      ' result. Each duration marks twice its hours in slots: 30 minutes is one slot, 3 hours is
      ' six.
      If t_duration.Text = "30 Minutes" Then
         ' A whole hour h maps to column t_h and h + 0.5 maps to t_h_half. A booking's columns run
         ' on from its start column in that alternating order, so a start of 7.5 begins at
         ' t_7_half and continues with t_8.
         If t_hour = 7 Then
            ' With newID 42 this gives "t_7) values (42, 1)". newID is an Integer, so
            ' concatenation adds only its digits, with a minus sign if it is negative.
            retString = "t_7) values (" & newID & ", 1)"
         ElseIf t_hour = 7.5 Then
            ' A start of 7.5 is the second slot of the day. It is a single half hour from 7:30 to
            ' 8:00, written as column t_7_half with one 1 after newID.
            retString = "t_7_half) values (" & newID & ", 1)"
         ElseIf t_hour = 8 Then
            ' A start of 8 gives "t_8) values (newID, 1)". The value list holds two entries, newID
            ' for the caller's first column and 1 for t_8.
            retString = "t_8) values (" & newID & ", 1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half) values (" & newID & ", 1)"
         ElseIf t_hour = 9 Then
            retString = "t_9) values (" & newID & ", 1)"
         ElseIf t_hour = 9.5 Then
            retString = "t_9_half) values (" & newID & ", 1)"
         ElseIf t_hour = 10 Then
            ' Double-digit hours use the same naming with no padding. The column name is "t_"
            ' followed by the hour's digits, so 10 becomes t_10.
            retString = "t_10) values (" & newID & ", 1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half) values (" & newID & ", 1)"
         ElseIf t_hour = 11 Then
            retString = "t_11) values (" & newID & ", 1)"
         ElseIf t_hour = 11.5 Then
            retString = "t_11_half) values (" & newID & ", 1)"
         ElseIf t_hour = 12 Then
            ' Hours are written on the 24-hour scale. Noon is t_12 and 12.5 is t_12_half, and
            ' afternoon starts such as 13 keep counting upward instead of restarting at 1.
            retString = "t_12) values (" & newID & ", 1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half) values (" & newID & ", 1)"
         ElseIf t_hour = 13 Then
            retString = "t_13) values (" & newID & ", 1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half) values (" & newID & ", 1)"
         ElseIf t_hour = 14 Then
            retString = "t_14) values (" & newID & ", 1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half) values (" & newID & ", 1)"
         ElseIf t_hour = 15 Then
            retString = "t_15) values (" & newID & ", 1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half) values (" & newID & ", 1)"
         ElseIf t_hour = 16 Then
            retString = "t_16) values (" & newID & ", 1)"
         ElseIf t_hour = 16.5 Then
            ' Each ElseIf tests t_hour for exact equality, and the chain stops at the first match.
            ' Each tested value appears only once within a duration's chain, so reordering the
            ' tests would not change which text is chosen.
            retString = "t_16_half) values (" & newID & ", 1)"
         ElseIf t_hour = 17 Then
            retString = "t_17) values (" & newID & ", 1)"
         ElseIf t_hour = 17.5 Then
            retString = "t_17_half) values (" & newID & ", 1)"
         ElseIf t_hour = 18 Then
            retString = "t_18) values (" & newID & ", 1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half) values (" & newID & ", 1)"
         ElseIf t_hour = 19 Then
            ' With newID 7, a start of 19 gives "t_19) values (7, 1)", which marks the 19:00 to
            ' 19:30 slot.
            retString = "t_19) values (" & newID & ", 1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half) values (" & newID & ", 1)"
         ElseIf t_hour = 20 Then
            retString = "t_20) values (" & newID & ", 1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half) values (" & newID & ", 1)"
         ElseIf t_hour = 21 Then
            retString = "t_21) values (" & newID & ", 1)"
         ElseIf t_hour = 21.5 Then
            retString = "t_21_half) values (" & newID & ", 1)"
         ElseIf t_hour = 22 Then
            retString = "t_22) values (" & newID & ", 1)"
         ElseIf t_hour = 22.5 Then
            retString = "t_22_half) values (" & newID & ", 1)"
         ElseIf t_hour = 23 Then
            retString = "t_23) values (" & newID & ", 1)"
         ElseIf t_hour = 23.5 Then
            ' 23.5 is the highest start tested, and t_23_half is the last column any branch names.
            ' Every one of the six durations yields exactly this text at 23.5, so the duration
            ' choice makes no difference at this start.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      ElseIf t_duration.Text = "1 Hour" Then
         ' Two slots from the start column. For example, 9.5 gives t_9_half and t_10, which covers
         ' 9:30 to 10:30.
         If t_hour = 7 Then
            ' A one-hour booking at 7 covers 7:00 to 8:00 through t_7 and t_7_half. The two
            ' columns are matched by "1,1" after newID, which makes three values once the caller's
            ' newID column is counted.
            retString = "t_7, t_7_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 7.5 Then
            ' A start of 7.5 runs from 7:30 to 8:30, so its pair crosses the hour boundary into
            ' t_8.
            retString = "t_7_half, t_8) values (" & newID & ", 1,1)"
         ElseIf t_hour = 8 Then
            retString = "t_8, t_8_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half, t_9) values (" & newID & ", 1,1)"
         ElseIf t_hour = 9 Then
            ' Whole-hour starts take the pair t_h and t_h_half, which stays inside that hour.
            ' Half-hour starts such as 8.5 above take t_h_half and the next whole hour's column.
            retString = "t_9, t_9_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 9.5 Then
            retString = "t_9_half, t_10) values (" & newID & ", 1,1)"
         ElseIf t_hour = 10 Then
            retString = "t_10, t_10_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half, t_11) values (" & newID & ", 1,1)"
         ElseIf t_hour = 11 Then
            retString = "t_11, t_11_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 11.5 Then
            retString = "t_11_half, t_12) values (" & newID & ", 1,1)"
         ElseIf t_hour = 12 Then
            ' A start of 12 gives "t_12, t_12_half) values (newID, 1,1)", which covers 12:00 to
            ' 13:00.
            retString = "t_12, t_12_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half, t_13) values (" & newID & ", 1,1)"
         ElseIf t_hour = 13 Then
            retString = "t_13, t_13_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half, t_14) values (" & newID & ", 1,1)"
         ElseIf t_hour = 14 Then
            retString = "t_14, t_14_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half, t_15) values (" & newID & ", 1,1)"
         ElseIf t_hour = 15 Then
            retString = "t_15, t_15_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half, t_16) values (" & newID & ", 1,1)"
         ElseIf t_hour = 16 Then
            retString = "t_16, t_16_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 16.5 Then
            ' A start of 16.5 spans 16:30 to 17:30, using t_16_half and then t_17.
            retString = "t_16_half, t_17) values (" & newID & ", 1,1)"
         ElseIf t_hour = 17 Then
            retString = "t_17, t_17_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 17.5 Then
            retString = "t_17_half, t_18) values (" & newID & ", 1,1)"
         ElseIf t_hour = 18 Then
            retString = "t_18, t_18_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half, t_19) values (" & newID & ", 1,1)"
         ElseIf t_hour = 19 Then
            retString = "t_19, t_19_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half, t_20) values (" & newID & ", 1,1)"
         ElseIf t_hour = 20 Then
            retString = "t_20, t_20_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half, t_21) values (" & newID & ", 1,1)"
         ElseIf t_hour = 21 Then
            retString = "t_21, t_21_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 21.5 Then
            retString = "t_21_half, t_22) values (" & newID & ", 1,1)"
         ElseIf t_hour = 22 Then
            ' A start of 22 covers 22:00 to 23:00 through t_22 and t_22_half, and it leaves t_23
            ' and t_23_half unmarked.
            retString = "t_22, t_22_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 22.5 Then
            ' The missing space after the comma makes no difference to the SQL; the column and
            ' value counts still match.
            retString = "t_22_half,t_23) values (" & newID & ", 1,1)"
         ElseIf t_hour = 23 Then
            ' 23 still fits both slots of a one-hour booking, t_23 and t_23_half, because
            ' t_23_half is the last column of the day.
            retString = "t_23, t_23_half) values (" & newID & ", 1, 1)"
         ElseIf t_hour = 23.5 Then
            ' A one-hour booking at 23.5 is cut to the single last slot. No column exists past
            ' t_23_half, so the column list and the count of 1s shrink together.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      ElseIf t_duration.Text = "1.5 Hours" Then
         ' Three slots from the start. Near the end of the day the slots marked are the smaller of
         ' twice the hours and the slots left up to t_23_half, which is (23.5 - start) * 2 + 1.
         ' For 1.5 hours at 23 that is min(3, 2) = 2, as the 23 entry below shows.
         If t_hour = 7 Then
            ' 1.5 hours at 7 covers 7:00 to 8:30 through t_7, t_7_half and t_8, with three 1s
            ' after newID.
            retString = "t_7, t_7_half, t_8) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 7.5 Then
            retString = "t_7_half, t_8, t_8_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 8 Then
            retString = "t_8, t_8_half, t_9) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half, t_9, t_9_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 9 Then
            retString = "t_9, t_9_half, t_10) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 9.5 Then
            ' A half-hour start with an odd slot count begins and ends on half columns. For
            ' example, 9.5 gives t_9_half, t_10 and t_10_half, which covers 9:30 to 11:00.
            retString = "t_9_half, t_10, t_10_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 10 Then
            retString = "t_10, t_10_half, t_11) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half, t_11, t_11_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 11 Then
            retString = "t_11, t_11_half, t_12) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 11.5 Then
            retString = "t_11_half, t_12, t_12_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 12 Then
            retString = "t_12, t_12_half, t_13) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half, t_13, t_13_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 13 Then
            ' A whole-hour start with an odd slot count ends on a whole-hour column. For example,
            ' 13 gives t_13, t_13_half and t_14, and the booking runs to 14:30 because t_14 stands
            ' for the half hour from 14:00.
            retString = "t_13, t_13_half, t_14) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half, t_14, t_14_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 14 Then
            retString = "t_14, t_14_half, t_15) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half, t_15, t_15_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 15 Then
            retString = "t_15, t_15_half, t_16) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half, t_16, t_16_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 16 Then
            retString = "t_16, t_16_half, t_17) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 16.5 Then
            retString = "t_16_half, t_17, t_17_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 17 Then
            retString = "t_17, t_17_half, t_18) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 17.5 Then
            ' A start of 17.5 covers 17:30 to 19:00 through t_17_half, t_18 and t_18_half.
            retString = "t_17_half, t_18, t_18_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 18 Then
            retString = "t_18, t_18_half, t_19) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half, t_19, t_19_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 19 Then
            retString = "t_19, t_19_half, t_20) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half, t_20, t_20_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 20 Then
            retString = "t_20, t_20_half, t_21) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half, t_21, t_21_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 21 Then
            retString = "t_21, t_21_half, t_22) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 21.5 Then
            retString = "t_21_half, t_22, t_22_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 22 Then
            ' At 22 four slots remain, since (23.5 - 22) * 2 + 1 = 4. That is more than the three
            ' needed, so nothing is clipped.
            retString = "t_22, t_22_half, t_23) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 22.5 Then
            ' 22.5 is the latest 1.5-hour start that keeps all three slots. Here (23.5 - 22.5) * 2
            ' + 1 = 3, which exactly fills t_22_half, t_23 and t_23_half.
            retString = "t_22_half,t_23, t_23_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 23 Then
            ' Clipped to the two slots left in the day, so only two 1s follow newID.
            retString = "t_23, t_23_half) values (" & newID & ", 1, 1)"
         ElseIf t_hour = 23.5 Then
            ' At 23.5 the formula gives (23.5 - 23.5) * 2 + 1 = 1 slot. The 1.5-hour booking
            ' therefore shrinks to a half hour, with the same text the 30-minute branch produces
            ' for this start.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      ElseIf t_duration.Text = "2 Hours" Then
         ' Four slots from the start. For example, 9.5 gives t_9_half, t_10, t_10_half and t_11,
         ' covering 9:30 to 11:30.
         If t_hour = 7 Then
            ' Two hours at 7 marks t_7 through t_8_half, which covers 7:00 to 9:00 with four 1s
            ' after newID.
            retString = "t_7, t_7_half, t_8, t_8_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 7.5 Then
            retString = "t_7_half, t_8, t_8_half, t_9) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 8 Then
            ' A start of 8 is the even-hour pattern: four columns run from t_8 to t_9_half, and
            ' the booking ends at 10:00.
            retString = "t_8, t_8_half, t_9, t_9_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half, t_9, t_9_half, t_10) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 9 Then
            retString = "t_9, t_9_half, t_10, t_10_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 9.5 Then
            retString = "t_9_half, t_10, t_10_half, t_11) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 10 Then
            retString = "t_10, t_10_half, t_11, t_11_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half, t_11, t_11_half, t_12) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 11 Then
            retString = "t_11, t_11_half, t_12, t_12_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 11.5 Then
            retString = "t_11_half, t_12, t_12_half, t_13) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 12 Then
            ' A start of 12 gives t_12 through t_13_half. That is four columns and "1,1,1,1" after
            ' newID, so five values in total with newID.
            retString = "t_12, t_12_half, t_13, t_13_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half, t_13, t_13_half, t_14) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 13 Then
            retString = "t_13, t_13_half, t_14, t_14_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half, t_14, t_14_half, t_15) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 14 Then
            retString = "t_14, t_14_half, t_15, t_15_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half, t_15, t_15_half, t_16) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 15 Then
            retString = "t_15, t_15_half, t_16, t_16_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half, t_16, t_16_half, t_17) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 16 Then
            retString = "t_16, t_16_half, t_17, t_17_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 16.5 Then
            retString = "t_16_half, t_17, t_17_half, t_18) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 17 Then
            retString = "t_17, t_17_half, t_18, t_18_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 17.5 Then
            ' A start of 17.5 gives t_17_half through t_19, which covers 17:30 to 19:30.
            retString = "t_17_half, t_18, t_18_half, t_19) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 18 Then
            retString = "t_18, t_18_half, t_19, t_19_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half, t_19, t_19_half, t_20) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 19 Then
            retString = "t_19, t_19_half, t_20, t_20_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half, t_20, t_20_half, t_21) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 20 Then
            retString = "t_20, t_20_half, t_21, t_21_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half, t_21, t_21_half, t_22) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 21 Then
            retString = "t_21, t_21_half, t_22, t_22_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 21.5 Then
            retString = "t_21_half, t_22, t_22_half, t_23) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 22 Then
            ' 22 is the latest two-hour start that keeps all four slots. Here (23.5 - 22) * 2 + 1
            ' = 4, and the list ends exactly at t_23_half.
            retString = "t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 22.5 Then
            ' 2 hours at 22.5 would need four slots, but only three remain (22:30, 23:00, 23:30).
            ' One column and one value are dropped together.
            retString = "t_22_half,t_23, t_23_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 23 Then
            ' At 23 only two slots remain, since (23.5 - 23) * 2 + 1 = 2. The two-hour booking is
            ' therefore cut to half its length.
            retString = "t_23, t_23_half) values (" & newID & ", 1, 1)"
         ElseIf t_hour = 23.5 Then
            ' At 23.5 one slot remains, so the two-hour booking marks t_23_half alone.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      ElseIf t_duration.Text = "2.5 Hours" Then
         ' Five slots from the start. From 22 onward the list is clipped at t_23_half.
         If t_hour = 7 Then
            ' 2.5 hours at 7 marks five slots, t_7 through t_9, which covers 7:00 to 9:30.
            retString = "t_7, t_7_half, t_8, t_8_half, t_9) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 7.5 Then
            retString = "t_7_half, t_8, t_8_half, t_9, t_9_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 8 Then
            retString = "t_8, t_8_half, t_9, t_9_half, t_10) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half, t_9, t_9_half, t_10, t_10_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 9 Then
            retString = "t_9, t_9_half, t_10, t_10_half, t_11) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 9.5 Then
            retString = "t_9_half, t_10, t_10_half, t_11, t_11_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 10 Then
            retString = "t_10, t_10_half, t_11, t_11_half, t_12) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half, t_11, t_11_half, t_12, t_12_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 11 Then
            retString = "t_11, t_11_half, t_12, t_12_half, t_13) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 11.5 Then
            ' A start of 11.5 spans 11:30 to 14:00 through t_11_half to t_13_half. It has five
            ' columns and five 1s after newID.
            retString = "t_11_half, t_12, t_12_half, t_13, t_13_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 12 Then
            retString = "t_12, t_12_half, t_13, t_13_half, t_14) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half, t_13, t_13_half, t_14, t_14_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 13 Then
            retString = "t_13, t_13_half, t_14, t_14_half, t_15) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half, t_14, t_14_half, t_15, t_15_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 14 Then
            retString = "t_14, t_14_half, t_15, t_15_half, t_16) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half, t_15, t_15_half, t_16, t_16_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 15 Then
            retString = "t_15, t_15_half, t_16, t_16_half, t_17) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half, t_16, t_16_half, t_17, t_17_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 16 Then
            retString = "t_16, t_16_half, t_17, t_17_half, t_18) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 16.5 Then
            retString = "t_16_half, t_17, t_17_half, t_18, t_18_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 17 Then
            ' A start of 17 gives t_17 through t_19. The booking ends at 19:30, because t_19
            ' covers the half hour from 19:00.
            retString = "t_17, t_17_half, t_18, t_18_half, t_19) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 17.5 Then
            retString = "t_17_half, t_18, t_18_half, t_19, t_19_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 18 Then
            retString = "t_18, t_18_half, t_19, t_19_half, t_20) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half, t_19, t_19_half, t_20, t_20_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 19 Then
            retString = "t_19, t_19_half, t_20, t_20_half, t_21) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half, t_20, t_20_half, t_21, t_21_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 20 Then
            retString = "t_20, t_20_half, t_21, t_21_half, t_22) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half, t_21, t_21_half, t_22, t_22_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 21 Then
            retString = "t_21, t_21_half, t_22, t_22_half, t_23) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 21.5 Then
            ' 21.5 is the latest 2.5-hour start that keeps all five slots. Here (23.5 - 21.5) * 2
            ' + 1 = 5, and the list ends on t_23_half.
            retString = "t_21_half, t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 22 Then
            ' 2.5 hours at 22 is cut from five slots to the four left: (23.5 - 22) * 2 + 1 = 4.
            retString = "t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 22.5 Then
            ' At 22.5 the formula gives (23.5 - 22.5) * 2 + 1 = 3. So three of the five slots are
            ' kept, t_22_half through t_23_half, with three 1s.
            retString = "t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 23 Then
            ' At 23 two of the five slots are kept, t_23 and t_23_half, with two 1s after newID.
            retString = "t_23, t_23_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 23.5 Then
            ' At 23.5 a single slot is left, so 2.5 hours reduces to the last half hour of the
            ' day.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      ElseIf t_duration.Text = "3 Hours" Then
         ' Six slots from the start. 21 is the latest start that still fits all six, ending at
         ' t_23_half.
         If t_hour = 7 Then
            ' Three hours at 7 marks six slots, t_7 through t_9_half, which covers 7:00 to 10:00.
            ' This is the longest column list any branch produces, so the full statement here
            ' carries seven values with newID.
            retString = "t_7, t_7_half, t_8, t_8_half, t_9, t_9_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 7.5 Then
            retString = "t_7_half, t_8, t_8_half, t_9, t_9_half, t_10) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 8 Then
            retString = "t_8, t_8_half, t_9, t_9_half, t_10, t_10_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 8.5 Then
            retString = "t_8_half, t_9, t_9_half, t_10, t_10_half, t_11) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 9 Then
            retString = "t_9, t_9_half, t_10, t_10_half, t_11, t_11_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 9.5 Then
            retString = "t_9_half, t_10, t_10_half, t_11, t_11_half, t_12) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 10 Then
            retString = "t_10, t_10_half, t_11, t_11_half, t_12, t_12_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 10.5 Then
            retString = "t_10_half, t_11, t_11_half, t_12, t_12_half, t_13) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 11 Then
            retString = "t_11, t_11_half, t_12, t_12_half, t_13, t_13_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 11.5 Then
            ' A start of 11.5 gives t_11_half through t_14, which covers 11:30 to 14:30.
            retString = "t_11_half, t_12, t_12_half, t_13, t_13_half, t_14) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 12 Then
            retString = "t_12, t_12_half, t_13, t_13_half, t_14, t_14_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 12.5 Then
            retString = "t_12_half, t_13, t_13_half, t_14, t_14_half, t_15) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 13 Then
            retString = "t_13, t_13_half, t_14, t_14_half, t_15, t_15_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 13.5 Then
            retString = "t_13_half, t_14, t_14_half, t_15, t_15_half, t_16) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 14 Then
            retString = "t_14, t_14_half, t_15, t_15_half, t_16, t_16_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 14.5 Then
            retString = "t_14_half, t_15, t_15_half, t_16, t_16_half, t_17) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 15 Then
            retString = "t_15, t_15_half, t_16, t_16_half, t_17, t_17_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 15.5 Then
            retString = "t_15_half, t_16, t_16_half, t_17, t_17_half, t_18) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 16 Then
            ' A start of 16 gives t_16 through t_18_half, which covers 16:00 to 19:00 with six 1s.
            retString = "t_16, t_16_half, t_17, t_17_half, t_18, t_18_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 16.5 Then
            retString = "t_16_half, t_17, t_17_half, t_18, t_18_half, t_19) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 17 Then
            retString = "t_17, t_17_half, t_18, t_18_half, t_19, t_19_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 17.5 Then
            retString = "t_17_half, t_18, t_18_half, t_19, t_19_half, t_20) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 18 Then
            retString = "t_18, t_18_half, t_19, t_19_half, t_20, t_20_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 18.5 Then
            retString = "t_18_half, t_19, t_19_half, t_20, t_20_half, t_21) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 19 Then
            retString = "t_19, t_19_half, t_20, t_20_half, t_21, t_21_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 19.5 Then
            retString = "t_19_half, t_20, t_20_half, t_21, t_21_half, t_22) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 20 Then
            retString = "t_20, t_20_half, t_21, t_21_half, t_22, t_22_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 20.5 Then
            retString = "t_20_half, t_21, t_21_half, t_22, t_22_half, t_23) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 21 Then
            ' This entry has six columns, t_21 through t_23_half, and six 1s. With newID that
            ' makes seven values.
            retString = "t_21, t_21_half, t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1,1,1)"
         ElseIf t_hour = 21.5 Then
            ' 3 hours at 21.5 keeps five of its six slots, since (23.5 - 21.5) * 2 + 1 = 5.
            retString = "t_21_half, t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1,1)"
         ElseIf t_hour = 22 Then
            ' At 22 four of the six slots are kept, since (23.5 - 22) * 2 + 1 = 4.
            retString = "t_22, t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1,1)"
         ElseIf t_hour = 22.5 Then
            ' At 22.5 three slots are kept, t_22_half through t_23_half, with three 1s.
            retString = "t_22_half, t_23, t_23_half) values (" & newID & ", 1,1,1)"
         ElseIf t_hour = 23 Then
            ' At 23 two slots are kept, t_23 and t_23_half, so the three-hour booking marks only
            ' one hour.
            retString = "t_23, t_23_half) values (" & newID & ", 1,1)"
         ElseIf t_hour = 23.5 Then
            ' At 23.5 a single slot is kept. This matches the text that every other duration
            ' produces at this start.
            retString = "t_23_half) values (" & newID & ", 1)"
         End If
      End If
      ' In every branch the number of columns equals the number of 1s after newID, or the insert
      ' would have a mismatched values list. Any edit to an entry has to change both lists
      ' together.
      Return retString
   End Function

#End Region

End Class
