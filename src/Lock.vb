''' <summary>
''' Shows a window that refuses to close until a 30-second countdown runs out or InputKey returns
''' True. Load resets the countdown to "00:30", starts timer t, sets captions with GetWord from each
''' control's AccessibleDescription, and centres two rows of controls. Each tick subtracts one
''' second from the label text, which is the only countdown state. Both exits set canClose before
''' Close, because FormClosing cancels otherwise.
''' </summary>
Public Class Lock

    Dim canClose As Boolean = False

    Private Sub Me_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Errors are skipped unless startPath ends in "Debug".
        If Not startPath Like "*Debug" Then On Error Resume Next
        If canClose = False Then e.Cancel = True
    End Sub

    Private Sub t_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles t.Tick

        If Not startPath Like "*Debug" Then On Error Resume Next

        ' Text is parsed as "mm:ss", so "00:30" becomes 0 minutes, 30 seconds, then "00:29".
        lCountdown.Text = Format(New DateTime(2011, 1, 1, 0, CInt(Microsoft.VisualBasic.Left(lCountdown.Text, 2)), CInt(Microsoft.VisualBasic.Right(lCountdown.Text, 2))).AddSeconds(-1), "mm:ss")
        If lCountdown.Text = "00:00" Then
            t.Stop()
            canClose = True
            Me.Close()
        End If

    End Sub

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not startPath Like "*Debug" Then On Error Resume Next

        lCountdown.Text = "00:30"
        canClose = False

        t.Start()

        l.Text = GetWord(l.AccessibleDescription)
        bUnlock.Text = GetWord(bUnlock.AccessibleDescription)
        bGetKey.Text = GetWord(bGetKey.AccessibleDescription)

        ' The 18 is the two 9-pixel gaps placed between the three controls.
        pbLocked.Left = (ClientSize.Width - pbLocked.Width - l.Width - lCountdown.Width - 18) / 2
        l.Left = pbLocked.Left + pbLocked.Width + 9
        lCountdown.Left = l.Left + l.Width + 9
        bUnlock.Left = (ClientSize.Width - bUnlock.Width - bGetKey.Width - 9) / 2
        bGetKey.Left = bUnlock.Left + bUnlock.Width + 9

    End Sub

    Private Sub bUnlock_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bUnlock.Click

        If Not startPath Like "*Debug" Then On Error Resume Next

        If InputKey() Then
            canClose = True
            Me.Close()
        End If

    End Sub

    Private Sub bGetKey_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bGetKey.Click

        If Not startPath Like "*Debug" Then On Error Resume Next

        Purchase(False)

    End Sub
End Class
