' Applies the current interface language to the main form, then re-lays out its controls so that
' the new, differently sized texts still fit in their rows. Translation keys come from control
' properties: AccessibleDescription for a control's or menu item's text, AccessibleName for its
' tooltip, and Tag for list-view column headers, each resolved through SelfService.GetWord. The
' language menu is rebuilt, and the entry matching My.Settings.lang is checked. The layout
' sections that follow rely on label widths that were just set, so translation must run before
' positioning. Each layout section right-aligns labels to the widest label in its column and
' derives input and button positions and widths from panel or group widths.
Partial Public Class Main
	Inherits System.Windows.Forms.Form

	Public Sub LoadLangText()
		' Outside a start path ending in "Debug", any runtime error is skipped and execution
		' continues with the next statement, so one failing control does not stop the rest of the
		' translation and layout. In a Debug path, errors surface normally.
		If Not startPath Like "*Debug" Then On Error Resume Next

		Dim tsmi As ToolStripMenuItem

		' Index of the list-view column that currently shows the sort arrow. It is 0 by default.
		Dim arrowColumn As Integer
		' Set once a language menu entry has been checked, and used to decide whether the English
		' fallback applies.
		Dim langChecked As Boolean
		Dim iMaxWidth, i As Integer

#Region "Controls"
		' Only two levels are walked: panels placed directly on the form, then GroupBox or Panel
		' children inside those panels. Controls nested deeper, or placed on the form outside a
		' panel, are not translated here.
		For Each ctrl As Control In Me.Controls
			If TypeOf ctrl Is Panel Then
				For Each pctrl As Control In ctrl.Controls
					' An empty or missing key leaves the control's design-time text unchanged.
					If pctrl.AccessibleDescription IsNot Nothing Then If pctrl.AccessibleDescription.Length > 0 Then pctrl.Text = SelfService.GetWord(pctrl.AccessibleDescription)
					If pctrl.AccessibleName IsNot Nothing Then If pctrl.AccessibleName.Length > 0 Then tt.SetToolTip(pctrl, SelfService.GetWord(pctrl.AccessibleName))

					If TypeOf pctrl Is GroupBox OrElse TypeOf pctrl Is Panel Then
						For Each ppctrl As Control In pctrl.Controls
							If ppctrl.AccessibleDescription IsNot Nothing Then If ppctrl.AccessibleDescription.Length > 0 Then ppctrl.Text = SelfService.GetWord(ppctrl.AccessibleDescription)
							If ppctrl.AccessibleName IsNot Nothing Then If ppctrl.AccessibleName.Length > 0 Then tt.SetToolTip(ppctrl, SelfService.GetWord(ppctrl.AccessibleName))
						Next ppctrl
					End If
				Next pctrl
			End If
		Next ctrl
#End Region

#Region "cmsLicense"
		For Each t As ToolStripMenuItem In cmsLicense.Items
			If t.AccessibleDescription IsNot Nothing Then
				If t.AccessibleDescription.Length > 0 Then t.Text = SelfService.GetWord(t.AccessibleDescription)
			End If
		Next t
#End Region

#Region "cmsHelp"
		' Items are filtered by type, so separators and other non-menu items in the help menu are
		' skipped.
		For Each o As Object In cmsHelp.Items
			If TypeOf o Is ToolStripMenuItem Then
				tsmi = CType(o, ToolStripMenuItem)
				If tsmi.AccessibleDescription IsNot Nothing Then
					If tsmi.AccessibleDescription.Length > 0 Then tsmi.Text = SelfService.GetWord(tsmi.AccessibleDescription)
				End If
			End If
		Next o
		' The translated word is joined to the title with no separator added, so any spacing has
		' to come from the translated word itself.
		tsmiHAbout.Text = String.Concat(SelfService.GetWord("about"), "Advanced Date Time Calculator")
#End Region

