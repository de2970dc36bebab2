<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HistoryTools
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(HistoryTools))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.chkDeleteHistory = New System.Windows.Forms.CheckBox()
        Me.btnHistoryNow = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(276, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Delete Browsing History on exit or now."
        '
        'chkDeleteHistory
        '
        Me.chkDeleteHistory.AutoSize = True
        Me.chkDeleteHistory.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkDeleteHistory.Location = New System.Drawing.Point(15, 92)
        Me.chkDeleteHistory.Name = "chkDeleteHistory"
        Me.chkDeleteHistory.Size = New System.Drawing.Size(148, 17)
        Me.chkDeleteHistory.TabIndex = 1
        Me.chkDeleteHistory.Text = "Delete History on exit"
        Me.chkDeleteHistory.UseVisualStyleBackColor = True
        '
        'btnHistoryNow
        '
        Me.btnHistoryNow.Location = New System.Drawing.Point(244, 84)
        Me.btnHistoryNow.Name = "btnHistoryNow"
        Me.btnHistoryNow.Size = New System.Drawing.Size(141, 30)
        Me.btnHistoryNow.TabIndex = 2
        Me.btnHistoryNow.Text = "Delete  Now"
        Me.btnHistoryNow.UseVisualStyleBackColor = True
        '
        'HistoryTools
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(434, 121)
        Me.Controls.Add(Me.btnHistoryNow)
        Me.Controls.Add(Me.chkDeleteHistory)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "HistoryTools"
        Me.ShowInTaskbar = False
        Me.Text = "HistoryTools"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkDeleteHistory As System.Windows.Forms.CheckBox
    Friend WithEvents btnHistoryNow As System.Windows.Forms.Button
End Class
