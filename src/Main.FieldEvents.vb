' Event handlers for the main calculator form. Edits to number boxes, date pickers and option
' buttons each call DTCalculate with a mode string ("DT", "CONV", "DIFF", "WEEK") that picks which
' calculation to refresh. The reset buttons and the module switch only set control values or show
' panels; the value-change handlers those changes raise then redo the work. Several handlers first
' run a check on the running program or the license fields, and if it fails they show a prompt and
' end the process. The epoch converter's three handlers share the _calculating flag, so an update
' made by one is not processed again by the others.
Imports System.IO
Imports System.ComponentModel
Imports Microsoft.Win32
Imports TSSFL

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region "Calculating fields events"

    ''' <summary>
    ''' Handles the add/subtract amounts of the first module. In calendar mode it also remembers the
    ''' value of the unit that changed, except days, which has no case below.
    ''' </summary>
    Private Sub NUD1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
        nud1S.ValueChanged,
        nud1Mi.ValueChanged,
        nud1H.ValueChanged,
        nud1D.ValueChanged,
        nud1W.ValueChanged,
        nud1Mo.ValueChanged, nud1Y.ValueChanged
        ' The same pattern is used in most handlers: errors are ignored unless startPath ends in
        ' "Debug", so exceptions surface only when the program runs from such a folder.
        If Not startPath Like "*Debug" Then On Error Resume Next
        'warning
        If Math.Abs(CInt(New FileInfo(Application.ExecutablePath).Length / 1024) - 169 - 57 - 134) > 3 Then
            ' Runs when the executable's size in KB differs by more than 3 from a fixed figure.
            ' The prompt text comes from GetWord after the literal fragments are removed. The
            ' answer may call Purchase(True), and End then terminates the process whatever was
            ' chosen.
            If MsgBox(GetWord("&*R&R0bMffdsf9p fffffff49rfay7i237e4fojfaf934jfkcfpeofafwqffeu".Replace("&*R&R0", "").Replace("Mffdsf9", "").Replace(" fffffff49rfay7", "").Replace("237e4fojf", "").Replace("f934jfkcfpe", "").Replace("fafwqffeu", "")) _
                      , vbOKCancel Or vbAbortRetryIgnore Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground _
                      , "Advanced Date Time Calculator") = vbYes Then Purchase(True)
            End
            Application.Exit()
        End If
        ' Recalculates before the last value is recorded, so the calculation sees the value from
        ' the previous edit.
        DTCalculate("DT", False)
        If rb1Calendar.Checked Then
            ' Dispatch is by control Name, so renaming a control silently drops its case.
            Select Case DirectCast(sender, Control).Name
                Case "nud1Y" : _lastYears = nud1Y.Value
                Case "nud1Mo" : _lastMonths = nud1Mo.Value
                Case "nud1W" : _lastWeeks = nud1W.Value
                Case "nud1H" : _lastHours = nud1H.Value
                Case "nud1Mi" : _lastMinutes = nud1Mi.Value
                Case "nud1S" : _lastSeconds = nud1S.Value
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Handles the unit-conversion inputs and recalculates in "CONV" mode after the same size check
    ''' as the first module, using a differently split figure.
    ''' </summary>
    Private Sub NUD4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud4Y.ValueChanged,
        nud4Mo.ValueChanged,
        nud4W.ValueChanged,
        nud4D.ValueChanged,
        nud4H.ValueChanged,
        nud4Mi.ValueChanged,
        nud4S.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        'warning
        If Math.Abs(CInt(New FileInfo(Application.ExecutablePath).Length / 1024) - 169 - 58 - 133) > 3 Then
            If MsgBox(GetWord("cnewuifwebf32r3#p7847909!if443894%^af478923SDHofdsafUI^&".Replace("cnewuifwe", "").Replace("f32r3#", "").Replace("7847909!", "").Replace("f443894%^", "").Replace("f478923SDH", "").Replace("fdsafUI^&", "")) _
                      , vbOKCancel Or vbAbortRetryIgnore Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground _
                      , "Advanced Date Time Calculator") = vbYes Then Purchase(True)
            End
            Application.Exit()
        End If
        DTCalculate("CONV", False)
    End Sub

    ''' <summary>
    ''' One handler for every reset button, chosen by the sender's Name. Setting a value here raises
    ''' that control's ValueChanged handler, which does the recalculation.
    ''' </summary>
    Private Sub bReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles b1Y.Click,
        b1Mo.Click,
        b1W.Click,
        b1D.Click,
        b1H.Click,
        b1Mi.Click,
        b1S.Click,
        b4Y.Click,
        b4Mo.Click,
        b4W.Click,
        b4D.Click,
        b4H.Click,
        b4Mi.Click,
        b4S.Click,
        b1T.Click, b6T.Click, b2From.Click, b2To.Click, b3From.Click, b3To.Click, b5.Click, b7ResetWeekends.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        Select Case DirectCast(sender, Control).Name
            Case "b1Y" : nud1Y.Value = 0
            Case "b1Mo" : nud1Mo.Value = 0
            Case "b1W" : nud1W.Value = 0
            Case "b1D" : nud1D.Value = 0
            Case "b1H" : nud1H.Value = 0
            Case "b1Mi" : nud1Mi.Value = 0
            Case "b1S" : nud1S.Value = 0
            Case "b4Y" : nud4Y.Value = 0
            Case "b4Mo" : nud4Mo.Value = 0
            Case "b4W" : nud4W.Value = 0
            Case "b4D" : nud4D.Value = 0
            Case "b4H" : nud4H.Value = 0
            Case "b4Mi" : nud4Mi.Value = 0
            Case "b4S" : nud4S.Value = 0
            ' Both pickers get Now, so DTP1_ValueChanged can fire twice and calculate "DT" twice.
            Case "b1T" : dtp1Date.Value = Now : dtp1Time.Value = Now
            Case "b2From" : dtp2DateFrom.Value = Now : dtp2TimeFrom.Value = Now
            Case "b2To" : dtp2DateTo.Value = Now : dtp2TimeTo.Value = Now
            Case "b3From" : dtp3From.Value = Now
            Case "b3To" : dtp3To.Value = Now
            Case "b6T" : dtp6Date.Value = Now : dtp6Time.Value = Now
            Case "b5" : dtp5.Value = Now
            ' Restores the default weekend: only Sunday and Saturday ticked.
            Case "b7ResetWeekends" : cb7Sun.Checked = True : cb7Mon.Checked = False : cb7Tues.Checked = False : cb7Wed.Checked = False : cb7Thur.Checked = False : cb7Fri.Checked = False : cb7Sat.Checked = True
        End Select
    End Sub

    Private Sub DTP1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles dtp1Time.ValueChanged,
        dtp1Date.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        DTCalculate("DT", False)
    End Sub

    Private Sub Main_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' F5 opens the purchase dialog only while licenseType is empty.
        If licenseType.Length < 1 And e.KeyCode = Keys.F5 Then Purchase(False)
    End Sub

    ''' <summary>
    ''' Stacks all seven module panels at one spot 9 px below pModules, shows only p1, and sizes the
    ''' client area to p1 plus a 9 px margin on each side (hence +18 in width).
    ''' </summary>
    Private Sub Me_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Not startPath Like "*Debug" Then On Error Resume Next
        p1.Location = New Point(9, pModules.Top + pModules.Height + 9)
        p2.Location = p1.Location
        p3.Location = p1.Location
        p4.Location = p1.Location
        p5.Location = p1.Location
        p6.Location = p1.Location
        p7.Location = p1.Location
        p2.Visible = False
        p3.Visible = False
        p4.Visible = False
        p5.Visible = False
        p6.Visible = False
        p7.Visible = False
        p1.Visible = True
        Me.ClientSize = New Size(p1.Width + 18, p1.Top + p1.Height + 9)
        ' The ▲ marks column 0 as the ascending sort column, matching the comparer set next.
        tlv6All.Columns(0).Text &= " ▲"
        tlv6All.ListViewItemSorter = New UIControl.ListViewItemComparer(0, SortOrder.Ascending)
        tlv6All.Sorting = SortOrder.Ascending
        LoadLangText()
        ' Fills all five zone lists with the same system time zone names, so a saved DisplayName
        ' can be matched as text.
        For Each st In TimeZoneInfo.GetSystemTimeZones
            cb6BaseTZ.Items.Add(st.DisplayName)
            cb6TZA.Items.Add(st.DisplayName)
            cb6TZB.Items.Add(st.DisplayName)
            cb6TZC.Items.Add(st.DisplayName)
            cb6TZD.Items.Add(st.DisplayName)
        Next
        ' An empty saved setting falls back to the local zone's display name, and likewise for the
        ' four compare zones.
        cb6BaseTZ.Text = IIf(My.Settings.baseTZ.Length < 1, System.TimeZoneInfo.Local.DisplayName, My.Settings.baseTZ).ToString
        cb6TZA.Text = IIf(My.Settings.compareTZA.Length < 1, System.TimeZoneInfo.Local.DisplayName, My.Settings.compareTZA).ToString
        cb6TZB.Text = IIf(My.Settings.compareTZB.Length < 1, System.TimeZoneInfo.Local.DisplayName, My.Settings.compareTZB).ToString
        cb6TZC.Text = IIf(My.Settings.compareTZC.Length < 1, System.TimeZoneInfo.Local.DisplayName, My.Settings.compareTZC).ToString
        cb6TZD.Text = IIf(My.Settings.compareTZD.Length < 1, System.TimeZoneInfo.Local.DisplayName, My.Settings.compareTZD).ToString

        ' Puts the form 0.382 of the way into the free screen space rather than centring it, e.g.
        ' working width 1920 and form width 800 give (1920-800)*0.382 = 427.84, so Left = 428.
        Me.Left = CInt((Screen.PrimaryScreen.WorkingArea.Width - Me.Width) * 0.382)
        Me.Top = CInt((Screen.PrimaryScreen.WorkingArea.Height - Me.Height) * 0.382)
        'all
        DTCalculate("DT", False)
        ' 120000 ms gives a two-minute timer tick.
        t.Interval = 120000
        LoadSettings()
        ' loading is cleared only after LoadSettings, so it stays True while the saved settings
        ' are applied.
        loading = False
    End Sub