#Region "tlv6All.Columns"
		For Each ch As ColumnHeader In tlv6All.Columns
			' Record the column with the sort arrow before its text is replaced, because
			' translating drops the arrow. If no header has an arrow, arrowColumn stays 0 and the
			' arrow goes on the first column.
			If ch.Text.Contains("▲") OrElse ch.Text.Contains("▼") Then arrowColumn = ch.Index

			' Headers without a Tag keep their current text.
			If ch.Tag IsNot Nothing Then If ch.Tag.ToString.Length > 0 Then ch.Text = SelfService.GetWord(ch.Tag.ToString)
		Next ch
		' The translation for the second column carries a doubled ampersand. Column headers
		' display text literally, so it is collapsed to a single one. This line needs at least two
		' columns.
		tlv6All.Columns(1).Text = tlv6All.Columns(1).Text.Replace("&&", "&")

		' Only Ascending gets the up arrow. Descending and None both get the down arrow.
		If tlv6All.Sorting = SortOrder.Ascending Then
			tlv6All.Columns(arrowColumn).Text &= " ▲"
		Else
			tlv6All.Columns(arrowColumn).Text &= " ▼"
		End If
#End Region

#Region "cmsLangs.Items"
		With cmsLangs
			' Clearing first lets the method be called again after a language change without
			' duplicating entries. In a context menu strip, the "-" text is added as a separator.
			.Items.Clear()
			.Items.Add("Bosanski")
			.Items.Add("Deutsch")
			.Items.Add("English")
			.Items.Add("Español")
			.Items.Add("Français")
			.Items.Add("Italiano")
			.Items.Add("Magyar")
			.Items.Add("Nederlands")
			.Items.Add("Norsk")
			.Items.Add("Polski")
			.Items.Add("Português (Brasil)")
			.Items.Add("Slovenščina")
			.Items.Add("Svenska")
			.Items.Add("Türkçe")
			.Items.Add("Čeština")
			.Items.Add("Ελληνικά")
			.Items.Add("Հայերեն")
			.Items.Add("Русский")
			.Items.Add("Українська")
			.Items.Add("العربية")
			.Items.Add("简体中文")
			.Items.Add("繁體中文")
			.Items.Add("-")
			' The last entry is the only translated one, so it is rebuilt with the current
			' language on each call.
			.Items.Add(SelfService.GetWord("free_key"))
		End With

		For Each o As Object In cmsLangs.Items
			If TypeOf o Is ToolStripMenuItem Then
				tsmi = CType(o, ToolStripMenuItem)

				' Each setting code maps to one native-language name. The first matching item is
				' checked and the loop ends, so at most one entry is checked here. The translated
				' last item never matches.
				If (My.Settings.lang = "en" AndAlso tsmi.Text = "English") OrElse
				   (My.Settings.lang = "fr" AndAlso tsmi.Text = "Français") OrElse
				   (My.Settings.lang = "bs" AndAlso tsmi.Text = "Bosanski") OrElse
				   (My.Settings.lang = "sv" AndAlso tsmi.Text = "Svenska") OrElse
				   (My.Settings.lang = "nl" AndAlso tsmi.Text = "Nederlands") OrElse
				   (My.Settings.lang = "es" AndAlso tsmi.Text = "Español") OrElse
				   (My.Settings.lang = "hy" AndAlso tsmi.Text = "Հայերեն") OrElse
				   (My.Settings.lang = "it" AndAlso tsmi.Text = "Italiano") OrElse
				   (My.Settings.lang = "uk" AndAlso tsmi.Text = "Українська") OrElse
				   (My.Settings.lang = "no" AndAlso tsmi.Text = "Norsk") OrElse
				   (My.Settings.lang = "el" AndAlso tsmi.Text = "Ελληνικά") OrElse
				   (My.Settings.lang = "de" AndAlso tsmi.Text = "Deutsch") OrElse
				   (My.Settings.lang = "sl" AndAlso tsmi.Text = "Slovenščina") OrElse
				   (My.Settings.lang = "cs" AndAlso tsmi.Text = "Čeština") OrElse
				   (My.Settings.lang = "pl" AndAlso tsmi.Text = "Polski") OrElse
				   (My.Settings.lang = "pt_br" AndAlso tsmi.Text = "Português (Brasil)") OrElse
				   (My.Settings.lang = "ru" AndAlso tsmi.Text = "Русский") OrElse
				   (My.Settings.lang = "hu" AndAlso tsmi.Text = "Magyar") OrElse
				   (My.Settings.lang = "ar" AndAlso tsmi.Text = "العربية") OrElse
				   (My.Settings.lang = "tr" AndAlso tsmi.Text = "Türkçe") OrElse
				   (My.Settings.lang = "sc" AndAlso tsmi.Text = "简体中文") OrElse
				   (My.Settings.lang = "tc" AndAlso tsmi.Text = "繁體中文") Then
					tsmi.Checked = True : langChecked = True
					Exit For
				End If
			End If
		Next o
		' For an unrecognized code such as "xx", English is checked instead, so the menu always
		' shows some selection when an English item exists.
		If Not langChecked Then
			For Each o As Object In cmsLangs.Items
				If TypeOf o Is ToolStripMenuItem Then
					tsmi = CType(o, ToolStripMenuItem)
					If tsmi.Text = "English" Then tsmi.Checked = True : Exit For
				End If
			Next o
		End If
