''' <summary>
''' Drives the calculation modules on the shared main form and compares their output text with
''' values computed here. Number fields are set with SetQuiet so their change handlers stay silent,
''' and DTCalculate is then called once. Radio buttons and date pickers are set normally; the checks
''' right after them show that these recalculate through their own events. Every test puts the
''' controls back to zero counts, Add, Calendar or module 1, because all tests share one running
''' form.
''' </summary>
Module ModuleTests

    Public Sub CalendarModeAddsAndSubtractsDuration()
        Ui(Sub()
               MainForm.rb1Calendar.Checked = True
               MainForm.dtp1Date.Value = New Date(2024, 1, 1)
               MainForm.dtp1Time.Value = New Date(2024, 1, 1, 10, 0, 0)
               SetQuiet("nud1D", 1)
               SetQuiet("nud1H", 2)
               ' Recomputes module 1 once after the quiet field changes.
               DTCalculate("DT", False)
               ' 2024-01-01 10:00 plus 1 day and 2 hours gives 2024-01-02 12:00.
               Equal(LongDateTime(New Date(2024, 1, 2, 12, 0, 0)), MainForm.tb1Result.Text, "1 day 2 hours added")
               ' Checking Subtract recalculates without DTCalculate: 10:00 minus 26 hours is
               ' 2023-12-31 08:00.
               MainForm.rb1Sub.Checked = True
               Equal(LongDateTime(New Date(2023, 12, 31, 8, 0, 0)), MainForm.tb1Result.Text, "1 day 2 hours subtracted")
               ' A year is 365.25 days, so one year after noon lands at 18:00 a year on.
               SetQuiet("nud1D", 0) : SetQuiet("nud1H", 0) : SetQuiet("nud1Y", 1)
               MainForm.rb1Add.Checked = True
               ' 2024 is a leap year, so 2024-01-01 10:00 plus 365 days is 2024-12-31 10:00, and
               ' the extra quarter day adds 6 hours, giving 16:00.
               Equal(LongDateTime(New Date(2024, 12, 31, 16, 0, 0)), MainForm.tb1Result.Text, "one 365.25-day year")
               SetQuiet("nud1Y", 0)
               ' The reset button is expected to put the date back to today.
               MainForm.b1T.PerformClick()
               Equal(Today, MainForm.dtp1Date.Value.Date, "b1T resets to now")
           End Sub)
    End Sub

    ''' <summary>
    ''' 9998-12-01 plus 5 years passes Date.MaxValue (9999-12-31), so the calculation must report an
    ''' error instead of a date.
    ''' </summary>
    Public Sub ResultPastTheCalendarSaysOutOfRange()
        Ui(Sub()
               MainForm.dtp1Date.Value = New Date(9998, 12, 1)
               SetQuiet("nud1Y", 5)
           End Sub)
        Try
            ' The error box is modal, so the calculation is queued and the box is found with
            ' WaitDialog from this thread.
            Dim calculating As IAsyncResult = Later(Sub() DTCalculate("DT", False))
            Dim box As Form = WaitDialog()
            ' Said reads the message box's text field, not its title.
            Equal("The result is out of the supported date range.", Said(box), "out of range")
            ' Setting DialogResult closes the modal box, which lets the queued call return for
            ' EndInvoke.
            Reply(box, DialogResult.OK)
            MainForm.EndInvoke(calculating)
        Finally
            ' Clears the years and resets the date even on failure, so later tests do not start
            ' near the end of the calendar.
            Ui(Sub()
                   SetQuiet("nud1Y", 0)
                   MainForm.b1T.PerformClick()
               End Sub)
        End Try
    End Sub

    Public Sub WorkingAndWeekendDaysStepOverTheWeekendSetting()
        Ui(Sub()
               MainForm.rb1Weekdays.Checked = True
               ' Weekday mode shows only the date, so results are compared as Long Date.
               MainForm.dtp1Date.Value = New Date(2024, 1, 5) ' a Friday
               SetQuiet("nud1D", 1)
               DTCalculate("DT", False)
               ' From Friday the 5th, one working day skips Saturday and Sunday and lands on
               ' Monday the 8th.
               Equal(Format(New Date(2024, 1, 8), "Long Date"), MainForm.tb1Result.Text, "Friday + 1 working day")
               MainForm.rb1Sub.Checked = True
               ' Changing the date recalculates by itself in Subtract mode.
               MainForm.dtp1Date.Value = New Date(2024, 1, 8)
               Equal(Format(New Date(2024, 1, 5), "Long Date"), MainForm.tb1Result.Text, "Monday - 1 working day")
               MainForm.rb1Weekends.Checked = True
               SetQuiet("nud1D", 2)
               DTCalculate("DT", False)
               ' Counting back from Monday the 8th, the weekend days are Sunday the 7th and then
               ' Saturday the 6th.
               Equal(Format(New Date(2024, 1, 6), "Long Date"), MainForm.tb1Result.Text, "Monday - 2 weekend days")
               MainForm.rb1Add.Checked = True
               SetQuiet("nud1D", 0)
               MainForm.rb1Calendar.Checked = True
           End Sub)
    End Sub

    Public Sub DifferenceTotalsAndIntegratedText()
        Ui(Sub()
               MainForm.dtp2DateFrom.Value = New Date(2024, 1, 1) : MainForm.dtp2TimeFrom.Value = New Date(2024, 1, 1, 0, 0, 0)
               MainForm.dtp2DateTo.Value = New Date(2024, 1, 2) : MainForm.dtp2TimeTo.Value = New Date(2024, 1, 2, 1, 1, 1)
               ' 1 day 1:01:01 is 86,400 + 3,600 + 60 + 1 = 90,061 seconds; the hour total shows
               ' 25, without the extra minute and second.
               Equal("90,061", MainForm.tb2S.Text, "seconds")
               Equal("25", MainForm.tb2H.Text, "hours")
               ' Trim suggests the integrated text may carry trailing space.
               Equal("1 days 1 hours 1 mins 1 secs", MainForm.tb2Integ.Text.Trim, "integrated")
               ' Only the time of day of dtp2TimeTo counts here, because the expected result is
               ' exactly -1 day: 2023-12-31 00:00 minus 2024-01-01 00:00.
               MainForm.dtp2DateTo.Value = New Date(2023, 12, 31) : MainForm.dtp2TimeTo.Value = New Date(2024, 1, 1, 0, 0, 0)
               Equal("-1 days", MainForm.tb2Integ.Text, "negative difference")
               Equal("-86,400", MainForm.tb2S.Text, "negative seconds")
               MainForm.dtp2DateTo.Value = New Date(2024, 1, 1)
               ' Equal ends give the text "No difference" rather than zero units.
               Equal("No difference", MainForm.tb2Integ.Text, "zero difference")
           End Sub)
    End Sub

    Public Sub DayCountsIncludeBothEndsEitherWay()
        Ui(Sub()
               MainForm.dtp3From.Value = New Date(2024, 1, 1, 10, 0, 0) ' Monday
               MainForm.dtp3To.Value = New Date(2024, 1, 14, 9, 0, 0) ' Sunday
               ' Times of day are ignored and both ends count: the 1st to the 14th is 14 days,
               ' that is two weeks with 10 weekdays, 4 weekend days and 2 Sundays.
               Equal("14", MainForm.tb3Calendar.Text, "calendar days")
               Equal("10", MainForm.tb3Weekdays.Text, "weekdays")
               Equal("4", MainForm.tb3Weekends.Text, "weekend days")
               Equal("2", MainForm.tb3Sun.Text, "Sundays")
               MainForm.dtp3From.Value = New Date(2024, 1, 14, 10, 0, 0)
               MainForm.dtp3To.Value = New Date(2024, 1, 1, 9, 0, 0)
               ' The reversed range gives the same counts; the Mondays are the 1st and the 8th.
               Equal("14", MainForm.tb3Calendar.Text, "reversed range")
               Equal("2", MainForm.tb3Mon.Text, "Mondays of the reversed range")
           End Sub)
    End Sub

    Public Sub ConverterConvertsEachUnitToAllOthers()
        Ui(Sub()
               SetQuiet("nud4D", 1)
               DTCalculate("CONV", False)
               ' One day is 86,400 seconds, 1,440 minutes and 24 hours.
               Equal("86,400", MainForm.tb4S.Text, "seconds")
               Equal("1,440", MainForm.tb4Mi.Text, "minutes")
               Equal("24", MainForm.tb4H.Text, "hours")
               ' Fractions appear rounded to one significant digit in these cases: 1/7 ≈ 0.14
               ' shows as 0.1, 1/30.4375 ≈ 0.033 shows as 0.03, and 1/365.25 ≈ 0.0027 shows as
               ' 0.003.
               Equal("0.1", MainForm.tb4W.Text, "weeks")
               Equal("0.03", MainForm.tb4Mo.Text, "months")
               Equal("0.003", MainForm.tb4Y.Text, "years")
               SetQuiet("nud4D", 0) : SetQuiet("nud4Y", 1)
               DTCalculate("CONV", False)
               ' 365.25 × 86,400 = 31,557,600 seconds.
               Equal("31,557,600", MainForm.tb4S.Text, "a 365.25-day year")
               SetQuiet("nud4Y", 0)
           End Sub)
    End Sub

    Public Sub UnixDaysSecondsAndDateStayInStep()
        Ui(Sub()
               MainForm.rb5.PerformClick()
               Check(MainForm.p5.Visible, "module 5 shown")
               ' The first view of module 5 fills the day count from 1970-01-01 to today.
               Equal(CDec(DateDiff(DateInterval.Day, New Date(1970, 1, 1), Today)), MainForm.nud5D.Value, "first view fills today's day count")
               ' The three controls update one another through their own events, without
               ' DTCalculate: 2 days is 172,800 seconds and the date 1970-01-03.
               MainForm.nud5D.Value = 2
               Equal(172800D, MainForm.nud5S.Value, "days to seconds")
               Equal(New Date(1970, 1, 3), MainForm.dtp5.Value, "days to date")
               ' 259,200 seconds divided by 86,400 is 3 days.
               MainForm.nud5S.Value = 259200
               Equal(3D, MainForm.nud5D.Value, "seconds to days")
               MainForm.dtp5.Value = New Date(2000, 1, 1)
               ' 1970 to 2000 is 30 years with 7 leap days: 30 × 365 + 7 = 10,957 days, and 10,957
               ' × 86,400 = 946,684,800 seconds.
               Equal(10957D, MainForm.nud5D.Value, "date to days")
               Equal(946684800D, MainForm.nud5S.Value, "date to seconds")
               MainForm.rb1.PerformClick()
           End Sub)
    End Sub

End Module