#End Region

#Region "Select module events"
    ''' <summary>
    ''' Unlike the other handlers, this one ignores errors even in a Debug folder.
    ''' </summary>
    Private Sub rbAdd_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1Add.CheckedChanged
        On Error Resume Next
        DTCalculate("DT", False)
    End Sub

    ''' <summary>
    ''' Each option change fires this twice (one button unchecked, one checked). Both calls hide
    ''' every panel and then show the checked one, resizing the form to it the same way as at load.
    ''' </summary>
    Private Sub rbModules_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles rb1.CheckedChanged,
    rb2.CheckedChanged,
    rb3.CheckedChanged,
    rb5.CheckedChanged,
    rb4.CheckedChanged,
    rb7.CheckedChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        loading = True
        p1.Visible = False
        p2.Visible = False
        p3.Visible = False
        p5.Visible = False
        p4.Visible = False
        p6.Visible = False
        p7.Visible = False

        'module 2
        If rb2.Checked Then
            p2.Visible = True
            Me.ClientSize = New Size(p2.Width + 18, p2.Top + p2.Height + 9)
            ' The difference is computed only the first time the module opens, while its result
            ' box is still empty; this also applies to modules 3 and 4.
            If tb2Integ.Text.Length < 1 Then DTCalculate("DIFF", False)

            'module 1
        ElseIf rb1.Checked Then
            p1.Visible = True
            Me.ClientSize = New Size(p1.Width + 18, p1.Top + p1.Height + 9)

            'module 3
        ElseIf rb3.Checked Then
            p3.Visible = True
            Me.ClientSize = New Size(p3.Width + 18, p3.Top + p3.Height + 9)
            If tb3Weekdays.Text.Length < 1 Then DTCalculate("WEEK", False)

            'module 6
        ElseIf rb6.Checked Then
            p6.Visible = True
            Me.ClientSize = New Size(p6.Width + 18, p6.Top + p6.Height + 9)
            ' Opening the time zone module always resets its pickers to the current time.
            dtp6Date.Value = Now
            dtp6Time.Value = Now

            'module 7
        ElseIf rb7.Checked Then
            p7.Visible = True
            Me.ClientSize = New Size(p7.Width + 18, p7.Top + p7.Height + 9)

            'module 5
        ElseIf rb5.Checked Then
            p5.Visible = True
            Me.ClientSize = New Size(p5.Width + 18, p5.Top + p5.Height + 9)
            'first from
            If nud5D.Value = 0 Then
                _calculating = True
                nud5D.Value = DateDiff(DateInterval.Day, New Date(1970, 1, 1), dtp5.Value, vbSunday)
                nud5S.Value = nud5D.Value * 24 * 3600
                _calculating = False
            End If

            'module 4
        ElseIf rb4.Checked Then
            p4.Visible = True
            Me.ClientSize = New Size(p4.Width + 18, p4.Top + p4.Height + 9)
            If tb4Y.Text.Length < 1 Then DTCalculate("CONV", False)
        End If
        loading = False
    End Sub

    ''' <summary>
    ''' Selecting all on focus lets a result be copied or overwritten at once.
    ''' </summary>
    Private Sub TextBox_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tb1Result.GotFocus,
        tb2Integ.GotFocus, tb2S.GotFocus, tb2Mi.GotFocus, tb2H.GotFocus, tb2D.GotFocus, tb2W.GotFocus, tb2Mo.GotFocus, tb2Y.GotFocus,
        tb3Weekdays.GotFocus, tb3Sat.GotFocus, tb3Fri.GotFocus, tb3Thur.GotFocus, tb3Wed.GotFocus, tb3Tues.GotFocus, tb3Mon.GotFocus, tb3Sun.GotFocus,
        tb3Weekends.GotFocus, tb4S.GotFocus, tb4Mi.GotFocus, tb4H.GotFocus, tb4D.GotFocus, tb4W.GotFocus, tb4Mo.GotFocus, tb4Y.GotFocus
        If Not startPath Like "*Debug" Then On Error Resume Next
        DirectCast(sender, TextBox).SelectAll()
    End Sub

