<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MAIN
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MAIN))
        Me.Title = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Description = New System.Windows.Forms.TextBox()
        Me.Package_Process = New System.Windows.Forms.ProgressBar()
        Me.Logo = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.REQ_WINVersion = New System.Windows.Forms.Label()
        Me.REQ_WINVersion_Icon = New System.Windows.Forms.PictureBox()
        Me.REQ_Memory_Icon = New System.Windows.Forms.PictureBox()
        Me.REQ_Memory = New System.Windows.Forms.Label()
        Me.ActionButton_Do = New System.Windows.Forms.Button()
        Me.Prompt_Text = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REQ_WINVersion_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.REQ_Memory_Icon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Title
        '
        Me.Title.AccessibleDescription = "Title"
        Me.Title.AccessibleName = "Title"
        Me.Title.AutoSize = True
        Me.Title.Font = New System.Drawing.Font("Rockwell", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Title.Location = New System.Drawing.Point(12, 155)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(204, 39)
        Me.Title.TabIndex = 2
        Me.Title.Text = "Rendaren.HotFix "
        '
        'Version
        '
        Me.Version.AccessibleDescription = "Version"
        Me.Version.AccessibleName = "Version"
        Me.Version.AutoSize = True
        Me.Version.BackColor = System.Drawing.Color.Transparent
        Me.Version.Enabled = False
        Me.Version.Font = New System.Drawing.Font("Segoe Script", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Version.Location = New System.Drawing.Point(537, 434)
        Me.Version.Name = "Version"
        Me.Version.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Version.Size = New System.Drawing.Size(266, 20)
        Me.Version.TabIndex = 3
        Me.Version.Text = "Rendaren.HotFix Version 1.00_10182018"
        '
        'Description
        '
        Me.Description.AccessibleDescription = "Description"
        Me.Description.AccessibleName = "Description"
        Me.Description.BackColor = System.Drawing.SystemColors.Control
        Me.Description.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Description.Cursor = System.Windows.Forms.Cursors.Default
        Me.Description.Enabled = False
        Me.Description.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Description.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Description.Location = New System.Drawing.Point(19, 223)
        Me.Description.Multiline = True
        Me.Description.Name = "Description"
        Me.Description.Size = New System.Drawing.Size(405, 224)
        Me.Description.TabIndex = 4
        Me.Description.Text = resources.GetString("Description.Text")
        '
        'Package_Process
        '
        Me.Package_Process.AccessibleDescription = "Package_Process"
        Me.Package_Process.AccessibleName = "Package_Process"
        Me.Package_Process.Location = New System.Drawing.Point(430, 408)
        Me.Package_Process.Name = "Package_Process"
        Me.Package_Process.Size = New System.Drawing.Size(204, 23)
        Me.Package_Process.Step = 1
        Me.Package_Process.TabIndex = 6
        Me.Package_Process.Value = 10
        '
        'Logo
        '
        Me.Logo.AccessibleDescription = "Logo"
        Me.Logo.AccessibleName = "Logo"
        Me.Logo.BackColor = System.Drawing.Color.Transparent
        Me.Logo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Logo.Image = My.Resources.Resources.WideLogo
        Me.Logo.Location = New System.Drawing.Point(33, 12)
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New System.Drawing.Size(724, 140)
        Me.Logo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Logo.TabIndex = 0
        Me.Logo.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.package
        Me.PictureBox2.Location = New System.Drawing.Point(641, 285)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(156, 148)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 5
        Me.PictureBox2.TabStop = False
        '
        'REQ_WINVersion
        '
        Me.REQ_WINVersion.AccessibleDescription = "REQ_WINVersion"
        Me.REQ_WINVersion.AccessibleName = "REQ_WINVersion"
        Me.REQ_WINVersion.AutoSize = True
        Me.REQ_WINVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.REQ_WINVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REQ_WINVersion.Location = New System.Drawing.Point(500, 179)
        Me.REQ_WINVersion.Name = "REQ_WINVersion"
        Me.REQ_WINVersion.Size = New System.Drawing.Size(224, 20)
        Me.REQ_WINVersion.TabIndex = 8
        Me.REQ_WINVersion.Text = "Windows Version Required"
        '
        'REQ_WINVersion_Icon
        '
        Me.REQ_WINVersion_Icon.AccessibleDescription = "REQ_WINVersion_Icon"
        Me.REQ_WINVersion_Icon.AccessibleName = "REQ_WINVersion_Icon"
        Me.REQ_WINVersion_Icon.Image = My.Resources.Resources.NoEnter
        Me.REQ_WINVersion_Icon.Location = New System.Drawing.Point(463, 173)
        Me.REQ_WINVersion_Icon.Name = "REQ_WINVersion_Icon"
        Me.REQ_WINVersion_Icon.Size = New System.Drawing.Size(31, 30)
        Me.REQ_WINVersion_Icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.REQ_WINVersion_Icon.TabIndex = 9
        Me.REQ_WINVersion_Icon.TabStop = False
        '
        'REQ_Memory_Icon
        '
        Me.REQ_Memory_Icon.AccessibleDescription = "REQ_Memory_Icon"
        Me.REQ_Memory_Icon.AccessibleName = "REQ_Memory_Icon"
        Me.REQ_Memory_Icon.Image = My.Resources.Resources.NoEnter
        Me.REQ_Memory_Icon.Location = New System.Drawing.Point(463, 209)
        Me.REQ_Memory_Icon.Name = "REQ_Memory_Icon"
        Me.REQ_Memory_Icon.Size = New System.Drawing.Size(31, 30)
        Me.REQ_Memory_Icon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.REQ_Memory_Icon.TabIndex = 10
        Me.REQ_Memory_Icon.TabStop = False
        '
        'REQ_Memory
        '
        Me.REQ_Memory.AccessibleDescription = "REQ_Memory"
        Me.REQ_Memory.AccessibleName = "REQ_Memory"
        Me.REQ_Memory.AutoSize = True
        Me.REQ_Memory.Cursor = System.Windows.Forms.Cursors.Default
        Me.REQ_Memory.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.REQ_Memory.Location = New System.Drawing.Point(500, 213)
        Me.REQ_Memory.Name = "REQ_Memory"
        Me.REQ_Memory.Size = New System.Drawing.Size(149, 20)
        Me.REQ_Memory.TabIndex = 11
        Me.REQ_Memory.Text = "Memory Required"
        '
        'ActionButton_Do
        '
        Me.ActionButton_Do.AccessibleDescription = "ActionButton_Do"
        Me.ActionButton_Do.AccessibleName = "ActionButton_Do"
        Me.ActionButton_Do.BackColor = System.Drawing.SystemColors.Control
        Me.ActionButton_Do.BackgroundImage = My.Resources.Resources.blue_square_button
        Me.ActionButton_Do.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ActionButton_Do.Enabled = False
        Me.ActionButton_Do.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ActionButton_Do.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActionButton_Do.ForeColor = System.Drawing.Color.Black
        Me.ActionButton_Do.Location = New System.Drawing.Point(463, 349)
        Me.ActionButton_Do.Name = "ActionButton_Do"
        Me.ActionButton_Do.Size = New System.Drawing.Size(145, 52)
        Me.ActionButton_Do.TabIndex = 12
        Me.ActionButton_Do.Text = "Loading..."
        Me.ActionButton_Do.UseVisualStyleBackColor = False
        '
        'Prompt_Text
        '
        Me.Prompt_Text.AccessibleDescription = "Prompt_Text"
        Me.Prompt_Text.AccessibleName = "Prompt_Text"
        Me.Prompt_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Prompt_Text.Location = New System.Drawing.Point(430, 285)
        Me.Prompt_Text.Name = "Prompt_Text"
        Me.Prompt_Text.Size = New System.Drawing.Size(205, 54)
        Me.Prompt_Text.TabIndex = 13
        Me.Prompt_Text.Text = "Prompt ..."
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = "Title"
        Me.Label1.AccessibleName = "Title"
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Rockwell Condensed", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(93, 186)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(335, 25)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Outlook 2013/2016 Full Contact Editor"
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = "REQ_Memory"
        Me.Label2.AccessibleName = "REQ_Memory"
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(500, 249)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(146, 20)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Reboot Requried"
        '
        'PictureBox1
        '
        Me.PictureBox1.AccessibleDescription = "REQ_Memory_Icon"
        Me.PictureBox1.AccessibleName = "REQ_Memory_Icon"
        Me.PictureBox1.Image = My.Resources.Resources.Checkmark
        Me.PictureBox1.Location = New System.Drawing.Point(463, 245)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(31, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'MAIN
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnableAllowFocusChange
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(800, 450)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Prompt_Text)
        Me.Controls.Add(Me.ActionButton_Do)
        Me.Controls.Add(Me.REQ_Memory)
        Me.Controls.Add(Me.REQ_Memory_Icon)
        Me.Controls.Add(Me.REQ_WINVersion_Icon)
        Me.Controls.Add(Me.REQ_WINVersion)
        Me.Controls.Add(Me.Package_Process)
        Me.Controls.Add(Me.Description)
        Me.Controls.Add(Me.Version)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.Logo)
        Me.Controls.Add(Me.PictureBox2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.HelpButton = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MAIN"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Rendaren.HotFix"
        Me.TransparencyKey = System.Drawing.Color.Transparent
        CType(Me.Logo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REQ_WINVersion_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.REQ_Memory_Icon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Logo As PictureBox
    Friend WithEvents Title As Label
    Friend WithEvents Version As Label
    Friend WithEvents Description As TextBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Package_Process As ProgressBar
    Friend WithEvents REQ_WINVersion As Label
    Friend WithEvents REQ_WINVersion_Icon As PictureBox
    Friend WithEvents REQ_Memory_Icon As PictureBox
    Friend WithEvents REQ_Memory As Label
    Friend WithEvents ActionButton_Do As Button
    Friend WithEvents Prompt_Text As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents PictureBox1 As PictureBox
End Class
