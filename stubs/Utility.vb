' Stand-in for the maker's TSSFL.Utility library (not served by any registry): INI reading, a
' list test, and a licence-server stand-in that refuses every key.
Namespace TSSFL.Utility

    Public Class TFile
        ' Value of key in [section] of an INI file; empty when the section or key is missing.
        Public Shared Function ReadIni(ByVal path As String, ByVal section As String, ByVal key As String) As String
            Dim current As String = String.Empty
            For Each line As String In IO.File.ReadAllLines(path)
                line = line.Trim
                If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                    current = line.Substring(1, line.Length - 2).Trim
                ElseIf String.Equals(current, section, StringComparison.OrdinalIgnoreCase) AndAlso line.Contains("=") Then
                    Dim pair() As String = line.Split(New Char() {"="c}, 2)
                    If String.Equals(pair(0).Trim, key, StringComparison.OrdinalIgnoreCase) Then Return pair(1).Trim
                End If
            Next
            Return String.Empty
        End Function
    End Class

    Public Module General
        Public Function InStrings(ByVal value As String, ByVal ParamArray candidates() As String) As Boolean
            Return Array.IndexOf(candidates, value) >= 0
        End Function

        ' Licence server stand-in: no server answers here, so every key is refused and the
        ' licence fields stay empty.
        Public Function VerifyLicense(ByVal key As String, ByVal product As String, ByRef company As String, ByRef user As String, ByRef type As String, ByRef pcs As String, ByRef expire As String) As String
            company = String.Empty : user = String.Empty : type = String.Empty : pcs = String.Empty : expire = String.Empty
            Return "ERR_KEY"
        End Function

        ' The stored licence record is checked by the same refusing stand-in.
        Public Function OfflineVerify(ByVal stored As String, ByRef company As String, ByRef user As String, ByRef type As String, ByRef pcs As String, ByRef expire As String) As String
            Return VerifyLicense(stored, String.Empty, company, user, type, pcs, expire)
        End Function
    End Module

End Namespace
