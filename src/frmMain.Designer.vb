<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LinkURL = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.radRandom = New System.Windows.Forms.RadioButton()
        Me.radHi = New System.Windows.Forms.RadioButton()
        Me.radMed = New System.Windows.Forms.RadioButton()
        Me.radLow = New System.Windows.Forms.RadioButton()
        Me.PanelHead = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.picStart = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboDuration = New System.Windows.Forms.ComboBox()
        Me.btnDoor = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.PanelHead.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picStart, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GroupBox3)
        Me.GroupBox1.Controls.Add(Me.radRandom)
        Me.GroupBox1.Controls.Add(Me.radHi)
        Me.GroupBox1.Controls.Add(Me.radMed)
        Me.GroupBox1.Controls.Add(Me.radLow)
        Me.GroupBox1.Location = New System.Drawing.Point(256, 75)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(185, 298)
        Me.GroupBox1.TabIndex = 15
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Select Repellent Melody"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LinkURL)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 141)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(175, 147)
        Me.GroupBox3.TabIndex = 6
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "About JalroRa"
        '
        'LinkURL
        '
        Me.LinkURL.AutoSize = True
        Me.LinkURL.Location = New System.Drawing.Point(26, 122)
        Me.LinkURL.Name = "LinkURL"
        Me.LinkURL.Size = New System.Drawing.Size(123, 13)
        Me.LinkURL.TabIndex = 1
        Me.LinkURL.TabStop = True
        Me.LinkURL.Text = "http://www.insectsound.example"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(7, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(160, 93)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Developer: Sam Carter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Software Name: JalroRa" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Description: Insect" & _
            " Repellent" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Version: 1.0.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Tel: 555-0100" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Email: support@insectsound.example"
        '
        'radRandom
        '
        Me.radRandom.AutoSize = True
        Me.radRandom.Location = New System.Drawing.Point(21, 92)
        Me.radRandom.Name = "radRandom"
        Me.radRandom.Size = New System.Drawing.Size(102, 17)
        Me.radRandom.TabIndex = 5
        Me.radRandom.TabStop = True
        Me.radRandom.Text = "Random Melody"
        Me.radRandom.UseVisualStyleBackColor = True
        '
        'radHi
        '
        Me.radHi.AutoSize = True
        Me.radHi.Location = New System.Drawing.Point(21, 69)
        Me.radHi.Name = "radHi"
        Me.radHi.Size = New System.Drawing.Size(84, 17)
        Me.radHi.TabIndex = 3
        Me.radHi.TabStop = True
        Me.radHi.Text = "High Melody"
        Me.radHi.UseVisualStyleBackColor = True
        '
        'radMed
        '
        Me.radMed.AutoSize = True
        Me.radMed.Location = New System.Drawing.Point(21, 46)
        Me.radMed.Name = "radMed"
        Me.radMed.Size = New System.Drawing.Size(99, 17)
        Me.radMed.TabIndex = 4
        Me.radMed.TabStop = True
        Me.radMed.Text = "Medium Melody"
        Me.radMed.UseVisualStyleBackColor = True
        '
        'radLow
        '
        Me.radLow.AutoSize = True
        Me.radLow.Checked = True
        Me.radLow.Location = New System.Drawing.Point(21, 23)
        Me.radLow.Name = "radLow"
        Me.radLow.Size = New System.Drawing.Size(82, 17)
        Me.radLow.TabIndex = 2
        Me.radLow.TabStop = True
        Me.radLow.Text = "Low Melody"
        Me.radLow.UseVisualStyleBackColor = True
        '
        'PanelHead
        '
        Me.PanelHead.BackColor = System.Drawing.SystemColors.ControlDark
        Me.PanelHead.Controls.Add(Me.Label5)
        Me.PanelHead.Controls.Add(Me.PictureBox1)
        Me.PanelHead.Controls.Add(Me.picStart)
        Me.PanelHead.Location = New System.Drawing.Point(8, 9)
        Me.PanelHead.Name = "PanelHead"
        Me.PanelHead.Size = New System.Drawing.Size(230, 364)
        Me.PanelHead.TabIndex = 16
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(63, 230)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(105, 24)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "JalroRa"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(26, 29)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(179, 197)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'picStart
        '
        Me.picStart.BackColor = System.Drawing.Color.Transparent
        Me.picStart.Image = CType(resources.GetObject("picStart.Image"), System.Drawing.Image)
        Me.picStart.Location = New System.Drawing.Point(57, 249)
        Me.picStart.Name = "picStart"
        Me.picStart.Size = New System.Drawing.Size(116, 116)
        Me.picStart.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.picStart.TabIndex = 21
        Me.picStart.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cboDuration)
        Me.GroupBox2.Location = New System.Drawing.Point(256, 9)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(185, 60)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Play for"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(86, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 13)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "Minutes"
        '
        'cboDuration
        '
        Me.cboDuration.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboDuration.FormattingEnabled = True
        Me.cboDuration.Items.AddRange(New Object() {"1", "5", "15", "30", "45", "60"})
        Me.cboDuration.Location = New System.Drawing.Point(21, 19)
        Me.cboDuration.Name = "cboDuration"
        Me.cboDuration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cboDuration.Size = New System.Drawing.Size(58, 32)
        Me.cboDuration.TabIndex = 1
        Me.cboDuration.Text = "1"
        '
        'btnDoor
        '
        Me.btnDoor.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnDoor.Location = New System.Drawing.Point(431, 159)
        Me.btnDoor.Name = "btnDoor"
        Me.btnDoor.Size = New System.Drawing.Size(18, 63)
        Me.btnDoor.TabIndex = 22
        Me.btnDoor.Text = ">"
        Me.btnDoor.UseVisualStyleBackColor = True
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(449, 382)
        Me.Controls.Add(Me.btnDoor)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.PanelHead)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JalroRa"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.PanelHead.ResumeLayout(False)
        Me.PanelHead.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picStart, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents radRandom As System.Windows.Forms.RadioButton
    Friend WithEvents radHi As System.Windows.Forms.RadioButton
    Friend WithEvents radMed As System.Windows.Forms.RadioButton
    Friend WithEvents radLow As System.Windows.Forms.RadioButton
    Friend WithEvents PanelHead As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cboDuration As System.Windows.Forms.ComboBox
    Friend WithEvents picStart As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents btnDoor As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkURL As System.Windows.Forms.LinkLabel

End Class
