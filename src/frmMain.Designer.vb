<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.lblHMUserName = New System.Windows.Forms.Label
        Me.txtHMUserName = New System.Windows.Forms.TextBox
        Me.lblXBLGamertag = New System.Windows.Forms.Label
        Me.txtXBLGamertag = New System.Windows.Forms.TextBox
        Me.grpHMMemberType = New System.Windows.Forms.GroupBox
        Me.optMember = New System.Windows.Forms.RadioButton
        Me.optStaff = New System.Windows.Forms.RadioButton
        Me.optAdmin = New System.Windows.Forms.RadioButton
        Me.grpUserComments = New System.Windows.Forms.GroupBox
        Me.txtComment3 = New System.Windows.Forms.TextBox
        Me.txtComment2 = New System.Windows.Forms.TextBox
        Me.txtComment1 = New System.Windows.Forms.TextBox
        Me.btnGenerateCode = New System.Windows.Forms.Button
        Me.MenuStrip.SuspendLayout()
        Me.grpHMMemberType.SuspendLayout()
        Me.grpUserComments.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(229, 24)
        Me.MenuStrip.TabIndex = 0
        Me.MenuStrip.Text = "MenuStrip"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(35, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'lblHMUserName
        '
        Me.lblHMUserName.AutoSize = True
        Me.lblHMUserName.Location = New System.Drawing.Point(12, 33)
        Me.lblHMUserName.Name = "lblHMUserName"
        Me.lblHMUserName.Size = New System.Drawing.Size(113, 13)
        Me.lblHMUserName.TabIndex = 1
        Me.lblHMUserName.Text = "Torleria User Name:"
        '
        'txtHMUserName
        '
        Me.txtHMUserName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtHMUserName.Location = New System.Drawing.Point(12, 49)
        Me.txtHMUserName.MaxLength = 25
        Me.txtHMUserName.Name = "txtHMUserName"
        Me.txtHMUserName.Size = New System.Drawing.Size(205, 20)
        Me.txtHMUserName.TabIndex = 1
        '
        'lblXBLGamertag
        '
        Me.lblXBLGamertag.AutoSize = True
        Me.lblXBLGamertag.Location = New System.Drawing.Point(12, 81)
        Me.lblXBLGamertag.Name = "lblXBLGamertag"
        Me.lblXBLGamertag.Size = New System.Drawing.Size(109, 13)
        Me.lblXBLGamertag.TabIndex = 3
        Me.lblXBLGamertag.Text = "Xbox LIVE Gamertag:"
        '
        'txtXBLGamertag
        '
        Me.txtXBLGamertag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtXBLGamertag.Location = New System.Drawing.Point(12, 97)
        Me.txtXBLGamertag.MaxLength = 25
        Me.txtXBLGamertag.Name = "txtXBLGamertag"
        Me.txtXBLGamertag.Size = New System.Drawing.Size(205, 20)
        Me.txtXBLGamertag.TabIndex = 2
        '
        'grpHMMemberType
        '
        Me.grpHMMemberType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpHMMemberType.Controls.Add(Me.optMember)
        Me.grpHMMemberType.Controls.Add(Me.optStaff)
        Me.grpHMMemberType.Controls.Add(Me.optAdmin)
        Me.grpHMMemberType.Location = New System.Drawing.Point(12, 123)
        Me.grpHMMemberType.Name = "grpHMMemberType"
        Me.grpHMMemberType.Size = New System.Drawing.Size(205, 45)
        Me.grpHMMemberType.TabIndex = 5
        Me.grpHMMemberType.TabStop = False
        Me.grpHMMemberType.Text = "Torleria Member Type"
        '
        'optMember
        '
        Me.optMember.AutoSize = True
        Me.optMember.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optMember.Location = New System.Drawing.Point(130, 19)
        Me.optMember.Name = "optMember"
        Me.optMember.Size = New System.Drawing.Size(69, 17)
        Me.optMember.TabIndex = 6
        Me.optMember.TabStop = True
        Me.optMember.Text = "Member"
        Me.optMember.UseVisualStyleBackColor = True
        '
        'optStaff
        '
        Me.optStaff.AutoSize = True
        Me.optStaff.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStaff.ForeColor = System.Drawing.Color.Green
        Me.optStaff.Location = New System.Drawing.Point(72, 19)
        Me.optStaff.Name = "optStaff"
        Me.optStaff.Size = New System.Drawing.Size(52, 17)
        Me.optStaff.TabIndex = 5
        Me.optStaff.TabStop = True
        Me.optStaff.Text = "Staff"
        Me.optStaff.UseVisualStyleBackColor = True
        '
        'optAdmin
        '
        Me.optAdmin.AutoSize = True
        Me.optAdmin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optAdmin.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.optAdmin.Location = New System.Drawing.Point(7, 19)
        Me.optAdmin.Name = "optAdmin"
        Me.optAdmin.Size = New System.Drawing.Size(59, 17)
        Me.optAdmin.TabIndex = 3
        Me.optAdmin.TabStop = True
        Me.optAdmin.Text = "Admin"
        Me.optAdmin.UseVisualStyleBackColor = True
        '
        'grpUserComments
        '
        Me.grpUserComments.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpUserComments.Controls.Add(Me.txtComment3)
        Me.grpUserComments.Controls.Add(Me.txtComment2)
        Me.grpUserComments.Controls.Add(Me.txtComment1)
        Me.grpUserComments.Location = New System.Drawing.Point(12, 174)
        Me.grpUserComments.Name = "grpUserComments"
        Me.grpUserComments.Size = New System.Drawing.Size(205, 97)
        Me.grpUserComments.TabIndex = 6
        Me.grpUserComments.TabStop = False
        Me.grpUserComments.Text = "User Comments"
        '
        'txtComment3
        '
        Me.txtComment3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment3.Location = New System.Drawing.Point(6, 71)
        Me.txtComment3.MaxLength = 75
        Me.txtComment3.Name = "txtComment3"
        Me.txtComment3.Size = New System.Drawing.Size(193, 20)
        Me.txtComment3.TabIndex = 9
        '
        'txtComment2
        '
        Me.txtComment2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment2.Location = New System.Drawing.Point(6, 45)
        Me.txtComment2.MaxLength = 75
        Me.txtComment2.Name = "txtComment2"
        Me.txtComment2.Size = New System.Drawing.Size(193, 20)
        Me.txtComment2.TabIndex = 8
        '
        'txtComment1
        '
        Me.txtComment1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txtComment1.Location = New System.Drawing.Point(6, 19)
        Me.txtComment1.MaxLength = 75
        Me.txtComment1.Name = "txtComment1"
        Me.txtComment1.Size = New System.Drawing.Size(193, 20)
        Me.txtComment1.TabIndex = 7
        '
        'btnGenerateCode
        '
        Me.btnGenerateCode.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnGenerateCode.Location = New System.Drawing.Point(12, 277)
        Me.btnGenerateCode.Name = "btnGenerateCode"
        Me.btnGenerateCode.Size = New System.Drawing.Size(205, 23)
        Me.btnGenerateCode.TabIndex = 10
        Me.btnGenerateCode.Text = "Generate Code"
        Me.btnGenerateCode.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(229, 310)
        Me.Controls.Add(Me.btnGenerateCode)
        Me.Controls.Add(Me.grpUserComments)
        Me.Controls.Add(Me.grpHMMemberType)
        Me.Controls.Add(Me.txtXBLGamertag)
        Me.Controls.Add(Me.lblXBLGamertag)
        Me.Controls.Add(Me.txtHMUserName)
        Me.Controls.Add(Me.lblHMUserName)
        Me.Controls.Add(Me.MenuStrip)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.Text = "Gamertag Database Tool"
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.grpHMMemberType.ResumeLayout(False)
        Me.grpHMMemberType.PerformLayout()
        Me.grpUserComments.ResumeLayout(False)
        Me.grpUserComments.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblHMUserName As System.Windows.Forms.Label
    Friend WithEvents txtHMUserName As System.Windows.Forms.TextBox
    Friend WithEvents lblXBLGamertag As System.Windows.Forms.Label
    Friend WithEvents txtXBLGamertag As System.Windows.Forms.TextBox
    Friend WithEvents grpHMMemberType As System.Windows.Forms.GroupBox
    Friend WithEvents optMember As System.Windows.Forms.RadioButton
    Friend WithEvents optStaff As System.Windows.Forms.RadioButton
    Friend WithEvents optAdmin As System.Windows.Forms.RadioButton
    Friend WithEvents grpUserComments As System.Windows.Forms.GroupBox
    Friend WithEvents txtComment1 As System.Windows.Forms.TextBox
    Friend WithEvents txtComment3 As System.Windows.Forms.TextBox
    Friend WithEvents txtComment2 As System.Windows.Forms.TextBox
    Friend WithEvents btnGenerateCode As System.Windows.Forms.Button
End Class
