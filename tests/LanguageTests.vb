''' <summary>
''' Tests the language menu and the language files. The first test picks German through the menu and
''' checks several things: the saved setting, labels, tooltip, help menu, list header, window title,
''' the About dialog, and the translate entry. Its Finally switches back to English, because the
''' other tests compare against English texts. The second test loads en.xml and every listed
''' language file. It requires each file to have the same top-level element names in the same order,
''' and exactly one file per listed code.
''' </summary>
Module LanguageTests

    Private Function LanguageItem(ByVal text As String) As ToolStripItem
        ' First throws when no item has exactly this text, so a renamed menu entry makes the test
        ' fail with an exception.
        Return MainForm.cmsLangs.Items.Cast(Of ToolStripItem).First(Function(item) item.Text = text)
    End Function

    Public Sub LanguageMenuSwitchesTheInterfaceAndIsSaved()
        Try
            ' ClickMenu raises the owner menu's ItemClicked, as a mouse click does, rather than
            ' only the item's Click.
            Ui(Sub() ClickMenu(LanguageItem("Deutsch")))
            Equal("de", My.Settings.lang, "choice saved")
            Ui(Sub()
                   Equal("Ergebnis", MainForm.lR1.Text, "main window label")
                   Equal("In die Zwischenablage kopieren", MainForm.tt.GetToolTip(MainForm.b1Copy), "tooltip")
                   Equal("Online-Hilfe", MainForm.tsmiHHelp.Text, "help menu")
                   ' The sort arrow suffix must survive the relabelling of the header.
                   Equal("Zeitzone ▲", MainForm.tlv6All.Columns(0).Text, "list header keeps its arrow")
                   Check(MainForm.Text.EndsWith("Testversion - <F5> Jetzt kaufen"), "title: " & MainForm.Text)
                   Check(CType(LanguageItem("Deutsch"), ToolStripMenuItem).Checked, "menu ticks the language")
               End Sub)
            ' About opens modally, so the click is queued with BeginInvoke; a blocking Ui call
            ' would not return until the dialog closed.
            Dim shown As IAsyncResult = Later(Sub() ClickMenu(MainForm.tsmiHAbout))
            Dim about As About = WaitDialog()
            Ui(Sub()
                   Equal("Über Advanced Date Time Calculator", about.Text, "About title")
                   Equal("Testversion", about.lLicenseType.Text, "About licence type")
                   about.Close()
               End Sub)
            ' Waits for the queued click to finish once About is closed, and rethrows anything it
            ' threw.
            MainForm.EndInvoke(shown)
            ' OpenedBy returns the last http line logged while the click ran; it must equal the
            ' u_translate setting.
            Equal(My.Settings.u_translate, OpenedBy(Sub() ClickMenu(LanguageItem("Kostenlosen Lizenzschlüssel durch Übersetzung erhalten"))), "translate entry")
            Equal("de", My.Settings.lang, "translate entry keeps the language")
        Finally
            ' Runs even after a failed check, so later tests still find the English interface.
            Ui(Sub() ClickMenu(LanguageItem("English")))
        End Try
        Equal("en", My.Settings.lang, "back to English")
        Ui(Sub() Equal("Result", MainForm.lR1.Text, "English again"))
    End Sub

    Public Sub EveryLanguageFileHoldsTheKeysOfEnglish()
        Dim keys As Func(Of String, String()) = Function(file)
                                                    Dim doc As New Xml.XmlDocument
                                                    doc.Load(file)
                                                    ' OfType skips comments and text nodes, so only
                                                    ' element names count, in document order;
                                                    ' SequenceEqual then demands the same keys in the
                                                    ' same order.
                                                    Return doc.DocumentElement.ChildNodes.OfType(Of Xml.XmlElement).Select(Function(e) e.Name).ToArray()
                                                End Function
        Dim folder As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "langs")
        Dim english() As String = keys(IO.Path.Combine(folder, "en.xml"))
        ' The list includes en itself, so en.xml is also compared with itself.
        Dim codes() As String = {"bs", "de", "en", "es", "fr", "it", "hu", "nl", "no", "pl", "pt_br", "sl", "sv", "tr", "cs", "el", "hy", "ru", "uk", "ar", "sc", "tc"}
        For Each code As String In codes
            Check(english.SequenceEqual(keys(IO.Path.Combine(folder, code & ".xml"))), code & ".xml holds the keys of en.xml")
        Next
        ' A missing file already fails in Load; this count also catches an extra .xml file that no
        ' code in the list covers.
        Equal(codes.Length, IO.Directory.GetFiles(folder, "*.xml").Length, "one file a language")
    End Sub

End Module
