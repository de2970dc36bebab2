<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class OpenWebsite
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(OpenWebsite))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtWebpageAddress = New System.Windows.Forms.TextBox()
        Me.btnNavigate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(373, 18)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Please type internet address to open a webpage:"
        '
        'txtWebpageAddress
        '
        Me.txtWebpageAddress.Location = New System.Drawing.Point(15, 55)
        Me.txtWebpageAddress.Name = "txtWebpageAddress"
        Me.txtWebpageAddress.Size = New System.Drawing.Size(451, 20)
        Me.txtWebpageAddress.TabIndex = 1
        '
        'btnNavigate
        '
        Me.btnNavigate.Location = New System.Drawing.Point(352, 106)
        Me.btnNavigate.Name = "btnNavigate"
        Me.btnNavigate.Size = New System.Drawing.Size(124, 32)
        Me.btnNavigate.TabIndex = 2
        Me.btnNavigate.Text = "Navigate"
        Me.btnNavigate.UseVisualStyleBackColor = True
        '
        'OpenWebsite
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(487, 148)
        Me.Controls.Add(Me.btnNavigate)
        Me.Controls.Add(Me.txtWebpageAddress)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "OpenWebsite"
        Me.ShowInTaskbar = False
        Me.Text = "OpenWebsite"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtWebpageAddress As System.Windows.Forms.TextBox
    Friend WithEvents btnNavigate As System.Windows.Forms.Button
End Class
