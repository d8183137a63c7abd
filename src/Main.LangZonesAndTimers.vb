' Part of the main form that handles the language menu, the time-zone comparison tab, list
' sorting, weekend-day and calculation-method options, and the licence timers. Most handlers write
' to My.Settings and call Save at once, so choices persist between runs. The shared _activated
' flag is set when the form gains focus and cleared when it loses focus. It gates the purchase
' prompt in the time-zone handler, the lock dialog in the timer and the weekend-saving handler.
' Date calculations are handed to SelfService.DTCalculate with a mode string, and each event
' handler ignores errors unless startPath ends in Debug.
Imports System.ComponentModel
Imports System.Threading
Imports System.Web
Imports System.Windows.Forms.Form
Imports System.Xml
Imports System.Linq
Imports System.Drawing.Drawing2D
Imports TSSFL
Imports TSSFL.UIControl

Partial Public Class Main
    Inherits System.Windows.Forms.Form

#Region " GUI "

    ''' <summary>
    ''' Maps the clicked item's display text to a short language code and saves it. The language XML
    ''' is reloaded only when the code actually changed; for example, clicking Deutsch while lang is
    ''' en sets de, loads langs\de.xml under startPath and refreshes the interfaces.
    ''' </summary>
    Private Sub cmsLangs_ItemClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles cmsLangs.ItemClicked
        ' Errors are resumed past only when startPath does not end in Debug, so they surface while
        ' debugging.
        If Not startPath Like "*Debug" Then On Error Resume Next

        ' Kept so the later comparison can skip the reload when the choice is unchanged.
        Dim lastLang As String = My.Settings.lang
        Me.cmsLangs.Visible = False

        Select Case e.ClickedItem.Text

            Case "English"
                My.Settings.lang = "en"

            Case "Svenska"
                My.Settings.lang = "sv"

            Case "Bosanski"
                My.Settings.lang = "bs"

            Case "Français"
                My.Settings.lang = "fr"

            Case "Nederlands"
                My.Settings.lang = "nl"

            Case "Norsk"
                My.Settings.lang = "no"

            Case "Español"
                My.Settings.lang = "es"

            Case "Türkçe"
                My.Settings.lang = "tr"

            Case "Čeština"
                My.Settings.lang = "cs"

            Case "Italiano"
                My.Settings.lang = "it"

            Case "Polski"
                My.Settings.lang = "pl"

            Case "Українська"
                My.Settings.lang = "uk"

            Case "Slovenščina"
                My.Settings.lang = "sl"

            Case "Magyar"
                My.Settings.lang = "hu"

            Case "Português (Brasil)"
                My.Settings.lang = "pt_br"

            Case "العربية"
                My.Settings.lang = "ar"

            Case "Deutsch"
                My.Settings.lang = "de"

            Case "Հայերեն"
                My.Settings.lang = "hy"

            Case "Ελληνικά"
                My.Settings.lang = "el"

            Case "Русский"
                My.Settings.lang = "ru"

            Case "简体中文"
                My.Settings.lang = "sc"

            Case "繁體中文"
                My.Settings.lang = "tc"

            ' This caption comes from the current language, so it is matched dynamically; it opens
            ' the translation resource and leaves lang unchanged, so the reload below is skipped.
            Case SelfService.GetWord("free_key")
                SelfService.OpenRes(My.Settings.u_translate)

        End Select

        ' Runs even when nothing changed; an unmatched caption leaves the setting as it was.
        My.Settings.Save()

        If lastLang = My.Settings.lang Then GoTo GET_OUT
        ' The file name is the language code itself, so pt_br loads langs\pt_br.xml; the LANG_TEXT
        ' element is stored in xeL before the interfaces are reloaded.
        xd.Load(startPath & "\langs\" & My.Settings.lang & ".xml")
        xeL = xd("LANG_TEXT")
        SelfService.ReloadInterfacesWithLang()

GET_OUT:
        ''#change_language
    End Sub
    ''' <summary>
    ''' Opens the language menu directly below the button, aligned to its left edge.
    ''' </summary>
    Private Sub bLang_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLang.Click
        If Not startPath Like "*Debug" Then On Error Resume Next
        Me.cmsLangs.Show(Me.bLang, 0, Me.bLang.Height)
    End Sub

#End Region