#End Region

#Region "lFrom1, lY1, lD1, lS1, lR1, dtp1Date, rb1Add, rb1Sub, p1Opt, rb1Weekdays, rb1Weekends, nud1Y, nud1D, nud1S, tb1Result, nud1S"
		'Label, DateTimePicker, RadioButton, NumericUpDown, TextBox
		iMaxWidth = lFrom1.Width
		' The widest label in this column sets the column edge. For example, with lFrom1 = 40 and
		' lY1 = 55 as the largest, the edge becomes 64 after the gap is added, lFrom1 goes to 24
		' and lY1 to 9, so both end at 64, and dtp1Date starts at 73.
		If lY1.Width > iMaxWidth Then iMaxWidth = lY1.Width
		If lD1.Width > iMaxWidth Then iMaxWidth = lD1.Width
		If lS1.Width > iMaxWidth Then iMaxWidth = lS1.Width
		If lR1.Width > iMaxWidth Then iMaxWidth = lR1.Width
		iMaxWidth += 9

		' First
		lFrom1.Left = iMaxWidth - lFrom1.Width
		lY1.Left = iMaxWidth - lY1.Width
		lD1.Left = iMaxWidth - lD1.Width
		lS1.Left = iMaxWidth - lS1.Width
		lR1.Left = iMaxWidth - lR1.Width

		dtp1Date.Left = iMaxWidth + 9
		' The date picker stretches to end 9 pixels before the time picker, whose position is left
		' as designed.
		dtp1Date.Width = dtp1Time.Left - 9 - dtp1Date.Left

		rb1Add.Left = dtp1Date.Left
		rb1Sub.Left = rb1Add.Left + rb1Add.Width + 9

		p1Opt.Left = rb1Sub.Left + rb1Sub.Width + 9

		' Positioned relative to rb1Calendar, which this method does not move.
		rb1Weekdays.Left = rb1Calendar.Left + rb1Calendar.Width + 9
		rb1Weekends.Left = rb1Weekdays.Left + rb1Weekdays.Width + 9

		nud1Y.Left = dtp1Date.Left
		nud1D.Left = dtp1Date.Left
		nud1S.Left = dtp1Date.Left
		tb1Result.Left = dtp1Date.Left
		' The result box fills the width up to 1 pixel before the copy button, and that width
		' becomes the budget for the grid of numeric boxes below.
		tb1Result.Width = b1Copy.Left - 1 - tb1Result.Left
		nud1S.Width = tb1Result.Width

		iMaxWidth = lM1.Width
		If lH1.Width > iMaxWidth Then iMaxWidth = lH1.Width
		' The space left for three input columns is the result width minus the widest
		' middle-column label, the widest right-column label, two button widths and 22 pixels of
		' gaps. For example, 400 - 50 - 60 - 2×20 - 22 = 228.
		i = tb1Result.Width - iMaxWidth

		iMaxWidth = lW1.Width
		If lMi1.Width > iMaxWidth Then iMaxWidth = lMi1.Width
		i -= iMaxWidth
		i -= (b1D.Width * 2) + 4 + 18

		' A third of the space goes to each of the first two columns, and the third column takes
		' the remainder so the row ends exactly on the result box's edge. With 229, CInt gives 76
		' twice and 77 for the last column.
		nud1D.Width = CInt(i / 3)
		nud1Y.Width = nud1D.Width
		nud1H.Width = nud1D.Width
		nud1Mo.Width = nud1D.Width
		nud1Mi.Width = i - nud1D.Width * 2
		nud1W.Width = nud1Mi.Width

		b1D.Left = nud1D.Left + nud1D.Width + 1
		b1Y.Left = b1D.Left

		iMaxWidth = lM1.Width
		If lH1.Width > iMaxWidth Then iMaxWidth = lH1.Width
		' The middle labels are right-aligned after the first button column, so their boxes line
		' up whichever translated label is longer.
		lH1.Left = b1D.Left + b1D.Width + 1 + (iMaxWidth - lH1.Width)
		lM1.Left = b1D.Left + b1D.Width + 1 + (iMaxWidth - lM1.Width)
		nud1H.Left = lH1.Left + lH1.Width + 9
		nud1Mo.Left = lM1.Left + lM1.Width + 9

		b1H.Left = nud1H.Left + nud1H.Width + 1
		b1Mo.Left = b1H.Left

		iMaxWidth = lMi1.Width
		If lW1.Width > iMaxWidth Then iMaxWidth = lW1.Width
		lMi1.Left = b1H.Left + b1H.Width + 1 + (iMaxWidth - lMi1.Width)
		lW1.Left = b1H.Left + b1H.Width + 1 + (iMaxWidth - lW1.Width)
		nud1Mi.Left = lMi1.Left + lMi1.Width + 9
		nud1W.Left = lW1.Left + lW1.Width + 9
