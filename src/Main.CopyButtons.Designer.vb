Partial Class Main
    Inherits System.Windows.Forms.Form

    Friend WithEvents b3CopyS As System.Windows.Forms.Button
    Friend WithEvents b4CopyS As System.Windows.Forms.Button
    Friend WithEvents b4CopyMi As System.Windows.Forms.Button
    Friend WithEvents b4CopyH As System.Windows.Forms.Button
    Friend WithEvents b4CopyD As System.Windows.Forms.Button
    Friend WithEvents b4CopyW As System.Windows.Forms.Button
    Friend WithEvents b4CopyM As System.Windows.Forms.Button
    Friend WithEvents b4CopyY As System.Windows.Forms.Button
    Friend WithEvents b6Copy5 As System.Windows.Forms.Button
    Friend WithEvents b5CopyDate As System.Windows.Forms.Button
    Friend WithEvents b5CopyS As System.Windows.Forms.Button
    Friend WithEvents b5CopyD As System.Windows.Forms.Button
    Friend WithEvents b3CopyC As System.Windows.Forms.Button
    Friend WithEvents tb3Calendar As System.Windows.Forms.TextBox
    Friend WithEvents lCalendar3 As System.Windows.Forms.Label
    Friend WithEvents tsmiNew As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tBg As System.Windows.Forms.Timer
End Class
