<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.BSInput = New System.Windows.Forms.Button
        Me.SInput = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.BSOutput = New System.Windows.Forms.Button
        Me.SOutput = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Shield = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.SPass = New System.Windows.Forms.TextBox
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.Label6 = New System.Windows.Forms.Label
        Me.UPass = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.BUInput = New System.Windows.Forms.Button
        Me.UnShield = New System.Windows.Forms.Button
        Me.UInput = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.BUOutput = New System.Windows.Forms.Button
        Me.UOutput = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Open = New System.Windows.Forms.OpenFileDialog
        Me.Folder = New System.Windows.Forms.FolderBrowserDialog
        Me.BG1 = New System.ComponentModel.BackgroundWorker
        Me.BG2 = New System.ComponentModel.BackgroundWorker
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label7 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BSInput
        '
        Me.BSInput.Location = New System.Drawing.Point(318, 11)
        Me.BSInput.Name = "BSInput"
        Me.BSInput.Size = New System.Drawing.Size(75, 23)
        Me.BSInput.TabIndex = 3
        Me.BSInput.Text = "Browse..."
        Me.BSInput.UseVisualStyleBackColor = True
        '
        'SInput
        '
        Me.SInput.BackColor = System.Drawing.Color.White
        Me.SInput.Location = New System.Drawing.Point(77, 13)
        Me.SInput.Name = "SInput"
        Me.SInput.ReadOnly = True
        Me.SInput.Size = New System.Drawing.Size(235, 20)
        Me.SInput.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(10, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Input File:"
        '
        'BSOutput
        '
        Me.BSOutput.Location = New System.Drawing.Point(318, 37)
        Me.BSOutput.Name = "BSOutput"
        Me.BSOutput.Size = New System.Drawing.Size(75, 23)
        Me.BSOutput.TabIndex = 4
        Me.BSOutput.Text = "Browse..."
        Me.BSOutput.UseVisualStyleBackColor = True
        '
        'SOutput
        '
        Me.SOutput.BackColor = System.Drawing.Color.White
        Me.SOutput.Location = New System.Drawing.Point(77, 39)
        Me.SOutput.Name = "SOutput"
        Me.SOutput.ReadOnly = True
        Me.SOutput.Size = New System.Drawing.Size(235, 20)
        Me.SOutput.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Output File:"
        '
        'Shield
        '
        Me.Shield.Location = New System.Drawing.Point(318, 63)
        Me.Shield.Name = "Shield"
        Me.Shield.Size = New System.Drawing.Size(75, 23)
        Me.Shield.TabIndex = 5
        Me.Shield.Text = "Shield"
        Me.Shield.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Password:"
        '
        'SPass
        '
        Me.SPass.BackColor = System.Drawing.Color.White
        Me.SPass.Location = New System.Drawing.Point(77, 65)
        Me.SPass.Name = "SPass"
        Me.SPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.SPass.Size = New System.Drawing.Size(235, 20)
        Me.SPass.TabIndex = 2
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.BackColor = System.Drawing.Color.Transparent
        Me.LinkLabel1.Location = New System.Drawing.Point(12, 142)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(144, 13)
        Me.LinkLabel1.TabIndex = 4
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Powered by: RalbeVia Engine"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Password:"
        '
        'UPass
        '
        Me.UPass.BackColor = System.Drawing.Color.White
        Me.UPass.Location = New System.Drawing.Point(77, 65)
        Me.UPass.Name = "UPass"
        Me.UPass.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.UPass.Size = New System.Drawing.Size(235, 20)
        Me.UPass.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(53, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Input File:"
        '
        'BUInput
        '
        Me.BUInput.Location = New System.Drawing.Point(318, 11)
        Me.BUInput.Name = "BUInput"
        Me.BUInput.Size = New System.Drawing.Size(75, 23)
        Me.BUInput.TabIndex = 3
        Me.BUInput.Text = "Browse..."
        Me.BUInput.UseVisualStyleBackColor = True
        '
        'UnShield
        '
        Me.UnShield.Location = New System.Drawing.Point(318, 63)
        Me.UnShield.Name = "UnShield"
        Me.UnShield.Size = New System.Drawing.Size(75, 23)
        Me.UnShield.TabIndex = 5
        Me.UnShield.Text = "UnShield"
        Me.UnShield.UseVisualStyleBackColor = True
        '
        'UInput
        '
        Me.UInput.BackColor = System.Drawing.Color.White
        Me.UInput.Location = New System.Drawing.Point(77, 13)
        Me.UInput.Name = "UInput"
        Me.UInput.ReadOnly = True
        Me.UInput.Size = New System.Drawing.Size(235, 20)
        Me.UInput.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 13)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "Output File:"
        '
        'BUOutput
        '
        Me.BUOutput.Location = New System.Drawing.Point(318, 37)
        Me.BUOutput.Name = "BUOutput"
        Me.BUOutput.Size = New System.Drawing.Size(75, 23)
        Me.BUOutput.TabIndex = 4
        Me.BUOutput.Text = "Browse..."
        Me.BUOutput.UseVisualStyleBackColor = True
        '
        'UOutput
        '
        Me.UOutput.BackColor = System.Drawing.Color.White
        Me.UOutput.Location = New System.Drawing.Point(77, 39)
        Me.UOutput.Name = "UOutput"
        Me.UOutput.ReadOnly = True
        Me.UOutput.Size = New System.Drawing.Size(235, 20)
        Me.UOutput.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(179, 133)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(44, 33)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(254, 137)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "About"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(335, 137)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "Exit"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(4, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(414, 126)
        Me.TabControl1.TabIndex = 9
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.SPass)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.SOutput)
        Me.TabPage1.Controls.Add(Me.BSInput)
        Me.TabPage1.Controls.Add(Me.BSOutput)
        Me.TabPage1.Controls.Add(Me.Shield)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.SInput)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(406, 100)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Shield"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label3)
        Me.TabPage2.Controls.Add(Me.UPass)
        Me.TabPage2.Controls.Add(Me.UOutput)
        Me.TabPage2.Controls.Add(Me.BUOutput)
        Me.TabPage2.Controls.Add(Me.BUInput)
        Me.TabPage2.Controls.Add(Me.Label4)
        Me.TabPage2.Controls.Add(Me.UnShield)
        Me.TabPage2.Controls.Add(Me.UInput)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(406, 100)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "UnShield"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Location = New System.Drawing.Point(0, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(421, 171)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Processing Shield File. Please Wait..."
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(421, 171)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.Label7)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Shield Now"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BSInput As System.Windows.Forms.Button
    Friend WithEvents SInput As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BSOutput As System.Windows.Forms.Button
    Friend WithEvents SOutput As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Shield As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BUInput As System.Windows.Forms.Button
    Friend WithEvents UnShield As System.Windows.Forms.Button
    Friend WithEvents UInput As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BUOutput As System.Windows.Forms.Button
    Friend WithEvents UOutput As System.Windows.Forms.TextBox
    Friend WithEvents Open As System.Windows.Forms.OpenFileDialog
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents BG1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents BG2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SPass As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents UPass As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label7 As System.Windows.Forms.Label

End Class