#End Region

#Region "lFrom2, lTo2, dtp2DateFrom, dtp2DateTo, tb2Integ"
		'Label, DateTimePicker, RadioButton, Textbox
		iMaxWidth = lFrom2.Width
		If lTo2.Width > iMaxWidth Then iMaxWidth = lTo2.Width
		iMaxWidth += 9

		lFrom2.Left = iMaxWidth - lFrom2.Width
		lTo2.Left = iMaxWidth - lTo2.Width

		dtp2DateFrom.Left = iMaxWidth + 9
		dtp2DateFrom.Width = dtp2TimeFrom.Left - 9 - dtp2DateFrom.Left

		dtp2DateTo.Left = dtp2DateFrom.Left
		dtp2DateTo.Width = dtp2TimeTo.Left - 9 - dtp2DateTo.Left

		' The integer result box takes the panel width minus its label, its copy button, 18 pixels
		' of label margin and 4 pixels of borders, and the copy button follows it 1 pixel later.
		tb2Integ.Width = p2.Width - 2 - 2 - 18 - lDiffI2.Width - b2Copy.Width
		tb2Integ.Left = lDiffI2.Width + 18
		b2Copy.Left = tb2Integ.Left + tb2Integ.Width + 1
#End Region

#Region "lY2, lD2, lS2, tb2Y, tb2D, tb2S"
		'Label, Textbox
		iMaxWidth = lY2.Width
		If lD2.Width > iMaxWidth Then iMaxWidth = lD2.Width
		If lS2.Width > iMaxWidth Then iMaxWidth = lS2.Width
		iMaxWidth += 9

		lY2.Left = iMaxWidth - lY2.Width
		lD2.Left = iMaxWidth - lD2.Width
		lS2.Left = iMaxWidth - lS2.Width

		tb2Y.Left = iMaxWidth + 9
		tb2D.Left = tb2Y.Left
		tb2S.Left = tb2Y.Left
		' The seconds box spans from the shared column edge to 3 pixels before the group's right
		' border, leaving room for its copy button.
		tb2S.Width = gb2.Width - tb2S.Left - b2CopyS.Width - 3
		b2CopyS.Left = tb2S.Left + tb2S.Width + 1
#End Region

