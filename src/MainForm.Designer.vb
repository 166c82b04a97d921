<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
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
        Me.DaemonsPictureBox = New System.Windows.Forms.PictureBox()
        Me.KServicesPictureBox = New System.Windows.Forms.PictureBox()
        Me.PackageUtilitiesPictureBox = New System.Windows.Forms.PictureBox()
        Me.HardDrivePictureBox = New System.Windows.Forms.PictureBox()
        Me.GlobePictureBox = New System.Windows.Forms.PictureBox()
        Me.SiteTextBox = New System.Windows.Forms.TextBox()
        Me.PingButton = New System.Windows.Forms.Button()
        Me.StatusLabel = New System.Windows.Forms.Label()
        CType(Me.DaemonsPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KServicesPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PackageUtilitiesPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardDrivePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlobePictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DaemonsPictureBox
        '
        Me.DaemonsPictureBox.Image = Global.My.Resources.Resources._1404236737_daemons
        Me.DaemonsPictureBox.Location = New System.Drawing.Point(12, 12)
        Me.DaemonsPictureBox.Name = "DaemonsPictureBox"
        Me.DaemonsPictureBox.Size = New System.Drawing.Size(48, 48)
        '
        'KServicesPictureBox
        '
        Me.KServicesPictureBox.Image = Global.My.Resources.Resources._1404236744_kservices
        Me.KServicesPictureBox.Location = New System.Drawing.Point(66, 12)
        Me.KServicesPictureBox.Name = "KServicesPictureBox"
        Me.KServicesPictureBox.Size = New System.Drawing.Size(48, 48)
        '
        'PackageUtilitiesPictureBox
        '
        Me.PackageUtilitiesPictureBox.Image = Global.My.Resources.Resources._1404236747_package_utilities
        Me.PackageUtilitiesPictureBox.Location = New System.Drawing.Point(120, 12)
        Me.PackageUtilitiesPictureBox.Name = "PackageUtilitiesPictureBox"
        Me.PackageUtilitiesPictureBox.Size = New System.Drawing.Size(48, 48)
        '
        'HardDrivePictureBox
        '
        Me.HardDrivePictureBox.Image = Global.My.Resources.Resources._1404236756_harddrive
        Me.HardDrivePictureBox.Location = New System.Drawing.Point(174, 12)
        Me.HardDrivePictureBox.Name = "HardDrivePictureBox"
        Me.HardDrivePictureBox.Size = New System.Drawing.Size(48, 48)
        '
        'GlobePictureBox
        '
        Me.GlobePictureBox.Image = Global.My.Resources.Resources._1404314626_Globe
        Me.GlobePictureBox.Location = New System.Drawing.Point(12, 66)
        Me.GlobePictureBox.Name = "GlobePictureBox"
        Me.GlobePictureBox.Size = New System.Drawing.Size(48, 48)
        '
        'SiteTextBox
        '
        Me.SiteTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Global.My.MySettings.Default, "SiteToPing", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.SiteTextBox.Location = New System.Drawing.Point(66, 80)
        Me.SiteTextBox.Name = "SiteTextBox"
        Me.SiteTextBox.Size = New System.Drawing.Size(150, 20)
        Me.SiteTextBox.Text = Global.My.MySettings.Default.SiteToPing
        '
        'PingButton
        '
        Me.PingButton.Location = New System.Drawing.Point(222, 78)
        Me.PingButton.Name = "PingButton"
        Me.PingButton.Size = New System.Drawing.Size(75, 23)
        Me.PingButton.Text = "Ping"
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(12, 120)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Size = New System.Drawing.Size(285, 40)
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(309, 169)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PingButton)
        Me.Controls.Add(Me.SiteTextBox)
        Me.Controls.Add(Me.GlobePictureBox)
        Me.Controls.Add(Me.HardDrivePictureBox)
        Me.Controls.Add(Me.PackageUtilitiesPictureBox)
        Me.Controls.Add(Me.KServicesPictureBox)
        Me.Controls.Add(Me.DaemonsPictureBox)
        Me.Name = "MainForm"
        Me.Text = "Dashy"
        CType(Me.DaemonsPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KServicesPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PackageUtilitiesPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardDrivePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlobePictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DaemonsPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents KServicesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents PackageUtilitiesPictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents HardDrivePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents GlobePictureBox As System.Windows.Forms.PictureBox
    Friend WithEvents SiteTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PingButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
