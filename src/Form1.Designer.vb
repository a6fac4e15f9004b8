<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.RB1_1_02 = New System.Windows.Forms.RadioButton()
        Me.RB1_2_02 = New System.Windows.Forms.RadioButton()
        Me.RB1_3 = New System.Windows.Forms.RadioButton()
        Me.RB1_3_01 = New System.Windows.Forms.RadioButton()
        Me.RB1_4 = New System.Windows.Forms.RadioButton()
        Me.RB1_4_01 = New System.Windows.Forms.RadioButton()
        Me.RB1_5 = New System.Windows.Forms.RadioButton()
        Me.RB1_5_01 = New System.Windows.Forms.RadioButton()
        Me.RB1_6_2 = New System.Windows.Forms.RadioButton()
        Me.RB1_6_4 = New System.Windows.Forms.RadioButton()
        Me.RB1_6_5 = New System.Windows.Forms.RadioButton()
        Me.RB1_6_6 = New System.Windows.Forms.RadioButton()
        Me.RB1_7_01 = New System.Windows.Forms.RadioButton()
        Me.RB1_7_2 = New System.Windows.Forms.RadioButton()
        Me.RB1_7_3 = New System.Windows.Forms.RadioButton()
        Me.RB1_8 = New System.Windows.Forms.RadioButton()
        Me.RB1_8_1 = New System.Windows.Forms.RadioButton()
        Me.RB1_0_0_F = New System.Windows.Forms.RadioButton()
        Me.RB1_1_F = New System.Windows.Forms.RadioButton()
        Me.RB1_2_3_F = New System.Windows.Forms.RadioButton()
        Me.RB1_2_4_F = New System.Windows.Forms.RadioButton()
        Me.RB1_2_5_F = New System.Windows.Forms.RadioButton()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Bchange = New System.Windows.Forms.Button()
        Me.Bupdate = New System.Windows.Forms.Button()
        Me.Babort = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.RB1_3_1_F = New System.Windows.Forms.RadioButton()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.FlowLayoutPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 1
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel1, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.LinkLabel1, 0, 3)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 2.5!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 5.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 15.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(524, 382)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.BackColor = System.Drawing.Color.White
        Me.FlowLayoutPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_1_02)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_2_02)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_3)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_3_01)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_4)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_4_01)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_5)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_5_01)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_6_2)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_6_4)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_6_5)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_6_6)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_7_01)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_7_2)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_7_3)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_8)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_8_1)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_0_0_F)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_1_F)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_2_3_F)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_2_4_F)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_2_5_F)
        Me.FlowLayoutPanel1.Controls.Add(Me.RB1_3_1_F)
        Me.FlowLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel1.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 97)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(518, 185)
        Me.FlowLayoutPanel1.TabIndex = 0
        '
        'RB1_1_02
        '
        Me.RB1_1_02.AutoSize = true
        Me.RB1_1_02.Location = New System.Drawing.Point(3, 3)
        Me.RB1_1_02.Name = "RB1_1_02"
        Me.RB1_1_02.Size = New System.Drawing.Size(121, 17)
        Me.RB1_1_02.TabIndex = 0
        Me.RB1_1_02.Text = "Version 1.1_02 Beta"
        Me.RB1_1_02.UseVisualStyleBackColor = true
        '
        'RB1_2_02
        '
        Me.RB1_2_02.AutoSize = true
        Me.RB1_2_02.Location = New System.Drawing.Point(3, 26)
        Me.RB1_2_02.Name = "RB1_2_02"
        Me.RB1_2_02.Size = New System.Drawing.Size(121, 17)
        Me.RB1_2_02.TabIndex = 1
        Me.RB1_2_02.Text = "Version 1.2_02 Beta"
        Me.RB1_2_02.UseVisualStyleBackColor = true
        '
        'RB1_3
        '
        Me.RB1_3.AutoSize = true
        Me.RB1_3.Location = New System.Drawing.Point(3, 49)
        Me.RB1_3.Name = "RB1_3"
        Me.RB1_3.Size = New System.Drawing.Size(103, 17)
        Me.RB1_3.TabIndex = 2
        Me.RB1_3.Text = "Version 1.3 Beta"
        Me.RB1_3.UseVisualStyleBackColor = true
        '
        'RB1_3_01
        '
        Me.RB1_3_01.AutoSize = true
        Me.RB1_3_01.Location = New System.Drawing.Point(3, 72)
        Me.RB1_3_01.Name = "RB1_3_01"
        Me.RB1_3_01.Size = New System.Drawing.Size(121, 17)
        Me.RB1_3_01.TabIndex = 3
        Me.RB1_3_01.Text = "Version 1.3_01 Beta"
        Me.RB1_3_01.UseVisualStyleBackColor = true
        '
        'RB1_4
        '
        Me.RB1_4.AutoSize = true
        Me.RB1_4.Location = New System.Drawing.Point(3, 95)
        Me.RB1_4.Name = "RB1_4"
        Me.RB1_4.Size = New System.Drawing.Size(103, 17)
        Me.RB1_4.TabIndex = 4
        Me.RB1_4.Text = "Version 1.4 Beta"
        Me.RB1_4.UseVisualStyleBackColor = true
        '
        'RB1_4_01
        '
        Me.RB1_4_01.AutoSize = true
        Me.RB1_4_01.Location = New System.Drawing.Point(3, 118)
        Me.RB1_4_01.Name = "RB1_4_01"
        Me.RB1_4_01.Size = New System.Drawing.Size(121, 17)
        Me.RB1_4_01.TabIndex = 7
        Me.RB1_4_01.Text = "Version 1.4_01 Beta"
        Me.RB1_4_01.UseVisualStyleBackColor = true
        '
        'RB1_5
        '
        Me.RB1_5.AutoSize = true
        Me.RB1_5.Location = New System.Drawing.Point(3, 141)
        Me.RB1_5.Name = "RB1_5"
        Me.RB1_5.Size = New System.Drawing.Size(103, 17)
        Me.RB1_5.TabIndex = 5
        Me.RB1_5.Text = "Version 1.5 Beta"
        Me.RB1_5.UseVisualStyleBackColor = true
        '
        'RB1_5_01
        '
        Me.RB1_5_01.AutoSize = true
        Me.RB1_5_01.Location = New System.Drawing.Point(130, 3)
        Me.RB1_5_01.Name = "RB1_5_01"
        Me.RB1_5_01.Size = New System.Drawing.Size(121, 17)
        Me.RB1_5_01.TabIndex = 6
        Me.RB1_5_01.Text = "Version 1.5_01 Beta"
        Me.RB1_5_01.UseVisualStyleBackColor = true
        '
        'RB1_6_2
        '
        Me.RB1_6_2.AutoSize = true
        Me.RB1_6_2.Location = New System.Drawing.Point(130, 26)
        Me.RB1_6_2.Name = "RB1_6_2"
        Me.RB1_6_2.Size = New System.Drawing.Size(112, 17)
        Me.RB1_6_2.TabIndex = 8
        Me.RB1_6_2.Text = "Version 1.6.2 Beta"
        Me.RB1_6_2.UseVisualStyleBackColor = true
        '
        'RB1_6_4
        '
        Me.RB1_6_4.AutoSize = true
        Me.RB1_6_4.Location = New System.Drawing.Point(130, 49)
        Me.RB1_6_4.Name = "RB1_6_4"
        Me.RB1_6_4.Size = New System.Drawing.Size(112, 17)
        Me.RB1_6_4.TabIndex = 9
        Me.RB1_6_4.Text = "Version 1.6.4 Beta"
        Me.RB1_6_4.UseVisualStyleBackColor = true
        '
        'RB1_6_5
        '
        Me.RB1_6_5.AutoSize = true
        Me.RB1_6_5.Location = New System.Drawing.Point(130, 72)
        Me.RB1_6_5.Name = "RB1_6_5"
        Me.RB1_6_5.Size = New System.Drawing.Size(112, 17)
        Me.RB1_6_5.TabIndex = 10
        Me.RB1_6_5.Text = "Version 1.6.5 Beta"
        Me.RB1_6_5.UseVisualStyleBackColor = true
        '
        'RB1_6_6
        '
        Me.RB1_6_6.AutoSize = true
        Me.RB1_6_6.Location = New System.Drawing.Point(130, 95)
        Me.RB1_6_6.Name = "RB1_6_6"
        Me.RB1_6_6.Size = New System.Drawing.Size(112, 17)
        Me.RB1_6_6.TabIndex = 11
        Me.RB1_6_6.Text = "Version 1.6.6 Beta"
        Me.RB1_6_6.UseVisualStyleBackColor = true
        '
        'RB1_7_01
        '
        Me.RB1_7_01.AutoSize = true
        Me.RB1_7_01.Location = New System.Drawing.Point(130, 118)
        Me.RB1_7_01.Name = "RB1_7_01"
        Me.RB1_7_01.Size = New System.Drawing.Size(121, 17)
        Me.RB1_7_01.TabIndex = 12
        Me.RB1_7_01.Text = "Version 1.7_01 Beta"
        Me.RB1_7_01.UseVisualStyleBackColor = true
        '
        'RB1_7_2
        '
        Me.RB1_7_2.AutoSize = true
        Me.RB1_7_2.Location = New System.Drawing.Point(130, 141)
        Me.RB1_7_2.Name = "RB1_7_2"
        Me.RB1_7_2.Size = New System.Drawing.Size(112, 17)
        Me.RB1_7_2.TabIndex = 13
        Me.RB1_7_2.Text = "Version 1.7.2 Beta"
        Me.RB1_7_2.UseVisualStyleBackColor = true
        '
        'RB1_7_3
        '
        Me.RB1_7_3.AutoSize = true
        Me.RB1_7_3.Location = New System.Drawing.Point(257, 3)
        Me.RB1_7_3.Name = "RB1_7_3"
        Me.RB1_7_3.Size = New System.Drawing.Size(112, 17)
        Me.RB1_7_3.TabIndex = 14
        Me.RB1_7_3.Text = "Version 1.7.3 Beta"
        Me.RB1_7_3.UseVisualStyleBackColor = true
        '
        'RB1_8
        '
        Me.RB1_8.AutoSize = true
        Me.RB1_8.Location = New System.Drawing.Point(257, 26)
        Me.RB1_8.Name = "RB1_8"
        Me.RB1_8.Size = New System.Drawing.Size(103, 17)
        Me.RB1_8.TabIndex = 15
        Me.RB1_8.Text = "Version 1.8 Beta"
        Me.RB1_8.UseVisualStyleBackColor = true
        '
        'RB1_8_1
        '
        Me.RB1_8_1.AutoSize = true
        Me.RB1_8_1.Location = New System.Drawing.Point(257, 49)
        Me.RB1_8_1.Name = "RB1_8_1"
        Me.RB1_8_1.Size = New System.Drawing.Size(112, 17)
        Me.RB1_8_1.TabIndex = 16
        Me.RB1_8_1.Text = "Version 1.8.1 Beta"
        Me.RB1_8_1.UseVisualStyleBackColor = true
        '
        'RB1_0_0_F
        '
        Me.RB1_0_0_F.AutoSize = true
        Me.RB1_0_0_F.Location = New System.Drawing.Point(257, 72)
        Me.RB1_0_0_F.Name = "RB1_0_0_F"
        Me.RB1_0_0_F.Size = New System.Drawing.Size(87, 17)
        Me.RB1_0_0_F.TabIndex = 17
        Me.RB1_0_0_F.Text = "Version 1.0.0"
        Me.RB1_0_0_F.UseVisualStyleBackColor = true
        '
        'RB1_1_F
        '
        Me.RB1_1_F.AutoSize = true
        Me.RB1_1_F.Location = New System.Drawing.Point(257, 95)
        Me.RB1_1_F.Name = "RB1_1_F"
        Me.RB1_1_F.Size = New System.Drawing.Size(78, 17)
        Me.RB1_1_F.TabIndex = 18
        Me.RB1_1_F.Text = "Version 1.1"
        Me.RB1_1_F.UseVisualStyleBackColor = true
        '
        'RB1_2_3_F
        '
        Me.RB1_2_3_F.AutoSize = true
        Me.RB1_2_3_F.Location = New System.Drawing.Point(257, 118)
        Me.RB1_2_3_F.Name = "RB1_2_3_F"
        Me.RB1_2_3_F.Size = New System.Drawing.Size(87, 17)
        Me.RB1_2_3_F.TabIndex = 19
        Me.RB1_2_3_F.Text = "Version 1.2.3"
        Me.RB1_2_3_F.UseVisualStyleBackColor = true
        '
        'RB1_2_4_F
        '
        Me.RB1_2_4_F.AutoSize = true
        Me.RB1_2_4_F.Location = New System.Drawing.Point(257, 141)
        Me.RB1_2_4_F.Name = "RB1_2_4_F"
        Me.RB1_2_4_F.Size = New System.Drawing.Size(87, 17)
        Me.RB1_2_4_F.TabIndex = 20
        Me.RB1_2_4_F.Text = "Version 1.2.4"
        Me.RB1_2_4_F.UseVisualStyleBackColor = true
        '
        'RB1_2_5_F
        '
        Me.RB1_2_5_F.AutoSize = true
        Me.RB1_2_5_F.Location = New System.Drawing.Point(375, 3)
        Me.RB1_2_5_F.Name = "RB1_2_5_F"
        Me.RB1_2_5_F.Size = New System.Drawing.Size(87, 17)
        Me.RB1_2_5_F.TabIndex = 21
        Me.RB1_2_5_F.Text = "Version 1.2.5"
        Me.RB1_2_5_F.UseVisualStyleBackColor = true
        '
        'FlowLayoutPanel2
        '
        Me.FlowLayoutPanel2.Controls.Add(Me.Bchange)
        Me.FlowLayoutPanel2.Controls.Add(Me.Bupdate)
        Me.FlowLayoutPanel2.Controls.Add(Me.Babort)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(3, 288)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(518, 32)
        Me.FlowLayoutPanel2.TabIndex = 3
        '
        'Bchange
        '
        Me.Bchange.AutoSize = true
        Me.Bchange.Location = New System.Drawing.Point(3, 3)
        Me.Bchange.Name = "Bchange"
        Me.Bchange.Size = New System.Drawing.Size(193, 23)
        Me.Bchange.TabIndex = 0
        Me.Bchange.Text = "Change Minecraft to selected version"
        Me.Bchange.UseVisualStyleBackColor = true
        '
        'Bupdate
        '
        Me.Bupdate.AutoSize = true
        Me.Bupdate.Location = New System.Drawing.Point(202, 3)
        Me.Bupdate.Name = "Bupdate"
        Me.Bupdate.Size = New System.Drawing.Size(217, 23)
        Me.Bupdate.TabIndex = 1
        Me.Bupdate.Text = "Force Minecraft to download latest version"
        Me.Bupdate.UseVisualStyleBackColor = true
        '
        'Babort
        '
        Me.Babort.AutoSize = true
        Me.Babort.Location = New System.Drawing.Point(425, 3)
        Me.Babort.Name = "Babort"
        Me.Babort.Size = New System.Drawing.Size(75, 23)
        Me.Babort.TabIndex = 2
        Me.Babort.Text = "Abort"
        Me.Babort.UseVisualStyleBackColor = true
        '
        'Label1
        '
        Me.Label1.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label1.AutoSize = true
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(491, 32)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "This application allows you to change your version of Minecraft so you can connect" & _ 
            " to your favorite Minecraft server!"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label2.AutoSize = true
        Me.Label2.Location = New System.Drawing.Point(10, 339)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(503, 26)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Select an option by pressing one of the above buttons.  Your selection will be ap" & _ 
            "plied and this window will close.  Minecraft is ready to use!"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LinkLabel1
        '
        Me.LinkLabel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom),System.Windows.Forms.AnchorStyles)
        Me.LinkLabel1.AutoSize = true
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(27, 21)
        Me.LinkLabel1.Location = New System.Drawing.Point(151, 75)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(222, 19)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = true
        Me.LinkLabel1.Text = "For info and updates visit http://mcswap.example"
        Me.LinkLabel1.UseCompatibleTextRendering = true
        '
        'RB1_3_1_F
        '
        Me.RB1_3_1_F.AutoSize = true
        Me.RB1_3_1_F.Checked = true
        Me.RB1_3_1_F.Location = New System.Drawing.Point(375, 26)
        Me.RB1_3_1_F.Name = "RB1_3_1_F"
        Me.RB1_3_1_F.Size = New System.Drawing.Size(87, 17)
        Me.RB1_3_1_F.TabIndex = 22
        Me.RB1_3_1_F.TabStop = true
        Me.RB1_3_1_F.Text = "Version 1.3.1"
        Me.RB1_3_1_F.UseVisualStyleBackColor = true
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(524, 382)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"),System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(540, 420)
        Me.Name = "Form1"
        Me.Text = "Minecraft Version Changer v18.0 by tinkerbyte"
        Me.TableLayoutPanel1.ResumeLayout(false)
        Me.TableLayoutPanel1.PerformLayout
        Me.FlowLayoutPanel1.ResumeLayout(false)
        Me.FlowLayoutPanel1.PerformLayout
        Me.FlowLayoutPanel2.ResumeLayout(false)
        Me.FlowLayoutPanel2.PerformLayout
        Me.ResumeLayout(false)

End Sub
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents FlowLayoutPanel2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents Bchange As System.Windows.Forms.Button
    Friend WithEvents Bupdate As System.Windows.Forms.Button
    Friend WithEvents Babort As System.Windows.Forms.Button
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents RB1_1_02 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_2_02 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_3_01 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_4 As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents RB1_4_01 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_5_01 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_6_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_6_4 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_6_5 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_6_6 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_7_01 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_7_2 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_7_3 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_8 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_8_1 As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_0_0_F As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_1_F As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_2_3_F As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_2_4_F As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_2_5_F As System.Windows.Forms.RadioButton
    Friend WithEvents RB1_3_1_F As System.Windows.Forms.RadioButton

End Class
