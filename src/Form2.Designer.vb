<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.DatabaseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TROFIDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InstructionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutTROFIDAToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SystemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LogOffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtdisplay = New System.Windows.Forms.TextBox
        Me.txtdisplay1 = New System.Windows.Forms.TextBox
        Me.btnforestdata = New System.Windows.Forms.Button
        Me.btnabout = New System.Windows.Forms.Button
        Me.btninstructions = New System.Windows.Forms.Button
        Me.btnexit = New System.Windows.Forms.Button
        Me.pic = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DatabaseToolStripMenuItem, Me.TROFIDAToolStripMenuItem, Me.SystemToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(888, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'DatabaseToolStripMenuItem
        '
        Me.DatabaseToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.DatabaseToolStripMenuItem.Name = "DatabaseToolStripMenuItem"
        Me.DatabaseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DatabaseToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.DatabaseToolStripMenuItem.Text = "&Database"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.OpenToolStripMenuItem.Text = "&Forest Data"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(143, 22)
        Me.ExitToolStripMenuItem.Text = "E&xit"
        '
        'TROFIDAToolStripMenuItem
        '
        Me.TROFIDAToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.InstructionsToolStripMenuItem, Me.AboutTROFIDAToolStripMenuItem})
        Me.TROFIDAToolStripMenuItem.Name = "TROFIDAToolStripMenuItem"
        Me.TROFIDAToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.TROFIDAToolStripMenuItem.Size = New System.Drawing.Size(64, 20)
        Me.TROFIDAToolStripMenuItem.Text = "&TROFIDA"
        '
        'InstructionsToolStripMenuItem
        '
        Me.InstructionsToolStripMenuItem.Name = "InstructionsToolStripMenuItem"
        Me.InstructionsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.InstructionsToolStripMenuItem.Text = "&Instructions"
        '
        'AboutTROFIDAToolStripMenuItem
        '
        Me.AboutTROFIDAToolStripMenuItem.Name = "AboutTROFIDAToolStripMenuItem"
        Me.AboutTROFIDAToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AboutTROFIDAToolStripMenuItem.Text = "&About TROFIDA"
        '
        'SystemToolStripMenuItem
        '
        Me.SystemToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogOffToolStripMenuItem})
        Me.SystemToolStripMenuItem.Name = "SystemToolStripMenuItem"
        Me.SystemToolStripMenuItem.Size = New System.Drawing.Size(54, 20)
        Me.SystemToolStripMenuItem.Text = "&System"
        '
        'LogOffToolStripMenuItem
        '
        Me.LogOffToolStripMenuItem.Name = "LogOffToolStripMenuItem"
        Me.LogOffToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.LogOffToolStripMenuItem.Text = "Log Off"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(0, 13)
        Me.Label1.TabIndex = 1
        '
        'txtdisplay
        '
        Me.txtdisplay.Enabled = False
        Me.txtdisplay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisplay.Location = New System.Drawing.Point(9, 63)
        Me.txtdisplay.Multiline = True
        Me.txtdisplay.Name = "txtdisplay"
        Me.txtdisplay.ReadOnly = True
        Me.txtdisplay.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdisplay.Size = New System.Drawing.Size(673, 395)
        Me.txtdisplay.TabIndex = 2
        Me.txtdisplay.Text = "My.Resources.about"
        Me.txtdisplay.Visible = False
        '
        'txtdisplay1
        '
        Me.txtdisplay1.Enabled = False
        Me.txtdisplay1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtdisplay1.Location = New System.Drawing.Point(9, 62)
        Me.txtdisplay1.Multiline = True
        Me.txtdisplay1.Name = "txtdisplay1"
        Me.txtdisplay1.ReadOnly = True
        Me.txtdisplay1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtdisplay1.Size = New System.Drawing.Size(673, 395)
        Me.txtdisplay1.TabIndex = 3
        Me.txtdisplay1.Text = resources.GetString("txtdisplay1.Text")
        Me.txtdisplay1.Visible = False
        '
        'btnforestdata
        '
        Me.btnforestdata.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnforestdata.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnforestdata.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnforestdata.Location = New System.Drawing.Point(703, 68)
        Me.btnforestdata.Name = "btnforestdata"
        Me.btnforestdata.Size = New System.Drawing.Size(135, 61)
        Me.btnforestdata.TabIndex = 4
        Me.btnforestdata.Text = "FOREST DATA"
        Me.btnforestdata.UseVisualStyleBackColor = True
        '
        'btnabout
        '
        Me.btnabout.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnabout.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnabout.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnabout.Location = New System.Drawing.Point(703, 153)
        Me.btnabout.Name = "btnabout"
        Me.btnabout.Size = New System.Drawing.Size(135, 62)
        Me.btnabout.TabIndex = 5
        Me.btnabout.Text = "ABOUT TROFIDA"
        Me.btnabout.UseVisualStyleBackColor = True
        '
        'btninstructions
        '
        Me.btninstructions.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btninstructions.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btninstructions.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btninstructions.Location = New System.Drawing.Point(703, 238)
        Me.btninstructions.Name = "btninstructions"
        Me.btninstructions.Size = New System.Drawing.Size(135, 64)
        Me.btninstructions.TabIndex = 6
        Me.btninstructions.Text = "INSTRUCTIONS"
        Me.btninstructions.UseVisualStyleBackColor = True
        '
        'btnexit
        '
        Me.btnexit.FlatAppearance.BorderColor = System.Drawing.Color.Green
        Me.btnexit.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.btnexit.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnexit.Location = New System.Drawing.Point(736, 410)
        Me.btnexit.Name = "btnexit"
        Me.btnexit.Size = New System.Drawing.Size(69, 29)
        Me.btnexit.TabIndex = 7
        Me.btnexit.Text = "EXIT"
        Me.btnexit.UseVisualStyleBackColor = True
        '
        'pic
        '
        Me.pic.Image = CType(resources.GetObject("pic.Image"), System.Drawing.Image)
        Me.pic.Location = New System.Drawing.Point(142, 78)
        Me.pic.Name = "pic"
        Me.pic.Size = New System.Drawing.Size(371, 349)
        Me.pic.TabIndex = 8
        Me.pic.TabStop = False
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(888, 474)
        Me.Controls.Add(Me.pic)
        Me.Controls.Add(Me.btnexit)
        Me.Controls.Add(Me.btninstructions)
        Me.Controls.Add(Me.btnabout)
        Me.Controls.Add(Me.btnforestdata)
        Me.Controls.Add(Me.txtdisplay1)
        Me.Controls.Add(Me.txtdisplay)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "TROFIDA"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.pic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents DatabaseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TROFIDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SystemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents InstructionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents AboutTROFIDAToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogOffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtdisplay As System.Windows.Forms.TextBox
    Friend WithEvents txtdisplay1 As System.Windows.Forms.TextBox
    Friend WithEvents btnforestdata As System.Windows.Forms.Button
    Friend WithEvents btnabout As System.Windows.Forms.Button
    Friend WithEvents btninstructions As System.Windows.Forms.Button
    Friend WithEvents btnexit As System.Windows.Forms.Button
    Friend WithEvents pic As System.Windows.Forms.PictureBox
End Class