#Region " Advanced "

    Private Sub DTP6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtp6Date.ValueChanged, dtp6Time.ValueChanged, cb6BaseTZ.SelectedIndexChanged, cb6TZA.SelectedIndexChanged, cb6TZB.SelectedIndexChanged, cb6TZC.SelectedIndexChanged, cb6TZD.SelectedIndexChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        If _activated = True Then
            ''#license_month1
            ''#region_pro1
            If licenseType.Length > 0 And Not My.Settings.key Like "*-*-*" Then
                ' When a licence type is set but the stored key lacks the dash-separated form, the
                ' user is asked about purchasing. The purchase opens only on Yes, and the program
                ' then ends whatever the answer. The message key is assembled by removing
                ' fragments from the literal.
                If MsgBox(SelfService.GetWord("f89ffe3bfsdae1p56fwe8i*&JDaD^&WEoVDKFD8".Replace("f89ffe3", "").Replace("fsdae1", "").Replace("56fwe8", "").Replace("*&JD", "").Replace("D^&WE", "").Replace("VDKFD8", "")), MsgBoxStyle.YesNoCancel Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground, "Advanced Date Time Calculator") = MsgBoxResult.Yes Then SelfService.Purchase(True)
                End : Application.Exit() ''#license_month2
            End If
            ''#endregion_pro2
        End If
        ' The sender's control name chooses both the calculation mode and which setting is stored.
        Dim c As Control = DirectCast(sender, Control)
        Select Case c.Name
            ' A change to the date, time or base zone passes True to DTCalculate; a change to a
            ' comparison zone alone passes False.
            Case "dtp6Date", "dtp6Time", "cb6BaseTZ"
                SelfService.DTCalculate("TZ", True)
            Case Else
                SelfService.DTCalculate("TZ", False)
        End Select
        ' Each combo's text goes to its own setting so the selection is restored on the next run.
        Select Case c.Name
            Case "cb6TZA"
                My.Settings.compareTZA = cb6TZA.Text
            Case "cb6TZB"
                My.Settings.compareTZB = cb6TZB.Text
            Case "cb6TZC"
                My.Settings.compareTZC = cb6TZC.Text
            Case "cb6TZD"
                My.Settings.compareTZD = cb6TZD.Text
            Case "cb6BaseTZ"
                My.Settings.baseTZ = cb6BaseTZ.Text
        End Select
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Toggles the sort direction on each header click and marks only the clicked column with an
    ''' arrow.
    ''' </summary>
    Private Sub tlv_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles tlv6All.ColumnClick
        If Not startPath Like "*Debug" Then On Error Resume Next
        Dim ch As ColumnHeader
        ' Arrows are stripped from every header first, so no arrow stays on a column sorted
        ' earlier.
        For Each ch In Me.tlv6All.Columns
            ch.Text = ch.Text.Replace(" ▼", "").Replace(" ▲", "")
        Next
        ' Direction is one list-wide flag, so clicking a different column flips the previous
        ' direction rather than starting at ascending.
        If Me.tlv6All.Sorting = SortOrder.Ascending Then
            Me.tlv6All.Sorting = SortOrder.Descending
            Me.tlv6All.Columns(e.Column).Text += " ▼"
        Else
            Me.tlv6All.Sorting = SortOrder.Ascending
            Me.tlv6All.Columns(e.Column).Text += " ▲"
        End If
        ' Assigning a new comparer makes the list re-sort by the chosen column and order.
        Me.tlv6All.ListViewItemSorter = New ListViewItemComparer(e.Column, Me.tlv6All.Sorting)
    End Sub

#End Region

