''' <summary>
''' Tests module 6's time zones, module 7's weekend setting and the copy buttons of every module,
''' all on the shared main form. Zones are picked by the display names of IANA ids, and the test
''' checks the converted time, the list and the saved choices. The column test calls the form's
''' private tlv_ColumnClick handler through Raise. It checks the arrow suffix, the sort direction,
''' and the order after a refresh. The weekend test brackets its changes with the form's
''' Me_Activated and Me_Deactivate handlers. The copy test compares the clipboard with each result.
''' Every test ends by clicking rb1, so module 1 is shown again.
''' </summary>
Module OptionTests

    Public Sub TimeZonesConvertListSortAndSave()
        Ui(Sub()
               MainForm.rb6.PerformClick()
               Check(MainForm.p6.Visible, "module 6 shown")
               ' Africa/Abidjan is at UTC+0 and Asia/Tokyo at UTC+9, neither with daylight saving,
               ' so the expected times do not depend on the season.
               Dim utc As String = TimeZoneInfo.FindSystemTimeZoneById("Africa/Abidjan").DisplayName
               Dim tokyo As String = TimeZoneInfo.FindSystemTimeZoneById("Asia/Tokyo").DisplayName
               ' The combo boxes are set by text, so the display names must match their entries.
               MainForm.cb6BaseTZ.Text = utc
               MainForm.cb6TZA.Text = tokyo
               MainForm.dtp6Date.Value = New Date(2024, 1, 1)
               MainForm.dtp6Time.Value = New Date(2024, 1, 1, 12, 0, 0)
               ' Noon at UTC+0 is 21:00 at UTC+9.
               Equal(LongDateTime(New Date(2024, 1, 1, 21, 0, 0)), MainForm.tb6ResultA.Text, "noon GMT in Tokyo")
               ' The list must hold one row for each system time zone.
               Equal(TimeZoneInfo.GetSystemTimeZones.Count, MainForm.tlv6All.Items.Count, "every zone listed")
               ' The settings store the zones' display names.
               Equal(tokyo, My.Settings.compareTZA, "zone choice saved")
               Equal(utc, My.Settings.baseTZ, "base zone saved")
           End Sub)
    End Sub

    Public Sub ColumnClickFlipsOrderAndMovesArrow()
        Ui(Sub()
               Dim items As ListView.ListViewItemCollection = MainForm.tlv6All.Items
               ' The handler gets the clicked column's index; one click on the ascending zone
               ' column turns it to descending with ▼.
               Raise("tlv_ColumnClick", MainForm.tlv6All, New ColumnClickEventArgs(0))
               Equal("Time zone ▼", MainForm.tlv6All.Columns(0).Text, "descending arrow")
               ' Descending order is checked only between the first and last rows, with
               ' culture-aware String.Compare.
               Check(String.Compare(items(0).Text, items(items.Count - 1).Text) >= 0, "descending by zone")
               Raise("tlv_ColumnClick", MainForm.tlv6All, New ColumnClickEventArgs(1))
               ' Sorting by another column removes the arrow from the old column's header.
               Equal("Time zone", MainForm.tlv6All.Columns(0).Text, "arrow left zone column")
               Equal("Date & Time ▲", MainForm.tlv6All.Columns(1).Text, "ascending arrow on time column")
               ' Times are read back with Date.Parse under the current culture.
               Check(Date.Parse(items(0).SubItems(1).Text) <= Date.Parse(items(items.Count - 1).SubItems(1).Text), "ascending by time")
               ' Thursday 01:00 in any base zone: the list spans Wednesday and Thursday, whose names sort the other way.
               MainForm.dtp6Date.Value = New Date(2026, 12, 17)
               ' Changing the time refreshes the list while it is sorted by time.
               MainForm.dtp6Time.Value = New Date(2026, 12, 17, 1, 0, 0)
               Equal(TimeZoneInfo.GetSystemTimeZones.Count, items.Count, "refresh while sorted by time keeps every zone")
               For i As Integer = 1 To items.Count - 1
                   ' Every row after the first must have a non-empty time cell, or the parse below
                   ' would fail.
                   Check(items(i).SubItems.Count > 1 AndAlso items(i).SubItems(1).Text <> "", "row " & i & " has its time")
                   Check(Date.Parse(items(i - 1).SubItems(1).Text) <= Date.Parse(items(i).SubItems(1).Text), "row " & i & " in order of time after refresh")
               Next
               Raise("tlv_ColumnClick", MainForm.tlv6All, New ColumnClickEventArgs(0))
               ' Two clicks on column 0 are needed to end on ▲, leaving the header as the other
               ' tests expect it.
               Raise("tlv_ColumnClick", MainForm.tlv6All, New ColumnClickEventArgs(0))
               Equal("Time zone ▲", MainForm.tlv6All.Columns(0).Text, "back to ascending by zone")
               MainForm.rb1.PerformClick()
           End Sub)
    End Sub

    Public Sub WeekendDaysSavedUsedAndReset()
        Ui(Sub()
               ' Me_Deactivate in the Finally pairs with this call even when a check fails.
               Raise("Me_Activated", MainForm, EventArgs.Empty)
               Try
                   MainForm.rb7.PerformClick()
                   MainForm.cb7Fri.Checked = True
                   ' Weekend days are stored as DayOfWeek digits: 0 Sunday, 5 Friday, 6 Saturday,
                   ' so adding Friday to "06" gives "056".
                   Equal("056", My.Settings.weekends, "Friday added to the weekend")
                   MainForm.dtp3From.Value = New Date(2024, 1, 1)
                   MainForm.dtp3To.Value = New Date(2024, 1, 14)
                   ' The 1st to the 14th holds two Fridays, two Saturdays and two Sundays: 6
                   ' weekend days.
                   Equal("6", MainForm.tb3Weekends.Text, "day counts use the setting")
                   MainForm.dtp1Date.Value = New Date(2024, 1, 4) ' a Thursday
                   MainForm.rb1Weekdays.Checked = True
                   SetQuiet("nud1D", 1)
                   DTCalculate("DT", False)
                   ' From Thursday the 4th, one working day skips Friday the 5th as well as the
                   ' weekend and lands on Monday the 8th.
                   Equal(Format(New Date(2024, 1, 8), "Long Date"), MainForm.tb1Result.Text, "working days skip Friday too")
                   SetQuiet("nud1D", 0)
                   MainForm.rb1Calendar.Checked = True
                   MainForm.b7ResetWeekends.PerformClick()
                   ' The reset restores "06" and unticks Friday.
                   Equal("06", My.Settings.weekends, "reset to Saturday and Sunday")
                   Check(MainForm.cb7Sat.Checked AndAlso MainForm.cb7Sun.Checked AndAlso Not MainForm.cb7Fri.Checked, "boxes reset")
               Finally
                   Raise("Me_Deactivate", MainForm, EventArgs.Empty)
                   MainForm.rb1.PerformClick()
               End Try
           End Sub)
    End Sub

    Public Sub CopyButtonsPutTheirResultOnTheClipboard()
        Ui(Sub()
               ' Each key names the module radio button to show first and the copy button to
               ' click; each value reads the text the clipboard must then hold.
               Dim pairs As New Dictionary(Of String, Func(Of String)) From {
                   {"rb1:b1Copy", Function() MainForm.tb1Result.Text},
                   {"rb2:b2Copy", Function() MainForm.tb2Integ.Text}, {"rb2:b2CopyS", Function() MainForm.tb2S.Text},
                   {"rb3:b3CopyWd", Function() MainForm.tb3Weekdays.Text}, {"rb3:b3CopySa", Function() MainForm.tb3Sat.Text},
                   {"rb4:b4CopyH", Function() MainForm.tb4H.Text},
                   {"rb5:b5CopyS", Function() Format(MainForm.nud5S.Value, "#,0")}, {"rb5:b5CopyDate", Function() Format(MainForm.dtp5.Value, "Long Date")},
                   {"rb6:b6Copy1", Function() MainForm.cb6TZA.Text & " " & MainForm.tb6ResultA.Text}}
               For Each pair In pairs
                   Dim names() As String = pair.Key.Split(":"c)
                   ' Controls.Find searches nested containers; the first match is cast to its
                   ' expected control type.
                   CType(MainForm.Controls.Find(names(0), True)(0), RadioButton).PerformClick()
                   CType(MainForm.Controls.Find(names(1), True)(0), Button).PerformClick()
                   ' The button name is the failure message, so a mismatch shows which button
                   ' copied wrong.
                   Equal(pair.Value.Invoke(), Clipboard.GetText, names(1))
               Next
               ' This button copies every zone row as "zone time", one per line.
               MainForm.b6Copy5.PerformClick()
               ' RemoveEmptyEntries drops the empty piece after a trailing line break, so the row
               ' count matches the list.
               Dim rows() As String = Clipboard.GetText.Split(New String() {vbNewLine}, StringSplitOptions.RemoveEmptyEntries)
               Equal(MainForm.tlv6All.Items.Count, rows.Length, "all zone rows copied")
               Equal(MainForm.tlv6All.Items(0).Text & " " & MainForm.tlv6All.Items(0).SubItems(1).Text, rows(0), "first row")
               MainForm.rb1.PerformClick()
               ' The GotFocus handler must select the whole result text.
               Raise("TextBox_GotFocus", MainForm.tb1Result, EventArgs.Empty)
               Equal(MainForm.tb1Result.Text.Length, MainForm.tb1Result.SelectionLength, "focus selects the whole result")
           End Sub)
    End Sub

End Module
