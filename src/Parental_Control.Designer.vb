<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parental_Control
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parental_Control))
        Me.lblParentalCont = New System.Windows.Forms.Label()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtWebsiteToBlock = New System.Windows.Forms.TextBox()
        Me.BtnAddSite = New System.Windows.Forms.Button()
        Me.btnRemoveSite = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtBlockKeywords = New System.Windows.Forms.TextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.BtnAddKeyword = New System.Windows.Forms.Button()
        Me.btnPassword = New System.Windows.Forms.Button()
        Me.chkActive = New System.Windows.Forms.CheckBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'lblParentalCont
        '
        Me.lblParentalCont.AutoSize = True
        Me.lblParentalCont.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblParentalCont.Location = New System.Drawing.Point(12, 27)
        Me.lblParentalCont.Name = "lblParentalCont"
        Me.lblParentalCont.Size = New System.Drawing.Size(51, 15)
        Me.lblParentalCont.TabIndex = 0
        Me.lblParentalCont.Text = "Label1"
        '
        'ListBox3
        '
        Me.ListBox3.FormattingEnabled = True
        Me.ListBox3.Location = New System.Drawing.Point(12, 101)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.ScrollAlwaysVisible = True
        Me.ListBox3.Size = New System.Drawing.Size(407, 121)
        Me.ListBox3.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 15)
        Me.Label2.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 65)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Label1"
        '
        'txtWebsiteToBlock
        '
        Me.txtWebsiteToBlock.Location = New System.Drawing.Point(216, 75)
        Me.txtWebsiteToBlock.Name = "txtWebsiteToBlock"
        Me.txtWebsiteToBlock.Size = New System.Drawing.Size(286, 20)
        Me.txtWebsiteToBlock.TabIndex = 4
        '
        'BtnAddSite
        '
        Me.BtnAddSite.Location = New System.Drawing.Point(442, 117)
        Me.BtnAddSite.Name = "BtnAddSite"
        Me.BtnAddSite.Size = New System.Drawing.Size(226, 26)
        Me.BtnAddSite.TabIndex = 5
        Me.BtnAddSite.Text = "Add website to blacklist"
        Me.BtnAddSite.UseVisualStyleBackColor = True
        '
        'btnRemoveSite
        '
        Me.btnRemoveSite.Location = New System.Drawing.Point(442, 169)
        Me.btnRemoveSite.Name = "btnRemoveSite"
        Me.btnRemoveSite.Size = New System.Drawing.Size(226, 26)
        Me.btnRemoveSite.TabIndex = 6
        Me.btnRemoveSite.Text = "Remove selected site from blacklist"
        Me.btnRemoveSite.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 265)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(51, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Label1"
        '
        'txtBlockKeywords
        '
        Me.txtBlockKeywords.Location = New System.Drawing.Point(232, 269)
        Me.txtBlockKeywords.Name = "txtBlockKeywords"
        Me.txtBlockKeywords.Size = New System.Drawing.Size(286, 20)
        Me.txtBlockKeywords.TabIndex = 8
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(12, 300)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.ScrollAlwaysVisible = True
        Me.ListBox1.Size = New System.Drawing.Size(407, 121)
        Me.ListBox1.TabIndex = 9
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(442, 359)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(226, 26)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "Remove selected keyword from blacklist"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'BtnAddKeyword
        '
        Me.BtnAddKeyword.Location = New System.Drawing.Point(442, 307)
        Me.BtnAddKeyword.Name = "BtnAddKeyword"
        Me.BtnAddKeyword.Size = New System.Drawing.Size(226, 26)
        Me.BtnAddKeyword.TabIndex = 10
        Me.BtnAddKeyword.Text = "Add keyword to blacklist"
        Me.BtnAddKeyword.UseVisualStyleBackColor = True
        '
        'btnPassword
        '
        Me.btnPassword.Location = New System.Drawing.Point(183, 435)
        Me.btnPassword.Name = "btnPassword"
        Me.btnPassword.Size = New System.Drawing.Size(158, 34)
        Me.btnPassword.TabIndex = 12
        Me.btnPassword.Text = "Change Password"
        Me.btnPassword.UseVisualStyleBackColor = True
        '
        'chkActive
        '
        Me.chkActive.AutoSize = True
        Me.chkActive.Location = New System.Drawing.Point(25, 445)
        Me.chkActive.Name = "chkActive"
        Me.chkActive.Size = New System.Drawing.Size(134, 17)
        Me.chkActive.TabIndex = 13
        Me.chkActive.Text = "Parental Control Active"
        Me.chkActive.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(508, 448)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.ReadOnly = True
        Me.txtPassword.Size = New System.Drawing.Size(162, 20)
        Me.txtPassword.TabIndex = 14
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(386, 449)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(116, 16)
        Me.Label1.TabIndex = 15
        Me.Label1.Text = "Your Password:"
        '
        'Parental_Control
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(694, 481)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPassword)
        Me.Controls.Add(Me.chkActive)
        Me.Controls.Add(Me.btnPassword)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.BtnAddKeyword)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.txtBlockKeywords)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnRemoveSite)
        Me.Controls.Add(Me.BtnAddSite)
        Me.Controls.Add(Me.txtWebsiteToBlock)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ListBox3)
        Me.Controls.Add(Me.lblParentalCont)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Parental_Control"
        Me.ShowInTaskbar = False
        Me.Text = "Parental_Control"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblParentalCont As System.Windows.Forms.Label
    Friend WithEvents ListBox3 As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtWebsiteToBlock As System.Windows.Forms.TextBox
    Friend WithEvents BtnAddSite As System.Windows.Forms.Button
    Friend WithEvents btnRemoveSite As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtBlockKeywords As System.Windows.Forms.TextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents BtnAddKeyword As System.Windows.Forms.Button
    Friend WithEvents btnPassword As System.Windows.Forms.Button
    Friend WithEvents chkActive As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