#Region " Threading "

    ''' <summary>
    ''' With no licence type and the form focused, the timer is stopped and the form disabled while
    ''' Lock is shown modally, then both are restored; stopping first keeps further ticks from
    ''' reopening the dialog while it is open.
    ''' </summary>
    Private Sub t_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles t.Tick
        If Not startPath Like "*Debug" Then On Error Resume Next
        ''#license_week1
        If licenseType.Length < 1 Then
            If _activated = True Then
                Me.t.Stop()
                Me.Enabled = False
                My.Forms.Lock.ShowDialog()
                t.Start()
                Me.Enabled = True
            End If
        End If
        ''#license_week2
    End Sub

#End Region

#Region " Extra "

    ''' <summary>
    ''' Marks the form as focused; several handlers act only while this is True.
    ''' </summary>
    Private Sub Me_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        If Not startPath Like "*Debug" Then On Error Resume Next
        _activated = True
    End Sub
    ''' <summary>
    ''' Cleared on losing focus, so changes made while another window is active skip the guarded
    ''' code.
    ''' </summary>
    Private Sub Me_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Deactivate
        If Not startPath Like "*Debug" Then On Error Resume Next
        _activated = False
    End Sub

    ''' <summary>
    ''' Sets each weekend box from the weekends setting, where digits 0 to 6 stand for Sunday to
    ''' Saturday; for example, "06" ticks Sunday and Saturday.
    ''' </summary>
    Private Sub LoadSettings()
        If Not startPath Like "*Debug" Then On Error Resume Next
        With My.Settings
            cb7Sun.Checked = .weekends.Contains("0")
            cb7Mon.Checked = .weekends.Contains("1")
            cb7Tues.Checked = .weekends.Contains("2")
            cb7Wed.Checked = .weekends.Contains("3")
            cb7Thur.Checked = .weekends.Contains("4")
            cb7Fri.Checked = .weekends.Contains("5")
            cb7Sat.Checked = .weekends.Contains("6")
        End With
    End Sub
    Private Sub Weekends_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cb7Mon.CheckedChanged, cb7Sat.CheckedChanged, cb7Sun.CheckedChanged, cb7Tues.CheckedChanged, cb7Thur.CheckedChanged, cb7Fri.CheckedChanged, cb7Wed.CheckedChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        ' Changes made while the form is not focused, such as those from LoadSettings before
        ' activation, are not written back.
        If _activated = False Then Exit Sub
        ' Rebuilds the digits in Sunday-to-Saturday order, matching LoadSettings; with no boxes
        ' ticked the setting becomes empty.
        Dim weekends As String = String.Empty
        If cb7Sun.Checked Then weekends += "0"
        If cb7Mon.Checked Then weekends += "1"
        If cb7Tues.Checked Then weekends += "2"
        If cb7Wed.Checked Then weekends += "3"
        If cb7Thur.Checked Then weekends += "4"
        If cb7Fri.Checked Then weekends += "5"
        If cb7Sat.Checked Then weekends += "6"
        My.Settings.weekends = weekends
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Calendar mode enables the time and unit fields and restores the remembered _last values.
    ''' Weekday mode disables and zeroes them and counts whole days. Both modes then recalculate.
    ''' </summary>
    Private Sub rb1Method_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rb1Calendar.CheckedChanged, rb1Weekdays.CheckedChanged
        If Not startPath Like "*Debug" Then On Error Resume Next
        dtp1Time.Enabled = rb1Calendar.Checked
        nud1Y.Enabled = rb1Calendar.Checked
        nud1Mo.Enabled = rb1Calendar.Checked
        nud1W.Enabled = rb1Calendar.Checked
        nud1H.Enabled = rb1Calendar.Checked
        nud1Mi.Enabled = rb1Calendar.Checked
        nud1S.Enabled = rb1Calendar.Checked
        If rb1Calendar.Checked = True Then
            dtp1Time.Value = Now
            nud1D.DecimalPlaces = 1
            nud1Y.Value = _lastYears
            nud1Mo.Value = _lastMonths
            nud1W.Value = _lastWeeks
            nud1H.Value = _lastHours
            nud1Mi.Value = _lastMinutes
            nud1S.Value = _lastSeconds
        Else
            ' Fixed to midnight, so the disabled time picker carries no time of day.
            dtp1Time.Value = New Date(2000, 1, 1, 0, 0, 0)
            ' Days are whole numbers in weekday mode; calendar mode allows one decimal place.
            nud1D.DecimalPlaces = 0
            nud1Y.Value = 0
            nud1Mo.Value = 0
            nud1W.Value = 0
            nud1H.Value = 0
            nud1Mi.Value = 0
            nud1S.Value = 0
        End If
        SelfService.DTCalculate("DT", False)
    End Sub

    ''' <summary>
    ''' Polls until verifiedKey is True, then shows the licence once and stops itself.
    ''' </summary>
    Private Sub tBg_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tBg.Tick
        If Not startPath Like "*Debug" Then On Error Resume Next
        If verifiedKey = True Then
            SelfService.DisplayLicense(Me)
            Me.tBg.Stop()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Disposes the designer components before the base form; the base call sits in Finally so it
    ''' runs even if that disposal throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