#Region "tb2Y, tb2D, tb2H, tb2Mo, tb2Mi, tb2W, lY2, lD2, lH2, lM2, lMi2, lW2, b2CopyD, b2CopyY, b2CopyH, b2CopyM, b2CopyMi, b2CopyW"
		iMaxWidth = lM2.Width
		If lH2.Width > iMaxWidth Then iMaxWidth = lH2.Width
		' The same three-column split as the first section, budgeted from the seconds box width.
		i = tb2S.Width - iMaxWidth

		iMaxWidth = lW2.Width
		If lMi2.Width > iMaxWidth Then iMaxWidth = lMi2.Width
		i -= iMaxWidth
		i -= (b2CopyY.Width * 2) + 18 + 4

		tb2D.Width = CInt(i / 3)
		tb2Y.Width = tb2D.Width
		tb2H.Width = tb2D.Width
		tb2Mo.Width = tb2D.Width
		tb2Mi.Width = i - tb2D.Width * 2
		tb2W.Width = tb2Mi.Width

		b2CopyY.Left = tb2Y.Left + tb2Y.Width + 1
		b2CopyD.Left = b2CopyY.Left

		iMaxWidth = lM2.Width
		If lH2.Width > iMaxWidth Then iMaxWidth = lH2.Width
		lM2.Left = b2CopyY.Left + b2CopyY.Width + 1 + (iMaxWidth - lM2.Width)
		lH2.Left = b2CopyD.Left + b2CopyD.Width + 1 + (iMaxWidth - lH2.Width)
		tb2Mo.Left = lM2.Left + lM2.Width + 9
		tb2H.Left = lH2.Left + lH2.Width + 9

		b2CopyM.Left = tb2Mo.Left + tb2Mo.Width + 1
		b2CopyH.Left = b2CopyM.Left

		iMaxWidth = lW2.Width
		If lMi2.Width > iMaxWidth Then iMaxWidth = lMi2.Width
		lW2.Left = b2CopyM.Left + b2CopyM.Width + 1 + (iMaxWidth - lW2.Width)
		lMi2.Left = b2CopyH.Left + b2CopyH.Width + 1 + (iMaxWidth - lMi2.Width)
		tb2W.Left = lW2.Left + lW2.Width + 9
		tb2Mi.Left = lMi2.Left + lMi2.Width + 9

		b2CopyW.Left = tb2W.Left + tb2W.Width + 1
		b2CopyMi.Left = b2CopyW.Left
#End Region

#Region "lFrom3, lTo3, dtp3From, dtp3To"
		'Label, DateTimePicker
		dtp3From.Width = CInt((p3.Width - 2 - lTo3.Width - lFrom3.Width - 27 - b3From.Width - b3To.Width - 4) / 2)
		dtp3To.Width = p3.Width - 2 - lTo3.Width - lFrom3.Width - 27 - b3From.Width - b3To.Width - 4 - dtp3From.Width

		dtp3From.Left = lFrom3.Width + 18
		b3From.Left = dtp3From.Left + dtp3From.Width + 1
		lTo3.Left = b3From.Left + b3From.Width + 1
		dtp3To.Left = lTo3.Left + lTo3.Width + 9
		b3To.Left = dtp3To.Left + dtp3To.Width + 1
#End Region

#Region "Weekdays, Weekends, Calendar"
		' Three result boxes share what remains after three labels, three copy buttons, 36 pixels
		' of label gaps and 6 pixels of button gaps. The calendar box absorbs the rounding
		' remainder.
		i = p3.Width - 2 - lWeekdays3.Width - lWeekends3.Width - lCalendar3.Width - 36 - (b3CopyWd.Width * 3) - 6
		tb3Weekdays.Width = CInt(i / 3)
		tb3Weekends.Width = tb3Weekdays.Width
		tb3Calendar.Width = i - tb3Weekdays.Width - tb3Weekdays.Width

		tb3Weekdays.Left = lWeekdays3.Width + 18
		b3CopyWd.Left = tb3Weekdays.Left + tb3Weekdays.Width + 1
		lWeekends3.Left = b3CopyWd.Left + b3CopyWd.Width + 1
		tb3Weekends.Left = lWeekends3.Left + lWeekends3.Width + 9
		b3CopyWe.Left = tb3Weekends.Left + tb3Weekends.Width + 1
		lCalendar3.Left = b3CopyWe.Left + b3CopyWe.Width + 1
		tb3Calendar.Left = lCalendar3.Left + lCalendar3.Width + 9
		b3CopyC.Left = tb3Calendar.Left + tb3Calendar.Width + 1
