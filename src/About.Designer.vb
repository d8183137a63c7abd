<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.lProduct = New System.Windows.Forms.Label
        Me.lLicenseType = New System.Windows.Forms.Label
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbLogo
        '
        Me.pbLogo.Image = Global.My.Resources.Resources.logo
        Me.pbLogo.Location = New System.Drawing.Point(9, 9)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(48, 48)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.pbLogo.TabIndex = 0
        Me.pbLogo.TabStop = False
        '
        'lProduct
        '
        Me.lProduct.AutoSize = True
        Me.lProduct.Font = New System.Drawing.Font("Segoe UI", 12.0!)
        Me.lProduct.Location = New System.Drawing.Point(66, 9)
        Me.lProduct.Name = "lProduct"
        Me.lProduct.TabIndex = 1
        Me.lProduct.Text = "Advanced Date Time Calculator"
        '
        'lLicenseType
        '
        Me.lLicenseType.AutoSize = True
        Me.lLicenseType.Location = New System.Drawing.Point(66, 40)
        Me.lLicenseType.Name = "lLicenseType"
        Me.lLicenseType.TabIndex = 2
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(360, 72)
        Me.Controls.Add(Me.pbLogo)
        Me.Controls.Add(Me.lProduct)
        Me.Controls.Add(Me.lLicenseType)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents lProduct As System.Windows.Forms.Label
    Friend WithEvents lLicenseType As System.Windows.Forms.Label
End Class
