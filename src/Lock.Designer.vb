<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Lock
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.l = New System.Windows.Forms.Label
        Me.lCountdown = New System.Windows.Forms.Label
        Me.t = New System.Windows.Forms.Timer(Me.components)
        Me.bGetKey = New System.Windows.Forms.Button
        Me.bUnlock = New System.Windows.Forms.Button
        Me.pbLocked = New System.Windows.Forms.PictureBox
        CType(Me.pbLocked, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'l
        '
        Me.l.AccessibleDescription = "timed_lock1"
        Me.l.AutoSize = True
        Me.l.Font = New System.Drawing.Font("Segoe UI", 16.0!)
        Me.l.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.l.Location = New System.Drawing.Point(79, 18)
        Me.l.Name = "l"
        Me.l.Size = New System.Drawing.Size(119, 30)
        Me.l.TabIndex = 6
        Me.l.Text = "Timed lock"
        Me.l.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lCountdown
        '
        Me.lCountdown.AutoSize = True
        Me.lCountdown.Font = New System.Drawing.Font("Segoe UI", 16.0!)
        Me.lCountdown.ForeColor = System.Drawing.Color.FromArgb(CType(CType(243, Byte), Integer), CType(CType(82, Byte), Integer), CType(CType(37, Byte), Integer))
        Me.lCountdown.Location = New System.Drawing.Point(260, 18)
        Me.lCountdown.Name = "lCountdown"
        Me.lCountdown.Size = New System.Drawing.Size(66, 30)
        Me.lCountdown.TabIndex = 5
        Me.lCountdown.Text = "00:05"
        '
        't
        '
        Me.t.Enabled = True
        Me.t.Interval = 1000
        '
        'bGetKey
        '
        Me.bGetKey.AccessibleDescription = "get_key"
        Me.bGetKey.AccessibleName = ""
        Me.bGetKey.AutoSize = True
        Me.bGetKey.BackColor = System.Drawing.Color.Transparent
        Me.bGetKey.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bGetKey.FlatAppearance.BorderSize = 0
        Me.bGetKey.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bGetKey.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bGetKey.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bGetKey.Image = Global.My.Resources.Resources.key
        Me.bGetKey.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bGetKey.Location = New System.Drawing.Point(231, 66)
        Me.bGetKey.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bGetKey.Name = "bGetKey"
        Me.bGetKey.Size = New System.Drawing.Size(90, 62)
        Me.bGetKey.TabIndex = 1009
        Me.bGetKey.TabStop = False
        Me.bGetKey.Text = "Get key"
        Me.bGetKey.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bGetKey.UseVisualStyleBackColor = False
        '
        'bUnlock
        '
        Me.bUnlock.AccessibleDescription = "unlock"
        Me.bUnlock.AccessibleName = ""
        Me.bUnlock.AutoSize = True
        Me.bUnlock.BackColor = System.Drawing.Color.Transparent
        Me.bUnlock.FlatAppearance.BorderColor = System.Drawing.Color.Gray
        Me.bUnlock.FlatAppearance.BorderSize = 0
        Me.bUnlock.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bUnlock.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(194, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bUnlock.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bUnlock.Image = Global.My.Resources.Resources.unlock
        Me.bUnlock.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.bUnlock.Location = New System.Drawing.Point(118, 66)
        Me.bUnlock.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.bUnlock.Name = "bUnlock"
        Me.bUnlock.Size = New System.Drawing.Size(90, 62)
        Me.bUnlock.TabIndex = 1008
        Me.bUnlock.TabStop = False
        Me.bUnlock.Text = "Unlock"
        Me.bUnlock.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.bUnlock.UseVisualStyleBackColor = False
        '
        'pbLocked
        '
        Me.pbLocked.Cursor = System.Windows.Forms.Cursors.Default
        Me.pbLocked.Image = Global.My.Resources.Resources.locked
        Me.pbLocked.Location = New System.Drawing.Point(9, 9)
        Me.pbLocked.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.pbLocked.Name = "pbLocked"
        Me.pbLocked.Size = New System.Drawing.Size(48, 48)
        Me.pbLocked.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbLocked.TabIndex = 7
        Me.pbLocked.TabStop = False
        '
        'Lock
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(458, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.bGetKey)
        Me.Controls.Add(Me.bUnlock)
        Me.Controls.Add(Me.pbLocked)
        Me.Controls.Add(Me.l)
        Me.Controls.Add(Me.lCountdown)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Lock"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.pbLocked, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents l As System.Windows.Forms.Label
    Friend WithEvents lCountdown As System.Windows.Forms.Label
    Friend WithEvents t As System.Windows.Forms.Timer
    Friend WithEvents pbLocked As System.Windows.Forms.PictureBox
    Friend WithEvents bUnlock As System.Windows.Forms.Button
    Friend WithEvents bGetKey As System.Windows.Forms.Button
End Class