#End Region

#Region "Sun, Mon, Tues, Wed, Thur, Fri, Sat"
		' Sunday through Wednesday form the first row and Thursday through Saturday the second.
		' Each label slot uses the wider of its two stacked labels. Wednesday takes the leftover
		' width so the first row ends flush.
		tb3Sun.Width = CInt((gb3.Width - 2 - 45 - (b3CopyS.Width * 4) - 8 - CInt(IIf(lSun3.Width > lThur3.Width, lSun3.Width, lThur3.Width)) - CInt(IIf(lMon3.Width > lFri3.Width, lMon3.Width, lFri3.Width)) - CInt(IIf(lTues3.Width > lSat3.Width, lTues3.Width, lSat3.Width)) - lWed3.Width) / 4)
		tb3Mon.Width = tb3Sun.Width
		tb3Tues.Width = tb3Sun.Width
		tb3Thur.Width = tb3Sun.Width
		tb3Fri.Width = tb3Sun.Width
		tb3Wed.Width = gb3.Width - 2 - 45 - (b3CopyS.Width * 4) - 8 - CInt(IIf(lSun3.Width > lThur3.Width, lSun3.Width, lThur3.Width)) - CInt(IIf(lMon3.Width > lFri3.Width, lMon3.Width, lFri3.Width)) - CInt(IIf(lTues3.Width > lSat3.Width, lTues3.Width, lSat3.Width)) - lWed3.Width - tb3Sun.Width * 3
		' Saturday spans the Tuesday and Wednesday slots, including the button and label between
		' them. Because it shares Tuesday's left edge, its right end matches Wednesday's box.
		tb3Sat.Width = tb3Tues.Width + tb3Wed.Width + lWed3.Width + 9 + b3CopyT.Width + 2

		iMaxWidth = lSun3.Width
		If lThur3.Width > iMaxWidth Then iMaxWidth = lThur3.Width
		lSun3.Left = 9 + (iMaxWidth - lSun3.Width)
		lThur3.Left = 9 + (iMaxWidth - lThur3.Width)
		tb3Sun.Left = iMaxWidth + 18
		tb3Thur.Left = tb3Sun.Left
		b3CopyS.Left = tb3Sun.Left + tb3Sun.Width + 1
		b3CopyTh.Left = b3CopyS.Left

		iMaxWidth = lMon3.Width
		If lFri3.Width > iMaxWidth Then iMaxWidth = lFri3.Width
		lMon3.Left = b3CopyS.Left + b3CopyS.Width + 1 + (iMaxWidth - lMon3.Width)
		lFri3.Left = b3CopyTh.Left + b3CopyTh.Width + 1 + (iMaxWidth - lFri3.Width)
		tb3Mon.Left = lMon3.Left + lMon3.Width + 9
		tb3Fri.Left = lFri3.Left + lFri3.Width + 9
		b3CopyM.Left = tb3Mon.Left + tb3Mon.Width + 1
		b3CopyF.Left = b3CopyM.Left

		iMaxWidth = lTues3.Width
		If lSat3.Width > iMaxWidth Then iMaxWidth = lSat3.Width
		lTues3.Left = b3CopyM.Left + b3CopyM.Width + 1 + (iMaxWidth - lTues3.Width)
		lSat3.Left = b3CopyF.Left + b3CopyF.Width + 1 + (iMaxWidth - lSat3.Width)
		tb3Tues.Left = lTues3.Left + lTues3.Width + 9
		tb3Sat.Left = lSat3.Left + lSat3.Width + 9

		b3CopyT.Left = tb3Tues.Left + tb3Tues.Width + 1
		lWed3.Left = b3CopyT.Left + b3CopyT.Width + 1
		tb3Wed.Left = lWed3.Left + lWed3.Width + 9
		b3CopyW.Left = tb3Wed.Left + tb3Wed.Width + 1

		' Saturday's copy button sits under Wednesday's, at the end of the widened Saturday box.
		b3CopySa.Left = b3CopyW.Left
