Imports System.Net
Imports System.Text

Module SelfService

    Sub CheckLatestVer(Optional ByVal silent As Boolean = False)
        Dim version As String = String.Empty ' for storing the product version
        Dim WC As New WebClient ' create a WebClient object
        Dim promptText As String = GetWord("cannot_connect") & vbCrLf & vbCrLf & GetWord("set_proxy") ' define a prompt message

        Try
            version = WC.DownloadString(My.Settings.u_ver) ' grab the latest product version left on the homepage
            ' A reply of 3 to 9 characters is treated as a version string. Anything else, such as
            ' a blank or a web page, is reported as a failed check.
            If version.Length > 2 AndAlso version.Length < 10 Then ' if the version is in a reasonable length
                ' The reply is compared as text with the built-in "12.2", so any other string is
                ' taken as a newer version.
                If version <> "12.2" Then ' if a newer version is available
                    ' silent only hides the "no new version" and failure messages. This prompt
                    ' still appears when a different version is found.
                    If MsgBox(GetWord("new_ver_found"), vbOKCancel Or vbQuestion Or vbMsgBoxSetForeground) = vbOK Then ' ask for update confirmation
                        Select Case My.Settings.lang
                            Case "sc"
                                OpenRes(My.Settings.u_updates_sc) ' open changelog page, simple chinese
                            Case "tc"
                                OpenRes(My.Settings.u_updates_tc) ' open changelog page, traditional chinese
                            Case Else
                                OpenRes(My.Settings.u_updates) ' open changelog page, english
                        End Select
                        ' The program exits straight after opening the pages, so the installer is
                        ' not run while this copy is still open.
                        OpenRes(My.Settings.u_installer) ' download & run the new installer
                        Application.Exit() ' exit program
                    End If
                Else ' if current version is the latest
                    If silent = False Then MsgBox(GetWord("no_new_ver"), MsgBoxStyle.Information) ' say no new version is found
                End If
            Else
                If silent = False Then MsgBox(promptText, MsgBoxStyle.Exclamation) ' say can not check for new version
            End If
        Catch ex As Exception
            If silent = False Then MsgBox(promptText, MsgBoxStyle.Exclamation) ' say can not check for new version
        Finally
            WC.Dispose() ' release the WebClient, whether the check worked or not
        End Try
    End Sub

    Sub DTCalculate(ByVal calcType As String, Optional ByVal refreshList As Boolean = False)
        With My.Forms.Main
            Select Case calcType
                Case "DT" ' Date & Time Calculation
                    Try
                        If .rb1Calendar.Checked = True Then ' if we are adding a number of y/m/d/h/m/s
                            ' The date comes from one picker and the time from another; whole
                            ' seconds only, so any milliseconds from the pickers are dropped.
                            Dim Result As DateTime = New DateTime(.dtp1Date.Value.Year, .dtp1Date.Value.Month, .dtp1Date.Value.Day, .dtp1Time.Value.Hour, .dtp1Time.Value.Minute, .dtp1Time.Value.Second) ' leave the given date/time as is
                            ' A year counts as 365.25 days and a month as 30.4375 days (365.25 /
                            ' 12), so this is a fixed span of seconds, not a calendar step. 1 year
                            ' adds 31,557,600 s, which is 365 days and 6 hours, and 1 month adds
                            ' 2,629,800 s. The CONV and DIFF cases use the same two factors, so
                            ' the tabs agree with each other.
                            Dim SecDiff As Double = CDbl(.nud1Y.Value) * 365.25 * 24 * 3600 + CDbl(.nud1Mo.Value) * 30.4375 * 24 * 3600 + CDbl(.nud1W.Value * 7 * 24 * 3600) + CDbl(.nud1D.Value * 24 * 3600) + CDbl(.nud1H.Value * 3600) + CDbl(.nud1Mi.Value * 60) + CDbl(.nud1S.Value)
                            Result = Result.AddSeconds(IIf(.rb1Add.Checked = True, SecDiff, -SecDiff))
                            .tb1Result.Text = Format(Result, "Long Date") & " " & Format(Result, "Long Time")
                        Else ' if we are adding a number of weekdays/weekend days
                            ' This mode keeps the picker's own time of day, but only the date is
                            ' shown.
                            Dim Result As DateTime = .dtp1Date.Value ' leave the given date/time as is
                            Dim i As Integer = 0 ' temporary count
                            ' With a count of 0 the loop body never runs and the given date is
                            ' returned unchanged.
                            While i <> CInt(.nud1D.Value) ' repeat until a number of days are successfully added/subtracted (casting is necessary)
                                Result = Result.AddDays(IIf(.rb1Add.Checked = True, 1, -1)) ' add/subtract a day
                                ' My.Settings.weekends holds DayOfWeek numbers as digits, Sunday =
                                ' 0 to Saturday = 6. In weekday mode a weekend day is stepped over
                                ' without being counted, so the result always lands on a counted
                                ' day.
                                If .rb1Weekdays.Checked = True Then ' add/subtract weekdays only:
                                    Select Case Result.DayOfWeek
                                        Case DayOfWeek.Sunday
                                            ' Continue While skips the increment, so a weekend day
                                            ' does not use up one of the requested days.
                                            If My.Settings.weekends.Contains("0") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Monday
                                            If My.Settings.weekends.Contains("1") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Tuesday
                                            If My.Settings.weekends.Contains("2") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Wednesday
                                            If My.Settings.weekends.Contains("3") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Thursday
                                            If My.Settings.weekends.Contains("4") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Friday
                                            If My.Settings.weekends.Contains("5") = True Then Continue While Else i += 1
                                        Case DayOfWeek.Saturday
                                            If My.Settings.weekends.Contains("6") = True Then Continue While Else i += 1
                                    End Select
                                Else ' add/subtract weekend days only:
                                    Select Case Result.DayOfWeek
                                        Case DayOfWeek.Sunday
                                            If My.Settings.weekends.Contains("0") = True Then i += 1
                                        Case DayOfWeek.Monday
                                            If My.Settings.weekends.Contains("1") = True Then i += 1
                                        Case DayOfWeek.Tuesday
                                            If My.Settings.weekends.Contains("2") = True Then i += 1
                                        Case DayOfWeek.Wednesday
                                            If My.Settings.weekends.Contains("3") = True Then i += 1
                                        Case DayOfWeek.Thursday
                                            If My.Settings.weekends.Contains("4") = True Then i += 1
                                        Case DayOfWeek.Friday
                                            If My.Settings.weekends.Contains("5") = True Then i += 1
                                        Case DayOfWeek.Saturday
                                            If My.Settings.weekends.Contains("6") = True Then i += 1
                                    End Select
                                End If
                            End While
                            .tb1Result.Text = Format(Result, "Long Date") ' display the result in UI
                        End If
                    Catch ex As Exception ' if we encounter an arbitrary year error
                        MsgBox(GetWord("out_range"), MsgBoxStyle.Exclamation)
                    End Try

                Case "CONV" ' Conversion
                    Try
                        Dim Result As Double = CDbl(.nud4Y.Value) * 365.25 * 24 * 3600 + CDbl(.nud4Mo.Value) * 30.4375 * 24 * 3600 + CDbl(.nud4W.Value * 3600 * 24 * 7) + CDbl(.nud4D.Value * 3600 * 24) + CDbl(.nud4H.Value * 3600) + CDbl(.nud4Mi.Value * 60) + CDbl(.nud4S.Value) ' convert from different units to seconds
                        .tb4Y.Text = Format(Result / 3600 / 24 / 365.25, "#,0.###")
                        .tb4Mo.Text = Format(Result / 3600 / 24 / 30.4375, "#,0.##")
                        .tb4W.Text = Format(Result / 3600 / 24 / 7, "#,0.#")
                        .tb4D.Text = Format(Result / 3600 / 24, "#,0.#")
                        .tb4H.Text = Format(Result / 3600, "#,0.#")
                        .tb4Mi.Text = Format(Result / 60, "#,0.#")
                        .tb4S.Text = Format(Result, "#,0") ' display the result in UI
                    Catch ex As Exception ' if we encounter an out of range error
                        MsgBox(GetWord("out_range_sou"), MsgBoxStyle.Exclamation)
                    End Try

                Case "DIFF" ' Difference
                    Try
                        Dim DTFrom As DateTime = New DateTime(.dtp2DateFrom.Value.Year, .dtp2DateFrom.Value.Month, .dtp2DateFrom.Value.Day, .dtp2TimeFrom.Value.Hour, .dtp2TimeFrom.Value.Minute, .dtp2TimeFrom.Value.Second) ' starting date/time
                        Dim DTTo As DateTime = New DateTime(.dtp2DateTo.Value.Year, .dtp2DateTo.Value.Month, .dtp2DateTo.Value.Day, .dtp2TimeTo.Value.Hour, .dtp2TimeTo.Value.Minute, .dtp2TimeTo.Value.Second) ' ending date time
                        Dim diffSeconds As Long = DateDiff(DateInterval.Second, DTFrom, DTTo) ' get the time difference in seconds
                        .tb2Y.Text = Format(diffSeconds / 3600 / 24 / 365.25, "#,0.###")
                        .tb2Mo.Text = Format(diffSeconds / 3600 / 24 / 30.4375, "#,0.##")
                        .tb2W.Text = Format(diffSeconds / 3600 / 24 / 7, "#,0.#")
                        .tb2D.Text = Format(diffSeconds / 3600 / 24, "#,0.#")
                        .tb2H.Text = Format(diffSeconds / 3600, "#,0.#")
                        .tb2Mi.Text = Format(diffSeconds / 60, "#,0.#")
                        .tb2S.Text = Format(diffSeconds, "#,0") ' display the result in UI
                        ' The absolute seconds are split into years, months, weeks, days, hours,
                        ' minutes and seconds, largest unit first. Each step keeps the remainder
                        ' of the one before. The moduli are the same fixed units: 31,557,600
                        ' (365.25 d), 2,629,800 (30.4375 d), 604,800 (7 d), 86,400, 3,600 and 60.
                        ' Example: 90,061 s gives 1 day 1 hour 1 min 1 sec.
                        Dim years As Long = Int(Math.Abs(diffSeconds) / 3600 / 24 / 365.25)
                        Dim rest As Double = Math.Abs(diffSeconds) Mod 31557600
                        Dim months As Long = Int(Math.Abs(rest) / 3600 / 24 / 30.4375)
                        rest = Math.Abs(rest) Mod 2629800
                        Dim weeks As Long = Int(Math.Abs(rest) / 3600 / 24 / 7)
                        rest = Math.Abs(rest) Mod 604800
                        Dim days As Long = Int(Math.Abs(rest) / 3600 / 24)
                        rest = Math.Abs(rest) Mod 86400
                        Dim hours As Long = Int(Math.Abs(rest) / 3600)
                        rest = Math.Abs(rest) Mod 3600
                        Dim minutes As Long = Int(Math.Abs(rest) / 60)
                        rest = Math.Abs(rest) Mod 60
                        ' A unit whose count is zero is left out, so the text can start with a
                        ' space. The Trim on the negative branch removes that space before the "-"
                        ' is added.
                        .tb2Integ.Text = IIf(years <> 0, years & " " & GetWord("years"), "").ToString() ' display the result in UI
                        .tb2Integ.Text = .tb2Integ.Text & IIf(months <> 0, " " & months & " " & GetWord("months2"), "").ToString()
                        .tb2Integ.Text = .tb2Integ.Text & IIf(weeks <> 0, " " & weeks & " " & GetWord("weeks"), "").ToString()
                        .tb2Integ.Text = .tb2Integ.Text & IIf(days <> 0, " " & days & " " & GetWord("days"), "").ToString()
                        .tb2Integ.Text = .tb2Integ.Text & IIf(hours <> 0, " " & hours & " " & GetWord("hours"), "").ToString()
                        .tb2Integ.Text = .tb2Integ.Text & IIf(minutes <> 0, " " & minutes & " " & GetWord("mins2"), "").ToString()
                        .tb2Integ.Text = .tb2Integ.Text & IIf(rest <> 0, " " & rest & " " & GetWord("secs"), "").ToString() ' display the result in UI
                        ' Any non-zero diffSeconds below 1 is negative, that is, To is before
                        ' From. Because the parts were built from Math.Abs, the sign is added once
                        ' in front of the whole text.
                        If diffSeconds = 0 Then
                            .tb2Integ.Text = GetWord("no_diff")
                        ElseIf diffSeconds < 1 Then
                            .tb2Integ.Text = "-" & .tb2Integ.Text.Trim
                        End If
                    Catch ex As Exception ' if we encounter an out of range error
                        MsgBox(GetWord("from_to_out"), MsgBoxStyle.Exclamation)
                    End Try

                Case "WEEK" ' Weekdays
                    Try
                        ' The boxes are zeroed before counting so that a failure below leaves
                        ' zeros on screen, not the previous range's figures.
                        .tb3Sun.Text = "0"
                        .tb3Mon.Text = "0"
                        .tb3Tues.Text = "0"
                        .tb3Wed.Text = "0"
                        .tb3Thur.Text = "0"
                        .tb3Fri.Text = "0"
                        .tb3Sat.Text = "0"
                        .tb3Weekdays.Text = "0"
                        .tb3Weekends.Text = "0"
                        .tb3Calendar.Text = "0"
                        Dim sun As Long = 0
                        Dim mon As Long = 0
                        Dim tues As Long = 0
                        Dim wed As Long = 0
                        Dim thur As Long = 0
                        Dim fri As Long = 0
                        Dim sat As Long = 0
                        Dim weekends As Long = 0
                        Dim DTStart As DateTime
                        Dim DTEnd As DateTime
                        ' Assign variables:
                        If DateDiff(DateInterval.Day, .dtp3From.Value, .dtp3To.Value) >= 0 Then
                            DTStart = .dtp3From.Value
                            DTEnd = .dtp3To.Value
                        Else
                            DTEnd = .dtp3From.Value
                            DTStart = .dtp3To.Value
                        End If
                        ' Do...Loop While runs the body before the test, so both end days are
                        ' counted. A range of one day counts 1.
                        Do ' walk the calendar day by day:
                            Select Case DTStart.DayOfWeek
                                Case DayOfWeek.Sunday
                                    sun += 1
                                    If My.Settings.weekends.Contains("0") = True Then weekends += 1
                                Case DayOfWeek.Monday
                                    mon += 1
                                    If My.Settings.weekends.Contains("1") = True Then weekends += 1
                                Case DayOfWeek.Tuesday
                                    tues += 1
                                    If My.Settings.weekends.Contains("2") = True Then weekends += 1
                                Case DayOfWeek.Wednesday
                                    wed += 1
                                    If My.Settings.weekends.Contains("3") = True Then weekends += 1
                                Case DayOfWeek.Thursday
                                    thur += 1
                                    If My.Settings.weekends.Contains("4") = True Then weekends += 1
                                Case DayOfWeek.Friday
                                    fri += 1
                                    If My.Settings.weekends.Contains("5") = True Then weekends += 1
                                Case DayOfWeek.Saturday
                                    sat += 1
                                    If My.Settings.weekends.Contains("6") = True Then weekends += 1
                            End Select
                            DTStart = DTStart.AddDays(1)
                        Loop While DTStart.Date <= DTEnd.Date ' end loop (dates only: the pickers carry a time of day)
                        .tb3Sun.Text = Format(sun, "#,0") ' display the result in UI
                        .tb3Mon.Text = Format(mon, "#,0")
                        .tb3Tues.Text = Format(tues, "#,0")
                        .tb3Wed.Text = Format(wed, "#,0")
                        .tb3Thur.Text = Format(thur, "#,0")
                        .tb3Fri.Text = Format(fri, "#,0")
                        .tb3Sat.Text = Format(sat, "#,0")
                        .tb3Weekends.Text = Format(weekends, "#,0")
                        ' Weekdays are every counted day minus those whose digit is in the
                        ' weekends setting.
                        .tb3Weekdays.Text = Format(sun + mon + tues + wed + thur + fri + sat - weekends, "#,0")
                        .tb3Calendar.Text = Format(sun + mon + tues + wed + thur + fri + sat, "#,0")
                    Catch ex As Exception ' if we encounter an out of range error
                        MsgBox(GetWord("from_to_date"), MsgBoxStyle.Exclamation)
                    End Try

                Case "TZ" ' Time Zone
                    Dim tz As String = String.Empty ' define base timezone text
                    ' The combo boxes hold display names, so each one is matched back to a zone Id
                    ' before converting.
                    For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones ' find out the id of base timezone
                        If .cb6BaseTZ.Text = TimeZone.DisplayName Then tz = TimeZone.Id : Exit For
                    Next
                    ' This value has no zone of its own; ConvertTimeBySystemTimeZoneId reads it as
                    ' a time in the base zone tz.
                    Dim DT As DateTime = New DateTime(.dtp6Date.Value.Year, .dtp6Date.Value.Month, .dtp6Date.Value.Day, .dtp6Time.Value.Hour, .dtp6Time.Value.Minute, .dtp6Time.Value.Second) ' base date/time
                    Dim DTNew As DateTime ' converted date/time
                    For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                        ' A result box is written only when its combo text matches a system zone.
                        ' With no match, the box keeps its earlier text.
                        If .cb6TZA.Text = TimeZone.DisplayName Then
                            DTNew = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id)
                            .tb6ResultA.Text = Format(DTNew, "Long Date") & " " & Format(DTNew, "Long Time")
                            Exit For
                        End If
                    Next
                    For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                        If .cb6TZB.Text = TimeZone.DisplayName Then
                            DTNew = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id)
                            .tb6ResultB.Text = Format(DTNew, "Long Date") & " " & Format(DTNew, "Long Time")
                            Exit For
                        End If
                    Next
                    For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                        If .cb6TZC.Text = TimeZone.DisplayName Then
                            DTNew = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id)
                            .tb6ResultC.Text = Format(DTNew, "Long Date") & " " & Format(DTNew, "Long Time")
                            Exit For
                        End If
                    Next
                    For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                        If .cb6TZD.Text = TimeZone.DisplayName Then
                            DTNew = TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id)
                            .tb6ResultD.Text = Format(DTNew, "Long Date") & " " & Format(DTNew, "Long Time")
                            Exit For
                        End If
                    Next

                    ' generate all results at a TimeListView:
                    If refreshList = True Then
                        .tlv6All.Items.Clear()
                        For Each TimeZone As TimeZoneInfo In TimeZoneInfo.GetSystemTimeZones
                            .tlv6All.Items.Add(TimeZone.DisplayName).SubItems.Add(Format(TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id), "Long Date") & " " & Format(TimeZoneInfo.ConvertTimeBySystemTimeZoneId(DT, tz, TimeZone.Id), "Long Time"))
                        Next
                        ' each row was sorted in before its time was added:
                        .tlv6All.Sort()
                    End If
            End Select
        End With
    End Sub

    Sub UpgradeSettings()
        ' copy preference settings if we are upgrading from a previous version:
        On Error Resume Next
        ' The upgraded flag makes Upgrade run once. A fresh settings store starts with it False,
        ' so the earlier preferences are copied over a single time and then kept.
        If My.Settings.upgraded = False Then
            My.Settings.Upgrade()
            My.Settings.upgraded = True
            My.Settings.Save()
        End If
    End Sub

    Sub DisplayLicense(ByRef inter As Form)
        ' shortcut to display license info in About window title
        On Error Resume Next

        ' initialize license type text based on license type and ajust resource pointers:
        Dim types As String = String.Empty
        Select Case licenseType
            Case "SG"
                types = GetWord("single_license")
            Case "PS"
                types = GetWord("personal_license")
            Case "HM"
                types = GetWord("home_license")
            Case "TM"
                ' Team and enterprise texts hold an XXXX placeholder, which is replaced by the
                ' licensed PC count with thousands separators.
                types = GetWord("team_license_cust").Replace("XXXX", Format(Convert.ToInt32(licensedPCs), "#,0"))
            Case "EP"
                types = GetWord("enter_license_cust").Replace("XXXX", Format(Convert.ToInt32(licensedPCs), "#,0"))
            Case Else
                ' Only the Main window title shows the F5 purchase hint for trial copies.
                If inter.Name = "Main" Then
                    types = GetWord("trial_version") & " - <F5> " & GetWord("buy_now")
                Else
                    types = GetWord("trial_version")
                End If
        End Select

        If inter.Name = "Main" Then
            Main.Text = "Advanced Date Time Calculator - " & types ' display license info in About box
        Else
            About.lLicenseType.Text = types ' display license info in About box
        End If
    End Sub

    Function GetWord(ByVal entry As String) As String
        ' get translated word based on entry from xel:
        On Error Resume Next
        ' Keys are looked up in lower case. A missing entry returns the key itself, so
        ' untranslated text shows its key name rather than nothing.
        If Not xeL.Item(entry.ToLower) Is Nothing Then
            Return xeL.Item(entry.ToLower).GetAttribute("text")
        Else
            Return entry
        End If
    End Function

    Sub ReloadInterfacesWithLang()
        ' reload all forms after a language change:
        On Error Resume Next
        ' About and Lock are disposed and cleared so that their next use builds them with the new
        ' language's text. Main is kept open and only has its text reloaded.
        About.Dispose() : About = Nothing
        Lock.Dispose() : Lock = Nothing
        Main.LoadLangText()
        DisplayLicense(Main)
    End Sub

    Function InputKey() As Boolean
        ' input software key in GUI:
        On Error Resume Next
        InputKey = False ' initialize return value
        Dim key As String
        ' The prompt repeats only after an invalid key (ERR_KEY). Every other error leaves with
        ' False, and success leaves with True.
        Do
            key = InputBox(GetWord("input_key_prompt"), "Advanced Date Time Calculator").Trim
            ' An empty or cancelled input box gives an empty string after Trim and ends with
            ' False.
            If key.Length < 1 Then Return InputKey ' return false if the user didn't type anything
            WaitPrompt(GetWord("verifying"), Main, Main.lProgress) ' update waiting label
            Dim result As String = TSSFL.Utility.General.VerifyLicense(key, "ADTC", licCompany, licUser, licenseType, licensedPCs, licExpire) ' verify product key based on kit and save info
            AfterPrompt(Main, Main.lProgress) ' update waiting label
            DisplayLicense(Main) ' redisplay licence
            ' An empty result string means the key was accepted.
            If result.Length > 0 Then ' verification failed:
                Select Case result
                    Case "ERR_KEY"
                        MsgBox(GetWord("error_key"), MsgBoxStyle.Exclamation, "Advanced Date Time Calculator") ' say invalid license key
                    Case "ERR_CONN"
                        MsgBox(GetWord("internet_err"), MsgBoxStyle.Exclamation, "Advanced Date Time Calculator") ' say cannot connect to server:
                        Return InputKey
                    Case "ERR_TIME"
                        If MsgBox(GetWord("lic_expi") & vbCrLf & vbCrLf & GetWord("renew_lic"), MsgBoxStyle.Question + MsgBoxStyle.RetryCancel, "Advanced Date Time Calculator") = MsgBoxResult.Retry Then
                            Purchase() ' say this license has expired and prompt user to purchase new license
                            Return InputKey
                        Else
                            Return InputKey
                        End If
                    Case "ERR_PCS"
                        If MsgBox(GetWord("used_up_pcs"), MsgBoxStyle.Question + MsgBoxStyle.RetryCancel, "Advanced Date Time Calculator") = MsgBoxResult.Retry Then
                            Purchase() ' say license count has been used up and prompt user to purchase new license
                            Return InputKey
                        Else
                            Return InputKey
                        End If
                    Case Else
                        Return InputKey
                End Select
            Else ' successfully verified software license:
                ' The licence fields are joined with "|!" and Base64-encoded from UTF-8 to form
                ' the last path segment of the u_show_help address.
                Dim version As String = licCompany & "|!" & licUser & "|!" & licenseType & "|!" & licensedPCs & "|!" & licExpire
                My.Settings.u_show_help = My.Settings.u_support & "/" & Convert.ToBase64String(Encoding.UTF8.GetBytes(version)) ' encode license info
                My.Settings.key = key
                My.Settings.Save()
                MsgBox(GetWord("congratulation"), MsgBoxStyle.Information, "Advanced Date Time Calculator") ' say license verification succeeded
                InputKey = True
                Exit Do
            End If
        Loop
    End Function

    Sub InitSettings()
        ' set default weekend days:
        On Error Resume Next
        With My.Settings
            ' "06" marks Sunday (0) and Saturday (6) as weekend days, using the DayOfWeek
            ' numbering that the calculations read.
            .weekends = "06"
            .Save()
        End With
    End Sub

    Sub WaitPrompt(ByVal prompt As String, ByRef f As Form, ByRef l As Label)
        ' show a waiting prompt:
        On Error Resume Next
        Cursor.Current = Cursors.WaitCursor ' change cursor icon
        f.Enabled = False : l.Visible = True : l.Text = prompt ' disable the form & warn the user to wait
        l.Location = New Point((f.ClientSize.Width - l.Width) / 2, (f.ClientSize.Height - l.Height) / 2) ' place waiting message in the middle of the window
        l.BringToFront() ' show warning in front of everything
        ' Refresh paints the label now, because the slow work that follows runs on the UI thread
        ' and no paint message would be handled until it ends.
        f.Refresh() ' repaint window to draw the label
    End Sub

    Sub AfterPrompt(ByRef f As Form, ByRef l As Label)
        ' close a waiting prompt:
        On Error Resume Next
        Cursor.Current = Cursors.Default ' restore cursor icon
        l.Visible = False : f.Enabled = True ' enable the form and hide the warning
    End Sub

    Sub OpenRes(ByVal uri As String)
        ' shortcut to open a resource by uri:
        On Error Resume Next
        ' The uri is wrapped in quotes so that a path or address with spaces reaches explorer as
        ' one argument.
        Shell("explorer """ & uri & """", AppWinStyle.NormalFocus)
    End Sub

    Sub Purchase(Optional ByVal bPiao As Boolean = False)
        ' buy product:
        On Error Resume Next
        Select Case My.Settings.lang
            Case "de"
                ' bPiao only swaps the source=ui tag in the order address for source=bpiao; an
                ' address without that tag is opened unchanged.
                OpenRes(My.Settings.u_order_de.Replace("source=ui", IIf(bPiao = True, "source=bpiao", "source=ui").ToString)) ' German
            Case "fr"
                OpenRes(My.Settings.u_order_fr.Replace("source=ui", IIf(bPiao = True, "source=bpiao", "source=ui").ToString)) ' French
            Case "sc"
                OpenRes(My.Settings.u_order_sc.Replace("source=ui", IIf(bPiao = True, "source=bpiao", "source=ui").ToString)) ' simplified chinese store
            Case "tc"
                OpenRes(My.Settings.u_order_tc.Replace("source=ui", IIf(bPiao = True, "source=bpiao", "source=ui").ToString)) ' traditional chinese store
            Case Else
                OpenRes(My.Settings.u_order.Replace("source=ui", IIf(bPiao = True, "source=bpiao", "source=ui").ToString)) ' english store
        End Select
    End Sub

End Module
