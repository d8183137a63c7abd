' Routes clicks from the form's copy buttons, its help and license drop-down menus, and the form's
' help request to their actions. Copy buttons are told apart by control name and put the matching
' result text on the clipboard. Menu items are told apart by item name, and most of them open a
' resource picked from the saved language code. Every handler first turns on On Error Resume Next
' unless startPath ends in "Debug", so outside such a path a failing step is skipped and the next
' one runs.
Imports System.Globalization.CultureInfo
Imports Microsoft.VisualBasic.DateAndTime

Imports System.IO.Compression
Imports System.Net.WebRequestMethods
Imports Microsoft.Win32

Partial Public Class Main
	Inherits Form

	Private Sub bCopy_Click(ByVal sender As Object, ByVal e As EventArgs) _
    Handles _
        b1Copy.Click, b2Copy.Click, b2CopyD.Click, b2CopyH.Click, b2CopyM.Click, b2CopyMi.Click, b2CopyS.Click, _
        b2CopyW.Click, b2CopyY.Click, b3CopyC.Click, b3CopyF.Click, b3CopyM.Click, b3CopySa.Click, b3CopyS.Click, _
        b3CopyT.Click, b3CopyTh.Click, b3CopyW.Click, b3CopyWd.Click, b3CopyWe.Click, b4CopyD.Click, b4CopyH.Click, _
        b4CopyM.Click, b4CopyMi.Click, b4CopyS.Click, b4CopyW.Click, b4CopyY.Click, b5CopyD.Click, b5CopyDate.Click, _
        b5CopyS.Click, b6Copy1.Click, b6Copy2.Click, b6Copy3.Click, b6Copy4.Click, b6Copy5.Click
		' Like "*Debug" matches any startPath ending in "Debug"; only then do errors propagate
		' instead of being skipped.
		If Not startPath Like "*Debug" Then On Error Resume Next
		' Clearing first means that if SetText below fails under Resume Next, the clipboard ends
		' up empty rather than still holding older content.
		Clipboard.Clear()
		' Cases match the controls' Name strings, so renaming a button means changing both its
		' string here and its entry in the Handles list.
		Select Case CType(sender, Control).Name
			Case "b1Copy"      'tab1
				Clipboard.SetText(tb1Result.Text)
			Case "b2Copy"      'tab2
				Clipboard.SetText(tb2Integ.Text)
			Case "b2CopyY"
				Clipboard.SetText(tb2Y.Text)
			Case "b2CopyM"
				Clipboard.SetText(tb2Mo.Text)
			Case "b2CopyW"
				Clipboard.SetText(tb2W.Text)
			Case "b2CopyD"
				Clipboard.SetText(tb2D.Text)
			Case "b2CopyH"
				Clipboard.SetText(tb2H.Text)
			Case "b2CopyMi"
				Clipboard.SetText(tb2Mi.Text)
			Case "b2CopyS"
				Clipboard.SetText(tb2S.Text)
			Case "b3CopyWd"    'tab3
				Clipboard.SetText(tb3Weekdays.Text)
			Case "b3CopyWe"
				Clipboard.SetText(tb3Weekends.Text)
			Case "b3CopyC"
				Clipboard.SetText(tb3Calendar.Text)
			Case "b3CopyS"
				Clipboard.SetText(tb3Sun.Text)
			Case "b3CopyM"
				Clipboard.SetText(tb3Mon.Text)
			Case "b3CopyT"
				Clipboard.SetText(tb3Tues.Text)
			Case "b3CopyW"
				Clipboard.SetText(tb3Wed.Text)
			Case "b3CopyTh"
				Clipboard.SetText(tb3Thur.Text)
			Case "b3CopyF"
				Clipboard.SetText(tb3Fri.Text)
			Case "b3CopySa"
				Clipboard.SetText(tb3Sat.Text)
			Case "b4CopyY"     'tab4
				Clipboard.SetText(tb4Y.Text)
			Case "b4CopyM"
				Clipboard.SetText(tb4Mo.Text)
			Case "b4CopyW"
				Clipboard.SetText(tb4W.Text)
			Case "b4CopyD"
				Clipboard.SetText(tb4D.Text)
			Case "b4CopyH"
				Clipboard.SetText(tb4H.Text)
			Case "b4CopyMi"
				Clipboard.SetText(tb4Mi.Text)
			Case "b4CopyS"
				Clipboard.SetText(tb4S.Text)
			Case "b5CopyD"     'tab5
				' "#,0" gives group separators and no decimals in the current culture, e.g.
				' 1234567 becomes "1,234,567" where the separator is a comma.
				Clipboard.SetText(Format(nud5D.Value, "#,0"))
			Case "b5CopyS"
				Clipboard.SetText(Format(nud5S.Value, "#,0"))
			Case "b5CopyDate"
				' "Long Date" is a named format of the Visual Basic Format function, giving the
				' current culture's long date pattern.
				Clipboard.SetText(Format(dtp5.Value, "Long Date"))
			Case "b6Copy1"     'tab6
				' Copies the time zone chosen in the combo box, then a space, then that zone's
				' result text.
				Clipboard.SetText(cb6TZA.Text & " " & tb6ResultA.Text)
			Case "b6Copy2"
				Clipboard.SetText(cb6TZB.Text & " " & tb6ResultB.Text)
			Case "b6Copy3"
				Clipboard.SetText(cb6TZC.Text & " " & tb6ResultC.Text)
			Case "b6Copy4"
				Clipboard.SetText(cb6TZD.Text & " " & tb6ResultD.Text)
			Case "b6Copy5"     'All tab6
				' Each list row becomes one line of its first column, a space and its second
				' column, so every item must have at least one subitem.
				Dim allRows = String.Empty
				For Each itm As ListViewItem In tlv6All.Items
					allRows &= itm.Text & " " & itm.SubItems(1).Text & vbNewLine
				Next
				' With an empty list allRows stays String.Empty, which Clipboard.SetText rejects;
				' outside a Debug path that leaves the clipboard cleared.
				Clipboard.SetText(allRows)
        End Select
	End Sub
	Private Sub bLicense_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bLicense.Click
		If Not startPath Like "*Debug" Then On Error Resume Next
		' Offset (0, Height) relative to the button opens the menu directly below it.
		cmsLicense.Show(bLicense, 0, bLicense.Height)
	End Sub
	Private Sub bHelp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bHelp.Click
		If Not startPath Like "*Debug" Then On Error Resume Next
		cmsHelp.Show(bHelp, 0, bHelp.Height)
	End Sub
	Private Sub cmsHelp_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles cmsHelp.ItemClicked
		If Not startPath Like "*Debug" Then On Error Resume Next
		' The menu is hidden before the chosen action runs, because some actions show a dialog or
		' wait on a check.
		cmsHelp.Visible = False
		Select Case e.ClickedItem.Name
			' Codes "de", "fr", "sc" and "tc" pick a suffixed setting; any other code falls to the
			' unsuffixed one.
			Case "tsmiHHelp" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_help_de) : Case "fr" : OpenRes(My.Settings.u_help_fr) : Case "sc" : OpenRes(My.Settings.u_help_sc) : Case "tc" : OpenRes(My.Settings.u_help_tc) : Case Else : OpenRes(My.Settings.u_help) : End Select
			Case "tsmiHVT" : OpenRes(My.Settings.u_ytb)
			' Updates have no "de" or "fr" variant, so those languages get the default.
			Case "tsmiNew" : Select Case My.Settings.lang : Case "sc" : OpenRes(My.Settings.u_updates_sc) : Case "tc" : OpenRes(My.Settings.u_updates_tc) : Case Else : OpenRes(My.Settings.u_updates) : End Select
			Case "tsmiHRecommend" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_recommend_de) : Case "fr" : OpenRes(My.Settings.u_recommend_fr) : Case "sc" : OpenRes(My.Settings.u_recommend_sc) : Case "tc" : OpenRes(My.Settings.u_recommend_tc) : Case Else : OpenRes(My.Settings.u_recommend) : End Select
			Case "tsmiSupport" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_support_de) : Case "fr" : OpenRes(My.Settings.u_support_fr) : Case "sc" : OpenRes(My.Settings.u_support_sc) : Case "tc" : OpenRes(My.Settings.u_support_tc) : Case Else : OpenRes(My.Settings.u_support) : End Select
			Case "tsmiHHome" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_home_de) : Case "fr" : OpenRes(My.Settings.u_home_fr) : Case "sc" : OpenRes(My.Settings.u_home_sc) : Case "tc" : OpenRes(My.Settings.u_home_tc) : Case Else : OpenRes(My.Settings.u_home) : End Select
			Case "tsmiCHome" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_company_de) : Case "fr" : OpenRes(My.Settings.u_company_fr) : Case "sc" : OpenRes(My.Settings.u_company_sc) : Case "tc" : OpenRes(My.Settings.u_company_tc) : Case Else : OpenRes(My.Settings.u_company) : End Select
			Case "tsmiHTrans" : OpenRes(My.Settings.u_translate)
            ' WaitPrompt and AfterPrompt bracket the version check with the same form and label,
            ' so the prompt stays up until CheckLatestVer returns.
            Case "tsmiHLatest" : WaitPrompt(GetWord("check_update"), Me, lProgress) : CheckLatestVer(False) : AfterPrompt(Me, lProgress)
			Case "tsmiHFB" : OpenRes(My.Settings.u_facebook)
			Case "tsmiHTwitter" : OpenRes(My.Settings.u_twitter)
			Case "tsmiHAbout" : About.ShowDialog()
		End Select
	End Sub
	Private Sub Me_HelpRequested(ByVal sender As Object, ByVal hlpevent As HelpEventArgs) Handles MyBase.HelpRequested
		If Not startPath Like "*Debug" Then On Error Resume Next
		' Uses the same language choice as the tsmiHHelp item; the two need to stay in step.
		Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_help_de) : Case "fr" : OpenRes(My.Settings.u_help_fr) : Case "sc" : OpenRes(My.Settings.u_help_sc) : Case "tc" : OpenRes(My.Settings.u_help_tc) : Case Else : OpenRes(My.Settings.u_help) : End Select
	End Sub
	Private Sub cmsLicense_ItemClicked(ByVal sender As Object, ByVal e As ToolStripItemClickedEventArgs) Handles cmsLicense.ItemClicked
		If Not startPath Like "*Debug" Then On Error Resume Next
		cmsLicense.Visible = False
		Select Case e.ClickedItem.Name
			Case "tsmiLBuy" : Purchase(False)
			Case "tsmiLInput" : InputKey()
			Case "tsmiLRetrieve" : Select Case My.Settings.lang : Case "de" : OpenRes(My.Settings.u_key_de) : Case "fr" : OpenRes(My.Settings.u_key_fr) : Case "sc" : OpenRes(My.Settings.u_key_sc) : Case "tc" : OpenRes(My.Settings.u_key_tc) : Case Else : OpenRes(My.Settings.u_key) : End Select
		End Select
	End Sub

	Public Sub New()
		If Not startPath Like "*Debug" Then On Error Resume Next
		' loading is already True while InitializeComponent creates the controls and raises their
		' events.
		loading = True
		InitializeComponent()
		' This has to come after InitializeComponent, which creates both controls; the width is
		' worked out once from p5.
		lUnix.Width = p5.Width - 18
		' loading is still True when the constructor returns.
		loading = True
	End Sub
End Class
