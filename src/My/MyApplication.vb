Imports TSSFL.Utility
Namespace My
Partial Class MyApplication
    ''' <summary>
    ''' Resolves the install folder, loads the language file, prepares settings, then starts
    ''' BackJobs on its own thread so this handler returns without waiting for it.
    ''' </summary>
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As ApplicationServices.StartupEventArgs) Handles Me.Startup
        On Error Resume Next
        startPath = AppDomain.CurrentDomain.BaseDirectory
        ' Drops the trailing separator so paths join as startPath & "\...", e.g. "C:\App\" becomes
        ' "C:\App".
        startPath = startPath.Substring(0, startPath.Length - 1)

        ' The ini language is used only until a language has been saved.
        If Settings.lang.Length < 1 Then
            Settings.lang = TFile.ReadIni(startPath & "\lang.ini", "Language", "lang")
            Settings.Save()
        End If

        xd.Load(startPath & "\langs\" & Settings.lang & ".xml")
        xeL = xd("LANG_TEXT")

        UpgradeSettings()

        ' An empty weekends setting is treated as needing defaults.
        If Settings.weekends.Length < 1 Then
            InitSettings()
        End If

        Dim trdBack As New Threading.Thread(AddressOf BackJobs)
        trdBack.Start()
    End Sub

    Private Sub BackJobs()
        ' Errors are suppressed only when the folder does not end in "Debug".
        If Not startPath Like "*Debug" Then
            On Error Resume Next
        End If

        Dim verify As String = String.Empty

        ' Online checks run only on days 4, 10, 16, 22 and 28; the Base64 "|!"-joined result
        ' stored after the support prefix is what other days strip and verify offline.
        If InStrings(Now.Day.ToString, "4", "10", "16", "22", "28") Then
            verify = VerifyLicense(Settings.key, "ADTC", licCompany, licUser, licenseType, licensedPCs, licExpire)

            Dim pure As String = licCompany & "|!" & licUser & "|!" & licenseType & "|!" & licensedPCs & "|!" & licExpire
            Settings.u_show_help = Settings.u_support & "/" & Convert.ToBase64String(System.Text.Encoding.UTF8.GetBytes(pure))

            Settings.Save()
        Else
            verify = OfflineVerify(Settings.u_show_help.Replace(Settings.u_support & "/", ""), licCompany, licUser, licenseType, licensedPCs, licExpire)
        End If

        ' Only ERR_TIME and ERR_PCS prompt; other codes pass silently.
        If verify.Length > 0 Then
            If verify = "ERR_TIME" Then
                If MsgBox(GetWord("lic_expi") & vbNewLine & vbNewLine & _
                          GetWord("renew_lic"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground, "Advanced Date Time Calculator") = MsgBoxResult.Yes Then
                    Purchase(False)
                End If
            ElseIf verify = "ERR_PCS" Then
                If MsgBox(GetWord("used_up_pcs"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.MsgBoxSetForeground) = MsgBoxResult.Yes Then
                    Purchase(False)
                End If
            End If
        End If

        verifiedKey = True

        CheckLatestVer(True)
    End Sub
End Class
End Namespace
