''' <summary>
''' On load, titles the dialog with the translated "about" word plus the product name, then passes
''' itself to DisplayLicense, skipping errors unless startPath ends in "Debug".
''' </summary>
Public Class About

    Private Sub Me_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        If Not startPath Like "*Debug" Then On Error Resume Next

        Me.Text = GetWord("about") & "Advanced Date Time Calculator"
        DisplayLicense(Me)

    End Sub

End Class
