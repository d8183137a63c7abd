Module Globals

    ' Program-wide state shared by the forms, SelfService and MyApplication.
    Public startPath As String = String.Empty
    Public loading As Boolean
    Public verifiedKey As Boolean

    ' Licence fields, filled ByRef by the licence verification.
    Public licCompany As String = String.Empty
    Public licUser As String = String.Empty
    Public licenseType As String = String.Empty
    Public licensedPCs As String = String.Empty
    Public licExpire As String = String.Empty

    ' The loaded language file and its LANG_TEXT element, read by GetWord.
    Public xd As New XmlDocument
    Public xeL As XmlElement

End Module