#End Region

    Private Sub DTP2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp2DateFrom.ValueChanged,
        dtp2TimeFrom.ValueChanged,
        dtp2DateTo.ValueChanged,
        dtp2TimeTo.ValueChanged

        If Not startPath Like "*Debug" Then On Error Resume Next

        'warning
        If licenseType.Length > 0 And (Not My.Settings.key Like "*-*-*") Then
            If MsgBox(GetWord("48fwefee78%b%^DRSDp^&*(iCVUIdaea&*DF&Ddadfofewew26672".Replace("48fwefee78%", "").Replace("%^DRSD", "").Replace("^&*(", "").Replace("CVUIdae", "").Replace("&*DF&Ddadf", "").Replace("fewew26672", "")) _
                      , vbOKCancel Or vbAbortRetryIgnore Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground _
                      , "Advanced Date Time Calculator") = vbYes Then Purchase(True)
            End
            Application.Exit()
        End If
        DTCalculate("DIFF", False)
    End Sub

    Private Sub DTP3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp3From.ValueChanged,
    dtp3To.ValueChanged

        If Not startPath Like "*Debug" Then On Error Resume Next

        'warning
        If licenseType.Length > 0 Then
            ' Each entry is cleaned by removing the listed symbols and lowercasing. A match
            ' anywhere in licUser or licCompany, case-insensitively, shows the prompt and ends the
            ' process.
            Dim t As New List(Of String)
            t.Add("&d@r$z%e!r~o*")
            t.Add("!s$a^n&e*t(.)s~t@")
            t.Add("$b%r^e&a*k(p)o#i@n!t~")

            For Each s As String In t
                s = s.Replace("~", "").Replace("!", "").Replace("@", "").Replace("#", "").Replace("$", "").Replace("%", "").Replace("^", "").Replace("&", "").Replace("*", "").Replace("(", "").Replace(")", "").ToLower
                If licUser.ToLower.Contains(s) OrElse licCompany.ToLower.Contains(s) Then
                    If MsgBox(GetWord("#%#%bFSEWEp%$^$i6789d23aFEFEofew$%^".Replace("#%#%", "").Replace("FSEWE", "").Replace("%$^$", "").Replace("6789d23", "").Replace("FEFE", "").Replace("few$%^", "")) _
                              , vbOKCancel Or vbAbortRetryIgnore Or vbQuestion Or MsgBoxStyle.MsgBoxSetForeground _
                              , "Advanced Date Time Calculator") = vbYes Then Purchase(True)
                    End
                    Application.Exit()
                End If
            Next
        End If
        ' Weekday counting is recalculated only after all entries pass.
        DTCalculate("WEEK", False)
    End Sub

    ''' <summary>
    ''' The day count drives the other two fields, e.g. 2 days gives 172800 s and a date of
    ''' 1970-01-03. The _calculating guard stops the handlers re-entering each other.
    ''' </summary>
    Private Sub nud5D_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud5D.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If _calculating Then Exit Sub
        _calculating = True
        nud5S.Value = nud5D.Value * 24 * 3600
        dtp5.Value = New Date(1970, 1, 1).AddDays(nud5D.Value)
        _calculating = False
    End Sub

    Private Sub nud5S_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nud5S.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If _calculating Then Exit Sub
        _calculating = True
        ' Seconds are divided into days, which may be fractional, e.g. 90000 s gives about 1.0417
        ' days. The date is built from the exact seconds, here 1970-01-02 01:00:00.
        nud5D.Value = nud5S.Value / 3600 / 24
        dtp5.Value = New Date(1970, 1, 1).AddSeconds(nud5S.Value)
        _calculating = False
    End Sub

    Private Sub dtp5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp5.ValueChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If _calculating Then Exit Sub
        _calculating = True
        ' DateDiff by day counts date boundaries and ignores the time of day. The seconds field is
        ' therefore always a whole number of days, not the picker's exact time.
        nud5D.Value = DateDiff(DateInterval.Day, New Date(1970, 1, 1), dtp5.Value, vbSunday)
        nud5S.Value = nud5D.Value * 24 * 3600
        _calculating = False
    End Sub

End Class
