''' <summary>
''' Each test drives the main form's help, about, update, licence and lock actions, then checks
''' which page setting each one opens, what its dialogs say and what state is left. An action that
''' opens a modal dialog is started through Later. Its dialog is fetched with WaitDialog and
''' answered, and only then is the returned IAsyncResult passed to MainForm.EndInvoke. Tests that
''' change the language, the update address or the activated flag put them back in a Finally block,
''' so later tests start from English, the served address and an inactive form.
''' </summary>
Module HelpTests

    Public Sub HelpMenuOpensEachPage()
        ' Each menu item is keyed to the setting it must open, and the item's Name labels a
        ' failure.
        Dim pages As New Dictionary(Of ToolStripItem, String) From {
            {MainForm.tsmiHHelp, My.Settings.u_help}, {MainForm.tsmiHVT, My.Settings.u_ytb}, {MainForm.tsmiNew, My.Settings.u_updates},
            {MainForm.tsmiHRecommend, My.Settings.u_recommend}, {MainForm.tsmiSupport, My.Settings.u_support}, {MainForm.tsmiHHome, My.Settings.u_home},
            {MainForm.tsmiCHome, My.Settings.u_company}, {MainForm.tsmiHTrans, My.Settings.u_translate}, {MainForm.tsmiHFB, My.Settings.u_facebook},
            {MainForm.tsmiHTwitter, My.Settings.u_twitter}}
        For Each page In pages
            Equal(page.Value, OpenedBy(Sub() ClickMenu(page.Key)), page.Key.Name)
        Next
    End Sub

    ''' <summary>
    ''' German and traditional Chinese expect their own page settings, while Swedish expects plain
    ''' u_help, so a language without its own page should fall back to the default.
    ''' </summary>
    Public Sub HelpPageFollowsTheLanguageAlsoOnF1()
        Try
            My.Settings.lang = "de"
            Equal(My.Settings.u_help_de, OpenedBy(Sub() ClickMenu(MainForm.tsmiHHelp)), "German help")
            Equal(My.Settings.u_help_de, OpenedBy(Sub() Raise("Me_HelpRequested", MainForm, New HelpEventArgs(Drawing.Point.Empty))), "F1 in German")
            My.Settings.lang = "tc"
            Equal(My.Settings.u_updates_tc, OpenedBy(Sub() ClickMenu(MainForm.tsmiNew)), "traditional Chinese updates")
            My.Settings.lang = "sv"
            Equal(My.Settings.u_help, OpenedBy(Sub() Raise("Me_HelpRequested", MainForm, New HelpEventArgs(Drawing.Point.Empty))), "default help for Swedish")
        Finally
            My.Settings.lang = "en"
        End Try
    End Sub

    Public Sub AboutShowsTheLicenceType()
        Dim shown As IAsyncResult = Later(Sub() ClickMenu(MainForm.tsmiHAbout))
        Dim about As Form = WaitDialog()
        Ui(Sub()
               Equal("About Advanced Date Time Calculator", about.Text, "About title")
               Equal("Trial version", CType(about, About).lLicenseType.Text, "licence type")
               about.Close()
           End Sub)
        MainForm.EndInvoke(shown)
    End Sub

    Public Sub CheckForTheLatestVersion()
        Dim checking As IAsyncResult = Later(Sub() ClickMenu(MainForm.tsmiHLatest))
        Dim box As Form = WaitDialog()
        Equal("You are using the latest version.", Said(box), "same version on the update server")
        Reply(box, DialogResult.OK)
        MainForm.EndInvoke(checking)
        Dim served As String = My.Settings.u_ver
        ' The temporary file holding "12.3" becomes the update address through its file URI, so
        ' the second check meets a different version and offers a download.
        Dim newer As String = IO.Path.GetTempFileName()
        IO.File.WriteAllText(newer, "12.3")
        Try
            My.Settings.u_ver = New Uri(newer).AbsoluteUri
            checking = Later(Sub() ClickMenu(MainForm.tsmiHLatest))
            box = WaitDialog()
            Equal("A new version is available. Download it now?", Said(box), "another version found")
            ' Cancel declines the download, and the form must still be visible afterwards.
            Reply(box, DialogResult.Cancel)
            MainForm.EndInvoke(checking)
            Check(MainForm.Visible, "a declined update keeps the program open")
        Finally
            My.Settings.u_ver = served
        End Try
    End Sub

    Public Sub BuyAndF5OpenTheOrderPageAndRetrieveItsPage()
        Equal(My.Settings.u_order, OpenedBy(Sub() ClickMenu(MainForm.tsmiLBuy)), "buy")
        Check(My.Settings.u_order.EndsWith("source=ui"), "order page tagged from the interface")
        Equal(My.Settings.u_order, OpenedBy(Sub() Raise("Main_KeyUp", MainForm, New KeyEventArgs(Keys.F5))), "F5 in trial")
        Equal(My.Settings.u_key, OpenedBy(Sub() ClickMenu(MainForm.tsmiLRetrieve)), "retrieve key")
    End Sub

    ''' <summary>
    ''' The first prompt gets a key in the dashed pattern, and the refusal box is answered. A second
    ''' prompt then gets empty text, which must end the flow with no licence type and no stored key.
    ''' </summary>
    Public Sub EnteredKeyIsRefusedAndAnEmptyEntryEndsQuietly()
        Dim entering As IAsyncResult = Later(Sub() ClickMenu(MainForm.tsmiLInput))
        Type(WaitDialog(), "ABCD-EFGH-IJKL-MNOP")
        Dim box As Form = WaitDialog()
        Equal("The license key is not valid.", Said(box), "key refused")
        Reply(box, DialogResult.OK)
        Type(WaitDialog(), "")
        MainForm.EndInvoke(entering)
        Equal("", licenseType, "no licence")
        Equal("", My.Settings.key, "no key saved")
        Check(MainForm.Text.EndsWith("Trial version - <F5> Buy now"), "still in trial")
    End Sub

    Public Sub TrialLockCountsDownAndOffersKeyAndOrder()
        ' t_Tick opens the lock only while licenseType is empty and _activated is True, so the
        ' form is marked active first. Finally clears the flag again.
        Ui(Sub() Raise("Me_Activated", MainForm, EventArgs.Empty))
        Try
            Dim ticking As IAsyncResult = Later(Sub() Raise("t_Tick", MainForm.t, EventArgs.Empty))
            Dim locked As Lock = WaitDialog()
            Ui(Sub()
                   ' The countdown text is compared as strings. This works because the fixed-width
                   ' "00:ss" form sorts in the same order as the seconds.
                   Check(locked.lCountdown.Text <= "00:30" AndAlso locked.lCountdown.Text >= "00:28", "30-second countdown")
                   Check(Not MainForm.Enabled, "main window disabled")
                   locked.Close()
               End Sub)
            Check(locked.Visible, "cannot close before 00:00")
            Equal(My.Settings.u_order, OpenedBy(Sub() locked.bGetKey.PerformClick()), "Get key opens the order page")
            Dim unlocking As IAsyncResult = Later(Sub() locked.bUnlock.PerformClick())
            Type(WaitDialog(locked), "")
            MainForm.EndInvoke(unlocking)
            Check(locked.Visible, "an empty key leaves it locked")
            Check(WaitFor(Function() Not locked.Visible, 40), "closes itself at 00:00")
            ' t_Tick stays inside ShowDialog until the lock closes, so this EndInvoke returns only
            ' after that. Only then does the tick re-enable the main window.
            MainForm.EndInvoke(ticking)
            Check(MainForm.Enabled, "main window enabled again")
        Finally
            Ui(Sub() Raise("Me_Deactivate", MainForm, EventArgs.Empty))
        End Try
    End Sub

End Module
