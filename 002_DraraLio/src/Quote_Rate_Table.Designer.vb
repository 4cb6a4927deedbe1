<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Quote_Rate_Table
    Inherits DevExpress.XtraEditors.XtraForm

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Quote_Super_Grid1 As Quote_Super_Grid

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Quote_Rate_Table))
        Me.Quote_Super_Grid1 = New Quote_Super_Grid
        Me.SuspendLayout()
        '
        'Quote_Super_Grid1
        '
        Me.Quote_Super_Grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Quote_Super_Grid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Quote_Super_Grid1.Location = New System.Drawing.Point(0, 0)
        Me.Quote_Super_Grid1.Name = "Quote_Super_Grid1"
        Me.Quote_Super_Grid1.Size = New System.Drawing.Size(808, 414)
        Me.Quote_Super_Grid1.TabIndex = 0
        '
        'Quote_Rate_Table
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 14)
        Me.ClientSize = New System.Drawing.Size(808, 414)
        Me.Controls.Add(Me.Quote_Super_Grid1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Quote_Rate_Table"
        Me.Text = "Rate Table"
        Me.ResumeLayout(False)

    End Sub
End Class
