Option Explicit On
Option Infer Off
Option Strict On

Partial Public Class Main
    Inherits System.Windows.Forms.Form
#Region "VS Generated Code"

#End Region

End Class
