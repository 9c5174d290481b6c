<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProgressForm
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
        Me.pb = New System.Windows.Forms.ProgressBar()
        Me.btn_stop = New System.Windows.Forms.Button()
        Me.lblProcessStatus = New System.Windows.Forms.Label()
        Me.panelprogress = New System.Windows.Forms.Panel()
        Me.panelprogress.SuspendLayout()
        Me.SuspendLayout()
        '
        'pb
        '
        Me.pb.Location = New System.Drawing.Point(12, 46)
        Me.pb.Name = Global.Resources.StringTable.GetText278()
        Me.pb.Size = New System.Drawing.Size(308, 23)
        Me.pb.TabIndex = 0
        '
        'btn_stop
        '
        Me.btn_stop.Location = New System.Drawing.Point(326, 46)
        Me.btn_stop.Name = Global.Resources.StringTable.GetText515()
        Me.btn_stop.Size = New System.Drawing.Size(85, 23)
        Me.btn_stop.TabIndex = 1
        Me.btn_stop.Text = Global.Resources.StringTable.GetText277()
        Me.btn_stop.UseVisualStyleBackColor = True
        '
        'lblProcessStatus
        '
        Me.lblProcessStatus.Location = New System.Drawing.Point(12, 6)
        Me.lblProcessStatus.Name = Global.Resources.StringTable.GetText275()
        Me.lblProcessStatus.Size = New System.Drawing.Size(399, 34)
        Me.lblProcessStatus.TabIndex = 2
        Me.lblProcessStatus.Text = Global.Resources.StringTable.GetText26()
        '
        'panelprogress
        '
        Me.panelprogress.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelprogress.Controls.Add(Me.lblProcessStatus)
        Me.panelprogress.Controls.Add(Me.btn_stop)
        Me.panelprogress.Controls.Add(Me.pb)
        Me.panelprogress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.panelprogress.Location = New System.Drawing.Point(0, 0)
        Me.panelprogress.Name = Global.Resources.StringTable.GetText516()
        Me.panelprogress.Size = New System.Drawing.Size(423, 81)
        Me.panelprogress.TabIndex = 3
        '
        'ProgressForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(423, 81)
        Me.Controls.Add(Me.panelprogress)
        Me.Font = New System.Drawing.Font(Global.Resources.StringTable.GetText180(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = Global.Resources.StringTable.GetText517()
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.WindowsDefaultLocation
        Me.Text = Global.Resources.StringTable.GetText518()
        Me.TopMost = True
        Me.panelprogress.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pb As System.Windows.Forms.ProgressBar
    Friend WithEvents btn_stop As System.Windows.Forms.Button
    Friend WithEvents lblProcessStatus As System.Windows.Forms.Label
    Friend WithEvents panelprogress As System.Windows.Forms.Panel
End Class