#End Region

#Region "Date, Duration, Secondary, lY4, lD4, lS4, nud4Y, nud4D, nud4S, tb4Y, tb4D, tb4S, b4S, b4CopyS"
		'Label, NumericUpDown, TextBox
		iMaxWidth = lY4.Width
		If lD4.Width > iMaxWidth Then iMaxWidth = lD4.Width
		If lS4.Width > iMaxWidth Then iMaxWidth = lS4.Width

		'Label, NumericUpDown, TextBox, Label2
		lY4.Left = 9 + (iMaxWidth - lY4.Width)
		' Each secondary label takes the same left edge as its primary label on that row.
		lY42.Left = lY4.Left

		lD4.Left = 9 + (iMaxWidth - lD4.Width)
		lD42.Left = lD4.Left

		lS4.Left = 9 + (iMaxWidth - lS4.Width)
		lS42.Left = lS4.Left

		nud4Y.Left = lY4.Left + lY4.Width + 9
		nud4D.Left = nud4Y.Left
		nud4S.Left = nud4Y.Left
		tb4Y.Left = nud4Y.Left
		tb4D.Left = nud4Y.Left
		tb4S.Left = nud4Y.Left

		' The seconds controls take the panel width minus the label column, one button, 18 pixels
		' of margins and 4 pixels of borders. The copy button shares its left edge with the other
		' button on that row.
		nud4S.Width = p4.Width - 4 - 18 - iMaxWidth - b4S.Width
		tb4S.Width = nud4S.Width
		b4S.Left = nud4S.Left + nud4S.Width + 1
		b4CopyS.Left = b4S.Left
#End Region

#Region "M, H, W, Mi, nud4Y, nud4D, nud4H, nud4Mo, nud4W, nud4Mi"
		'NumericUpDown, TextBox, Label, Label2, Button
		i = nud4S.Width - CInt(IIf(lM4.Width > lH4.Width, lM4.Width, lH4.Width)) - CInt(IIf(lW4.Width > lMi4.Width, lW4.Width, lMi4.Width)) - 18 - (b4D.Width * 2) - 4

		nud4Y.Width = CInt(i / 3)
		nud4D.Width = nud4Y.Width
		nud4Mo.Width = nud4Y.Width
		nud4H.Width = nud4Y.Width
		nud4W.Width = i - nud4Y.Width * 2
		nud4Mi.Width = nud4W.Width

		tb4Y.Width = nud4Y.Width
		tb4D.Width = nud4Y.Width
		tb4Mo.Width = nud4Y.Width
		tb4H.Width = nud4Y.Width
		tb4W.Width = nud4W.Width
		tb4Mi.Width = nud4Mi.Width

		b4Y.Left = nud4Y.Left + nud4Y.Width + 1
		b4D.Left = b4Y.Left
		b4CopyY.Left = b4Y.Left
		b4CopyD.Left = b4Y.Left

		iMaxWidth = lM4.Width
		If lH4.Width > iMaxWidth Then iMaxWidth = lH4.Width
		' Each right-aligned label pair starts after the preceding button column, padded so the
		' wider of the two labels fixes the next input column.
		lM4.Left = b4Y.Left + b4Y.Width + 1 + (iMaxWidth - lM4.Width)
		lH4.Left = b4D.Left + b4D.Width + 1 + (iMaxWidth - lH4.Width)
		lM42.Left = lM4.Left
		lH42.Left = lH4.Left
		nud4Mo.Left = lM4.Left + lM4.Width + 9
		nud4H.Left = nud4Mo.Left
		tb4Mo.Left = nud4Mo.Left
		tb4H.Left = nud4Mo.Left

		b4Mo.Left = nud4Mo.Left + nud4Mo.Width + 1
		b4H.Left = b4Mo.Left
		b4CopyM.Left = b4Mo.Left
		b4CopyH.Left = b4Mo.Left

		iMaxWidth = lW4.Width
		If lMi4.Width > iMaxWidth Then iMaxWidth = lMi4.Width
		lW4.Left = b4Mo.Left + b4Mo.Width + 1 + (iMaxWidth - lW4.Width)
		lMi4.Left = b4H.Left + b4H.Width + 1 + (iMaxWidth - lMi4.Width)
		lW42.Left = lW4.Left
		lMi42.Left = lMi4.Left
		nud4W.Left = lW4.Left + lW4.Width + 9
		nud4Mi.Left = nud4W.Left
		tb4W.Left = nud4W.Left
		tb4Mi.Left = nud4W.Left

		b4W.Left = nud4W.Left + nud4W.Width + 1
		b4Mi.Left = b4W.Left
		b4CopyW.Left = b4W.Left
		b4CopyMi.Left = b4W.Left
