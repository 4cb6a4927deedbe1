<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Progress_Bar_Save
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ReportPicture As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents statuslabel As System.Windows.Forms.Label
    Friend WithEvents titlelabel As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Timers.Timer
    Friend WithEvents SaveProgressBar As DevExpress.XtraEditors.ProgressBarControl

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Quote_Progress_Bar_Save))
        Me.SaveProgressBar = New DevExpress.XtraEditors.ProgressBarControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.statuslabel = New System.Windows.Forms.Label
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl
        Me.ReportPicture = New DevExpress.XtraEditors.PictureEdit
        Me.titlelabel = New System.Windows.Forms.Label
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl
        Me.Timer1 = New System.Timers.Timer
        CType(Me.SaveProgressBar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.ReportPicture.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SaveProgressBar
        '
        Me.SaveProgressBar.Location = New System.Drawing.Point(16, 128)
        Me.SaveProgressBar.Name = "SaveProgressBar"
        Me.SaveProgressBar.Properties.EndColor = System.Drawing.Color.DarkOrange
        Me.SaveProgressBar.Properties.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SaveProgressBar.Properties.LookAndFeel.UseDefaultLookAndFeel = False
        Me.SaveProgressBar.Properties.Maximum = 75
        Me.SaveProgressBar.Properties.StartColor = System.Drawing.Color.Orange
        Me.SaveProgressBar.Size = New System.Drawing.Size(312, 20)
        Me.SaveProgressBar.TabIndex = 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.SimpleButton1.Enabled = False
        Me.SimpleButton1.Location = New System.Drawing.Point(128, 160)
        Me.SimpleButton1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(80, 24)
        Me.SimpleButton1.TabIndex = 1
        Me.SimpleButton1.Text = "Cancel"
        '
        'statuslabel
        '
        Me.statuslabel.BackColor = System.Drawing.Color.Transparent
        Me.statuslabel.Font = New System.Drawing.Font("Tahoma", 18.0!)
        Me.statuslabel.ForeColor = System.Drawing.Color.White
        Me.statuslabel.Location = New System.Drawing.Point(16, 88)
        Me.statuslabel.Name = "statuslabel"
        Me.statuslabel.Size = New System.Drawing.Size(312, 30)
        Me.statuslabel.TabIndex = 2
        Me.statuslabel.Text = "Please wait..."
        Me.statuslabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl3
        '
        Me.PanelControl3.Appearance.BackColor = System.Drawing.Color.White
        Me.PanelControl3.Appearance.BorderColor = System.Drawing.Color.FromArgb(2, 55, 154)
        Me.PanelControl3.Appearance.Options.UseBackColor = True
        Me.PanelControl3.Appearance.Options.UseBorderColor = True
        Me.PanelControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.PanelControl3.Controls.Add(Me.ReportPicture)
        Me.PanelControl3.Controls.Add(Me.titlelabel)
        Me.PanelControl3.Location = New System.Drawing.Point(8, 8)
        Me.PanelControl3.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(328, 64)
        Me.PanelControl3.TabIndex = 22
        Me.PanelControl3.Text = "PanelControl3"
        '
        'ReportPicture
        '
        Me.ReportPicture.EditValue = resources.GetObject("ReportPicture.EditValue")
        Me.ReportPicture.Location = New System.Drawing.Point(8, 8)
        Me.ReportPicture.Name = "ReportPicture"
        Me.ReportPicture.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ReportPicture.Size = New System.Drawing.Size(48, 48)
        Me.ReportPicture.TabIndex = 19
        '
        'titlelabel
        '
        Me.titlelabel.Font = New System.Drawing.Font("Tahoma", 20.0!, System.Drawing.FontStyle.Bold)
        Me.titlelabel.ForeColor = System.Drawing.Color.MidnightBlue
        Me.titlelabel.Location = New System.Drawing.Point(64, 8)
        Me.titlelabel.Name = "titlelabel"
        Me.titlelabel.Size = New System.Drawing.Size(216, 48)
        Me.titlelabel.TabIndex = 21
        Me.titlelabel.Text = "Saving..."
        Me.titlelabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PanelControl1
        '
        Me.PanelControl1.Appearance.BackColor = System.Drawing.Color.FromArgb(60, 151, 220)
        Me.PanelControl1.Appearance.BackColor2 = System.Drawing.Color.FromArgb(2, 55, 154)
        Me.PanelControl1.Appearance.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal
        Me.PanelControl1.Appearance.Options.UseBackColor = True
        Me.PanelControl1.Controls.Add(Me.SaveProgressBar)
        Me.PanelControl1.Controls.Add(Me.SimpleButton1)
        Me.PanelControl1.Controls.Add(Me.PanelControl3)
        Me.PanelControl1.Controls.Add(Me.statuslabel)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.LookAndFeel.Style = DevExpress.LookAndFeel.LookAndFeelStyle.Flat
        Me.PanelControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(344, 198)
        Me.PanelControl1.TabIndex = 23
        Me.PanelControl1.Text = "PanelControl1"
        '
        'Timer1
        '
        Me.Timer1.SynchronizingObject = Me
        '
        'Quote_Progress_Bar_Save
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.CancelButton = Me.SimpleButton1
        Me.ClientSize = New System.Drawing.Size(344, 198)
        Me.Controls.Add(Me.PanelControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Quote_Progress_Bar_Save"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "United of Norvinia Assured Quote"
        Me.TopMost = True
        CType(Me.SaveProgressBar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        CType(Me.ReportPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.Timer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
