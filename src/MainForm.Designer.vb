<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ProgBarStatus = New System.Windows.Forms.ProgressBar
        Me.LblStatus = New System.Windows.Forms.Label
        Me.TimerProgress = New System.Windows.Forms.Timer(Me.components)
        Me.TimerCloseAppl = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'ProgBarStatus
        '
        Me.ProgBarStatus.Location = New System.Drawing.Point(12, 12)
        Me.ProgBarStatus.Name = "ProgBarStatus"
        Me.ProgBarStatus.Size = New System.Drawing.Size(268, 51)
        Me.ProgBarStatus.TabIndex = 0
        '
        'LblStatus
        '
        Me.LblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStatus.Location = New System.Drawing.Point(12, 72)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(268, 24)
        Me.LblStatus.TabIndex = 1
        '
        'TimerCloseAppl
        '
        Me.TimerCloseAppl.Interval = 1000
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 105)
        Me.Controls.Add(Me.LblStatus)
        Me.Controls.Add(Me.ProgBarStatus)
        Me.Name = "MainForm"
        Me.Text = "Sample Application"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ProgBarStatus As System.Windows.Forms.ProgressBar
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents TimerProgress As System.Windows.Forms.Timer
    Friend WithEvents TimerCloseAppl As System.Windows.Forms.Timer

End Class