#End Region

#Region "lD5, dtp5, b5, b5CopyDate, nud5D, b5CopyD, lS5, nud5S, b5CopyS"
		'Label, NumericUpDown, DateTimePicker, Button
		iMaxWidth = lD5.Width
		If lDate5.Width > iMaxWidth Then iMaxWidth = lDate5.Width
		lD5.Left = 9 + (iMaxWidth - lD5.Width)
		lDate5.Left = 9 + (iMaxWidth - lDate5.Width)
		nud5D.Left = lD5.Left + lD5.Width + 9
		dtp5.Left = nud5D.Left
		' The date picker fills the panel up to room for two buttons and 5 pixels, with both
		' buttons chained after it.
		dtp5.Width = p5.Width - dtp5.Left - 5 - (b5.Width * 2)
		b5.Left = dtp5.Left + dtp5.Width + 1
		b5CopyDate.Left = b5.Left + b5.Width + 1

		' Days and seconds share the width remaining after the left edge, the seconds label, two
		' button widths and gaps. Seconds takes the remainder left by halving.
		i = p5.Width - 6 - nud5D.Left - lS5.Width - (b5.Width * 2) - 9

		nud5D.Width = CInt(i / 2)
		nud5S.Width = i - nud5D.Width
		b5CopyD.Left = nud5D.Left + nud5D.Width + 1
		lS5.Left = b5CopyD.Left + b5CopyD.Width + 1
		nud5S.Left = lS5.Left + lS5.Width + 9
		b5CopyS.Left = nud5S.Left + nud5S.Width + 1
#End Region

#Region "l61, l62, cb6BaseTZ, dtp6Date"
		iMaxWidth = l61.Width
		If l62.Width > iMaxWidth Then iMaxWidth = l62.Width
		l61.Left = 9 + (iMaxWidth - l61.Width)
		l62.Left = 9 + (iMaxWidth - l62.Width)
		cb6BaseTZ.Left = l61.Left + l61.Width + 9
		' The time-zone box stretches to 9 pixels before the panel's right edge, and the date
		' picker starts in the same column.
		cb6BaseTZ.Width = p6.Width - 9 - cb6BaseTZ.Left
		dtp6Date.Left = cb6BaseTZ.Left
		dtp6Date.Width = dtp6Time.Left - 9 - dtp6Date.Left
#End Region

#Region "cb7Sun, cb7Mon, cb7Tues, cb7Wed, cb7Thur, cb7Fri, cb7Sat"
		' The day checkboxes are chained left to right from Sunday's designed position with
		' 9-pixel gaps, so longer translated names push the later boxes along.
		cb7Mon.Left = cb7Sun.Left + cb7Sun.Width + 9
		cb7Tues.Left = cb7Mon.Left + cb7Mon.Width + 9
		cb7Wed.Left = cb7Tues.Left + cb7Tues.Width + 9
		cb7Thur.Left = cb7Wed.Left + cb7Wed.Width + 9
		cb7Fri.Left = cb7Thur.Left + cb7Thur.Width + 9
		cb7Sat.Left = cb7Fri.Left + cb7Fri.Width + 9
		' The reset button follows the weekends label 1 pixel to its right.
		b7ResetWeekends.Left = l7Weekends.Left + l7Weekends.Width + 1
#End Region
	End Sub
End Class
