' Declares the state of a Windows Forms window class but no behaviour. It holds two Boolean flags,
' six Decimal fields, a component container, and Friend WithEvents references to labels, text
' boxes, numeric spinners, date pickers, buttons, panels, check boxes, combo boxes and other
' controls. No field is assigned here, so each starts at its type's default until code sets it.
#Region " Imports "

Imports TSSFL.UIControl

#End Region

<Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class Main : Inherits System.Windows.Forms.Form

#Region " Code "

#Region " Variables "

    ''' <summary>
    ''' Both flags start False and last as long as the window instance, so a value set in one event
    ''' handler is still seen by every later handler on the same window.
    ''' </summary>
    Private _calculating, _activated As Boolean


    ''' <summary>
    ''' Decimal stores these values in base 10 with 28 to 29 significant digits, so a fraction such
    ''' as 0.1 is held exactly rather than rounded as a Double would be. Each starts at 0, so a
    ''' comparison made before the first assignment is made against 0.
    ''' </summary>
    Private _lastYears, _lastMonths, _lastWeeks, _lastHours, _lastMinutes, _lastSeconds As Decimal

#End Region 'Variables

#End Region 'Code

    ''' <summary>
    ''' Stays Nothing until code assigns a container, so any use of it has to check for Nothing
    ''' first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend lets any type in the same assembly reach these controls directly. With WithEvents,
    ''' assigning a new object to a field moves its Handles-bound handlers from the old control to
    ''' the new one.
    ''' </summary>
    Friend WithEvents lM2 As System.Windows.Forms.Label
    Friend WithEvents lY2 As System.Windows.Forms.Label
    Friend WithEvents rb3 As System.Windows.Forms.RadioButton
    Friend WithEvents p3 As System.Windows.Forms.Panel
    Friend WithEvents tb3Weekdays As System.Windows.Forms.TextBox
    Friend WithEvents lWeekdays3 As System.Windows.Forms.Label
    Friend WithEvents gb3 As System.Windows.Forms.GroupBox
    Friend WithEvents tb3Sat As System.Windows.Forms.TextBox
    Friend WithEvents tb3Fri As System.Windows.Forms.TextBox
    Friend WithEvents tb3Thur As System.Windows.Forms.TextBox
    Friend WithEvents tb3Wed As System.Windows.Forms.TextBox
    Friend WithEvents tb3Tues As System.Windows.Forms.TextBox
    Friend WithEvents tb3Mon As System.Windows.Forms.TextBox
    Friend WithEvents tb3Sun As System.Windows.Forms.TextBox
    Friend WithEvents lSat3 As System.Windows.Forms.Label
    Friend WithEvents lFri3 As System.Windows.Forms.Label
    Friend WithEvents lThur3 As System.Windows.Forms.Label
    Friend WithEvents lWed3 As System.Windows.Forms.Label
    Friend WithEvents lTues3 As System.Windows.Forms.Label
    Friend WithEvents lMon3 As System.Windows.Forms.Label
    Friend WithEvents lSun3 As System.Windows.Forms.Label
    Friend WithEvents lTo3 As System.Windows.Forms.Label
    Friend WithEvents lFrom3 As System.Windows.Forms.Label
    ''' <summary>
    ''' Subtracting one picker's Value from the other gives a TimeSpan, which is negative when the
    ''' first date is the later one.
    ''' </summary>
    Friend WithEvents dtp3To As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtp3From As System.Windows.Forms.DateTimePicker
    Friend WithEvents tb3Weekends As System.Windows.Forms.TextBox
    Friend WithEvents lWeekends3 As System.Windows.Forms.Label
    Friend WithEvents p5 As System.Windows.Forms.Panel
    Friend WithEvents lUnix As System.Windows.Forms.Label
    Friend WithEvents lS5 As System.Windows.Forms.Label
    Friend WithEvents lD5 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is itself a Decimal, so it matches the Decimal fields above without any
    ''' conversion. Setting Value outside Minimum and Maximum throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents nud5S As System.Windows.Forms.NumericUpDown
    Friend WithEvents nud5D As System.Windows.Forms.NumericUpDown
    Friend WithEvents lDate5 As System.Windows.Forms.Label
    Friend WithEvents dtp5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents rb4 As System.Windows.Forms.RadioButton
    Friend WithEvents p4 As System.Windows.Forms.Panel
    Friend WithEvents lS4 As System.Windows.Forms.Label
    Friend WithEvents nud4S As System.Windows.Forms.NumericUpDown
    Friend WithEvents lMi4 As System.Windows.Forms.Label
    Friend WithEvents nud4Mi As System.Windows.Forms.NumericUpDown
    Friend WithEvents lH4 As System.Windows.Forms.Label
    Friend WithEvents nud4H As System.Windows.Forms.NumericUpDown
    Friend WithEvents lD4 As System.Windows.Forms.Label
    Friend WithEvents nud4D As System.Windows.Forms.NumericUpDown
    Friend WithEvents lW4 As System.Windows.Forms.Label
    Friend WithEvents nud4W As System.Windows.Forms.NumericUpDown
    Friend WithEvents lM4 As System.Windows.Forms.Label
    Friend WithEvents nud4Mo As System.Windows.Forms.NumericUpDown
    Friend WithEvents lY4 As System.Windows.Forms.Label
    Friend WithEvents nud4Y As System.Windows.Forms.NumericUpDown
    Friend WithEvents tb4S As System.Windows.Forms.TextBox
    Friend WithEvents tb4Mi As System.Windows.Forms.TextBox
    Friend WithEvents tb4H As System.Windows.Forms.TextBox
    Friend WithEvents tb4D As System.Windows.Forms.TextBox
    Friend WithEvents tb4W As System.Windows.Forms.TextBox
    Friend WithEvents tb4Mo As System.Windows.Forms.TextBox
    Friend WithEvents chTime As System.Windows.Forms.ColumnHeader
    Friend WithEvents b6Copy1 As System.Windows.Forms.Button
    Friend WithEvents b6Copy2 As System.Windows.Forms.Button
    Friend WithEvents b1T As System.Windows.Forms.Button
    Friend WithEvents b6T As System.Windows.Forms.Button
    Friend WithEvents b2To As System.Windows.Forms.Button
    Friend WithEvents b2From As System.Windows.Forms.Button
    Friend WithEvents b3From As System.Windows.Forms.Button
    Friend WithEvents b3To As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents t As System.Windows.Forms.Timer
    Friend WithEvents rb7 As System.Windows.Forms.RadioButton
    Friend WithEvents p7 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Each of these seven check boxes keeps its own Checked state, so any mix of days can be
    ''' selected at once, from none to all seven.
    ''' </summary>
    Friend WithEvents cb7Sat As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Fri As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Thur As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Wed As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Tues As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Mon As System.Windows.Forms.CheckBox
    Friend WithEvents cb7Sun As System.Windows.Forms.CheckBox
    Friend WithEvents l7Weekends As System.Windows.Forms.Label
    Friend WithEvents b7ResetWeekends As System.Windows.Forms.Button
    Friend WithEvents p1Opt As System.Windows.Forms.Panel
    ''' <summary>
    ''' Radio buttons inside one parent container uncheck each other automatically, so which of
    ''' these three exclude each other depends on where each one is placed.
    ''' </summary>
    Friend WithEvents rb1Weekends As System.Windows.Forms.RadioButton
    Friend WithEvents rb1Weekdays As System.Windows.Forms.RadioButton
    Friend WithEvents rb1Calendar As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' SelectedItem stays Nothing until an entry is chosen, so reading any of these combo boxes
    ''' before a selection returns Nothing.
    ''' </summary>
    Friend WithEvents cb6BaseTZ As System.Windows.Forms.ComboBox
    Friend WithEvents b6Copy4 As System.Windows.Forms.Button
    Friend WithEvents b6Copy3 As System.Windows.Forms.Button
    Friend WithEvents tb6ResultD As System.Windows.Forms.TextBox
    Friend WithEvents tb6ResultC As System.Windows.Forms.TextBox
    Friend WithEvents cb6TZD As System.Windows.Forms.ComboBox
    Friend WithEvents cb6TZC As System.Windows.Forms.ComboBox
    Friend WithEvents tsmiHVT As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each copy button is a separate WithEvents target, so it needs its own Handles clause, or a
    ''' shared handler that lists every button it serves.
    ''' </summary>
    Friend WithEvents b2CopyY As System.Windows.Forms.Button
    Friend WithEvents b2CopyS As System.Windows.Forms.Button
    Friend WithEvents b2CopyMi As System.Windows.Forms.Button
    Friend WithEvents b2CopyH As System.Windows.Forms.Button
    Friend WithEvents b2CopyD As System.Windows.Forms.Button
    Friend WithEvents b2CopyW As System.Windows.Forms.Button
    Friend WithEvents b2CopyM As System.Windows.Forms.Button
    Friend WithEvents b3CopyWe As System.Windows.Forms.Button
    Friend WithEvents b3CopyWd As System.Windows.Forms.Button
    Friend WithEvents b3CopySa As System.Windows.Forms.Button
    Friend WithEvents b3CopyF As System.Windows.Forms.Button
    Friend WithEvents b3CopyTh As System.Windows.Forms.Button
    Friend WithEvents b3CopyW As System.Windows.Forms.Button
    Friend WithEvents b3CopyT As System.Windows.Forms.Button
    Friend WithEvents b3CopyM As System.Windows.Forms.Button

End Class
