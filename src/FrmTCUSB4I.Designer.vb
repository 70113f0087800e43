<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTCUSB4I
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.labelSN = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.buttonRazLatch = New System.Windows.Forms.Button()
        Me.buttonLatch = New System.Windows.Forms.Button()
        Me.panelLatch = New System.Windows.Forms.Panel()
        Me.timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.label3 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label5 = New System.Windows.Forms.Label()
        Me.buttonOpen = New System.Windows.Forms.Button()
        Me.label8 = New System.Windows.Forms.Label()
        Me.panelI4 = New System.Windows.Forms.Panel()
        Me.panelZ4 = New System.Windows.Forms.Panel()
        Me.panelB4 = New System.Windows.Forms.Panel()
        Me.panelA4 = New System.Windows.Forms.Panel()
        Me.label7 = New System.Windows.Forms.Label()
        Me.panelI3 = New System.Windows.Forms.Panel()
        Me.panelZ3 = New System.Windows.Forms.Panel()
        Me.groupBox4 = New System.Windows.Forms.GroupBox()
        Me.panelB3 = New System.Windows.Forms.Panel()
        Me.panelA3 = New System.Windows.Forms.Panel()
        Me.label6 = New System.Windows.Forms.Label()
        Me.panelI2 = New System.Windows.Forms.Panel()
        Me.labelVersion = New System.Windows.Forms.Label()
        Me.label9 = New System.Windows.Forms.Label()
        Me.label10 = New System.Windows.Forms.Label()
        Me.labelPosLat4 = New System.Windows.Forms.Label()
        Me.labelPos4 = New System.Windows.Forms.Label()
        Me.labelPosLat3 = New System.Windows.Forms.Label()
        Me.labelPos3 = New System.Windows.Forms.Label()
        Me.labelPosLat2 = New System.Windows.Forms.Label()
        Me.labelPos2 = New System.Windows.Forms.Label()
        Me.panelA1 = New System.Windows.Forms.Panel()
        Me.labelPosLat1 = New System.Windows.Forms.Label()
        Me.labelPos1 = New System.Windows.Forms.Label()
        Me.buttonRazP4 = New System.Windows.Forms.Button()
        Me.buttonRazP3 = New System.Windows.Forms.Button()
        Me.groupBox1 = New System.Windows.Forms.GroupBox()
        Me.buttonRazP2 = New System.Windows.Forms.Button()
        Me.buttonRazP1 = New System.Windows.Forms.Button()
        Me.groupBox3 = New System.Windows.Forms.GroupBox()
        Me.panelZ2 = New System.Windows.Forms.Panel()
        Me.panelB2 = New System.Windows.Forms.Panel()
        Me.panelA2 = New System.Windows.Forms.Panel()
        Me.label4 = New System.Windows.Forms.Label()
        Me.panelI1 = New System.Windows.Forms.Panel()
        Me.panelZ1 = New System.Windows.Forms.Panel()
        Me.panelB1 = New System.Windows.Forms.Panel()
        Me.label2 = New System.Windows.Forms.Label()
        Me.label1 = New System.Windows.Forms.Label()
        Me.labelTime = New System.Windows.Forms.Label()
        Me.groupBox2 = New System.Windows.Forms.GroupBox()
        Me.labelTimeLatch = New System.Windows.Forms.Label()
        Me.TextBoxSN = New System.Windows.Forms.TextBox()
        Me.groupBox4.SuspendLayout()
        Me.groupBox1.SuspendLayout()
        Me.groupBox3.SuspendLayout()
        Me.groupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'labelSN
        '
        Me.labelSN.AutoSize = True
        Me.labelSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelSN.Location = New System.Drawing.Point(243, 9)
        Me.labelSN.Name = "labelSN"
        Me.labelSN.Size = New System.Drawing.Size(24, 13)
        Me.labelSN.TabIndex = 10
        Me.labelSN.Text = "SN"
        '
        'label17
        '
        Me.label17.AutoSize = True
        Me.label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label17.Location = New System.Drawing.Point(250, 16)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(18, 13)
        Me.label17.TabIndex = 39
        Me.label17.Text = "IN"
        '
        'buttonRazLatch
        '
        Me.buttonRazLatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRazLatch.Location = New System.Drawing.Point(166, 59)
        Me.buttonRazLatch.Name = "buttonRazLatch"
        Me.buttonRazLatch.Size = New System.Drawing.Size(75, 23)
        Me.buttonRazLatch.TabIndex = 18
        Me.buttonRazLatch.Text = "RazLatch"
        Me.buttonRazLatch.UseVisualStyleBackColor = True
        '
        'buttonLatch
        '
        Me.buttonLatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonLatch.Location = New System.Drawing.Point(62, 60)
        Me.buttonLatch.Name = "buttonLatch"
        Me.buttonLatch.Size = New System.Drawing.Size(75, 23)
        Me.buttonLatch.TabIndex = 17
        Me.buttonLatch.Text = "Latch"
        Me.buttonLatch.UseVisualStyleBackColor = True
        '
        'panelLatch
        '
        Me.panelLatch.BackColor = System.Drawing.Color.Green
        Me.panelLatch.Location = New System.Drawing.Point(137, 19)
        Me.panelLatch.Name = "panelLatch"
        Me.panelLatch.Size = New System.Drawing.Size(30, 30)
        Me.panelLatch.TabIndex = 16
        '
        'timer1
        '
        '
        'label3
        '
        Me.label3.AutoSize = True
        Me.label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label3.Location = New System.Drawing.Point(66, 31)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(26, 13)
        Me.label3.TabIndex = 15
        Me.label3.Text = "Etat"
        '
        'label16
        '
        Me.label16.AutoSize = True
        Me.label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label16.Location = New System.Drawing.Point(211, 15)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(14, 13)
        Me.label16.TabIndex = 39
        Me.label16.Text = "Z"
        '
        'label15
        '
        Me.label15.AutoSize = True
        Me.label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label15.Location = New System.Drawing.Point(172, 15)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(14, 13)
        Me.label15.TabIndex = 39
        Me.label15.Text = "B"
        '
        'label5
        '
        Me.label5.AutoSize = True
        Me.label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label5.Location = New System.Drawing.Point(134, 15)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(14, 13)
        Me.label5.TabIndex = 38
        Me.label5.Text = "A"
        '
        'buttonOpen
        '
        Me.buttonOpen.Location = New System.Drawing.Point(123, 11)
        Me.buttonOpen.Name = "buttonOpen"
        Me.buttonOpen.Size = New System.Drawing.Size(75, 20)
        Me.buttonOpen.TabIndex = 19
        Me.buttonOpen.Text = "Open!"
        Me.buttonOpen.UseVisualStyleBackColor = True
        '
        'label8
        '
        Me.label8.AutoSize = True
        Me.label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label8.Location = New System.Drawing.Point(52, 149)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(37, 13)
        Me.label8.TabIndex = 37
        Me.label8.Text = "Voie 4"
        '
        'panelI4
        '
        Me.panelI4.BackColor = System.Drawing.Color.Green
        Me.panelI4.Location = New System.Drawing.Point(253, 134)
        Me.panelI4.Name = "panelI4"
        Me.panelI4.Size = New System.Drawing.Size(33, 28)
        Me.panelI4.TabIndex = 36
        '
        'panelZ4
        '
        Me.panelZ4.BackColor = System.Drawing.Color.Green
        Me.panelZ4.Location = New System.Drawing.Point(214, 134)
        Me.panelZ4.Name = "panelZ4"
        Me.panelZ4.Size = New System.Drawing.Size(33, 28)
        Me.panelZ4.TabIndex = 35
        '
        'panelB4
        '
        Me.panelB4.BackColor = System.Drawing.Color.Green
        Me.panelB4.Location = New System.Drawing.Point(175, 134)
        Me.panelB4.Name = "panelB4"
        Me.panelB4.Size = New System.Drawing.Size(33, 28)
        Me.panelB4.TabIndex = 34
        '
        'panelA4
        '
        Me.panelA4.BackColor = System.Drawing.Color.Green
        Me.panelA4.Location = New System.Drawing.Point(137, 134)
        Me.panelA4.Name = "panelA4"
        Me.panelA4.Size = New System.Drawing.Size(33, 28)
        Me.panelA4.TabIndex = 33
        '
        'label7
        '
        Me.label7.AutoSize = True
        Me.label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label7.Location = New System.Drawing.Point(52, 114)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(37, 13)
        Me.label7.TabIndex = 32
        Me.label7.Text = "Voie 3"
        '
        'panelI3
        '
        Me.panelI3.BackColor = System.Drawing.Color.Green
        Me.panelI3.Location = New System.Drawing.Point(253, 99)
        Me.panelI3.Name = "panelI3"
        Me.panelI3.Size = New System.Drawing.Size(33, 28)
        Me.panelI3.TabIndex = 31
        '
        'panelZ3
        '
        Me.panelZ3.BackColor = System.Drawing.Color.Green
        Me.panelZ3.Location = New System.Drawing.Point(214, 99)
        Me.panelZ3.Name = "panelZ3"
        Me.panelZ3.Size = New System.Drawing.Size(33, 28)
        Me.panelZ3.TabIndex = 30
        '
        'groupBox4
        '
        Me.groupBox4.Controls.Add(Me.buttonRazLatch)
        Me.groupBox4.Controls.Add(Me.buttonLatch)
        Me.groupBox4.Controls.Add(Me.panelLatch)
        Me.groupBox4.Controls.Add(Me.label3)
        Me.groupBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox4.Location = New System.Drawing.Point(391, 236)
        Me.groupBox4.Name = "groupBox4"
        Me.groupBox4.Size = New System.Drawing.Size(306, 96)
        Me.groupBox4.TabIndex = 15
        Me.groupBox4.TabStop = False
        Me.groupBox4.Text = "Latch"
        '
        'panelB3
        '
        Me.panelB3.BackColor = System.Drawing.Color.Green
        Me.panelB3.Location = New System.Drawing.Point(175, 99)
        Me.panelB3.Name = "panelB3"
        Me.panelB3.Size = New System.Drawing.Size(33, 28)
        Me.panelB3.TabIndex = 29
        '
        'panelA3
        '
        Me.panelA3.BackColor = System.Drawing.Color.Green
        Me.panelA3.Location = New System.Drawing.Point(137, 99)
        Me.panelA3.Name = "panelA3"
        Me.panelA3.Size = New System.Drawing.Size(33, 28)
        Me.panelA3.TabIndex = 28
        '
        'label6
        '
        Me.label6.AutoSize = True
        Me.label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label6.Location = New System.Drawing.Point(52, 79)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(37, 13)
        Me.label6.TabIndex = 27
        Me.label6.Text = "Voie 2"
        '
        'panelI2
        '
        Me.panelI2.BackColor = System.Drawing.Color.Green
        Me.panelI2.Location = New System.Drawing.Point(253, 64)
        Me.panelI2.Name = "panelI2"
        Me.panelI2.Size = New System.Drawing.Size(33, 28)
        Me.panelI2.TabIndex = 26
        '
        'labelVersion
        '
        Me.labelVersion.AutoSize = True
        Me.labelVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelVersion.Location = New System.Drawing.Point(243, 29)
        Me.labelVersion.Name = "labelVersion"
        Me.labelVersion.Size = New System.Drawing.Size(49, 13)
        Me.labelVersion.TabIndex = 14
        Me.labelVersion.Text = "Version"
        '
        'label9
        '
        Me.label9.AutoSize = True
        Me.label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label9.Location = New System.Drawing.Point(252, 31)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(51, 13)
        Me.label9.TabIndex = 13
        Me.label9.Text = "Latchées"
        '
        'label10
        '
        Me.label10.AutoSize = True
        Me.label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label10.Location = New System.Drawing.Point(141, 31)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(55, 13)
        Me.label10.TabIndex = 12
        Me.label10.Text = "Courantes"
        '
        'labelPosLat4
        '
        Me.labelPosLat4.AutoSize = True
        Me.labelPosLat4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPosLat4.Location = New System.Drawing.Point(238, 145)
        Me.labelPosLat4.Name = "labelPosLat4"
        Me.labelPosLat4.Size = New System.Drawing.Size(17, 17)
        Me.labelPosLat4.TabIndex = 11
        Me.labelPosLat4.Text = "0"
        '
        'labelPos4
        '
        Me.labelPos4.AutoSize = True
        Me.labelPos4.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPos4.Location = New System.Drawing.Point(108, 147)
        Me.labelPos4.Name = "labelPos4"
        Me.labelPos4.Size = New System.Drawing.Size(17, 17)
        Me.labelPos4.TabIndex = 10
        Me.labelPos4.Text = "0"
        '
        'labelPosLat3
        '
        Me.labelPosLat3.AutoSize = True
        Me.labelPosLat3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPosLat3.Location = New System.Drawing.Point(238, 118)
        Me.labelPosLat3.Name = "labelPosLat3"
        Me.labelPosLat3.Size = New System.Drawing.Size(17, 17)
        Me.labelPosLat3.TabIndex = 9
        Me.labelPosLat3.Text = "0"
        '
        'labelPos3
        '
        Me.labelPos3.AutoSize = True
        Me.labelPos3.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPos3.Location = New System.Drawing.Point(108, 118)
        Me.labelPos3.Name = "labelPos3"
        Me.labelPos3.Size = New System.Drawing.Size(17, 17)
        Me.labelPos3.TabIndex = 8
        Me.labelPos3.Text = "0"
        '
        'labelPosLat2
        '
        Me.labelPosLat2.AutoSize = True
        Me.labelPosLat2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPosLat2.Location = New System.Drawing.Point(238, 89)
        Me.labelPosLat2.Name = "labelPosLat2"
        Me.labelPosLat2.Size = New System.Drawing.Size(17, 17)
        Me.labelPosLat2.TabIndex = 7
        Me.labelPosLat2.Text = "0"
        '
        'labelPos2
        '
        Me.labelPos2.AutoSize = True
        Me.labelPos2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPos2.Location = New System.Drawing.Point(108, 89)
        Me.labelPos2.Name = "labelPos2"
        Me.labelPos2.Size = New System.Drawing.Size(17, 17)
        Me.labelPos2.TabIndex = 6
        Me.labelPos2.Text = "0"
        '
        'panelA1
        '
        Me.panelA1.BackColor = System.Drawing.Color.Green
        Me.panelA1.Location = New System.Drawing.Point(137, 31)
        Me.panelA1.Name = "panelA1"
        Me.panelA1.Size = New System.Drawing.Size(33, 28)
        Me.panelA1.TabIndex = 17
        '
        'labelPosLat1
        '
        Me.labelPosLat1.AutoSize = True
        Me.labelPosLat1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPosLat1.Location = New System.Drawing.Point(238, 60)
        Me.labelPosLat1.Name = "labelPosLat1"
        Me.labelPosLat1.Size = New System.Drawing.Size(17, 17)
        Me.labelPosLat1.TabIndex = 5
        Me.labelPosLat1.Text = "0"
        '
        'labelPos1
        '
        Me.labelPos1.AutoSize = True
        Me.labelPos1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelPos1.Location = New System.Drawing.Point(108, 60)
        Me.labelPos1.Name = "labelPos1"
        Me.labelPos1.Size = New System.Drawing.Size(17, 17)
        Me.labelPos1.TabIndex = 4
        Me.labelPos1.Text = "0"
        '
        'buttonRazP4
        '
        Me.buttonRazP4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRazP4.Location = New System.Drawing.Point(6, 146)
        Me.buttonRazP4.Name = "buttonRazP4"
        Me.buttonRazP4.Size = New System.Drawing.Size(75, 23)
        Me.buttonRazP4.TabIndex = 3
        Me.buttonRazP4.Text = "RAZ"
        Me.buttonRazP4.UseVisualStyleBackColor = True
        '
        'buttonRazP3
        '
        Me.buttonRazP3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRazP3.Location = New System.Drawing.Point(6, 117)
        Me.buttonRazP3.Name = "buttonRazP3"
        Me.buttonRazP3.Size = New System.Drawing.Size(75, 23)
        Me.buttonRazP3.TabIndex = 2
        Me.buttonRazP3.Text = "RAZ"
        Me.buttonRazP3.UseVisualStyleBackColor = True
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.label9)
        Me.groupBox1.Controls.Add(Me.label10)
        Me.groupBox1.Controls.Add(Me.labelPosLat4)
        Me.groupBox1.Controls.Add(Me.labelPos4)
        Me.groupBox1.Controls.Add(Me.labelPosLat3)
        Me.groupBox1.Controls.Add(Me.labelPos3)
        Me.groupBox1.Controls.Add(Me.labelPosLat2)
        Me.groupBox1.Controls.Add(Me.labelPos2)
        Me.groupBox1.Controls.Add(Me.labelPosLat1)
        Me.groupBox1.Controls.Add(Me.labelPos1)
        Me.groupBox1.Controls.Add(Me.buttonRazP4)
        Me.groupBox1.Controls.Add(Me.buttonRazP3)
        Me.groupBox1.Controls.Add(Me.buttonRazP2)
        Me.groupBox1.Controls.Add(Me.buttonRazP1)
        Me.groupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox1.Location = New System.Drawing.Point(12, 45)
        Me.groupBox1.Name = "groupBox1"
        Me.groupBox1.Size = New System.Drawing.Size(363, 184)
        Me.groupBox1.TabIndex = 11
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Positions Codeurs"
        '
        'buttonRazP2
        '
        Me.buttonRazP2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRazP2.Location = New System.Drawing.Point(6, 88)
        Me.buttonRazP2.Name = "buttonRazP2"
        Me.buttonRazP2.Size = New System.Drawing.Size(75, 23)
        Me.buttonRazP2.TabIndex = 1
        Me.buttonRazP2.Text = "RAZ"
        Me.buttonRazP2.UseVisualStyleBackColor = True
        '
        'buttonRazP1
        '
        Me.buttonRazP1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.buttonRazP1.Location = New System.Drawing.Point(6, 59)
        Me.buttonRazP1.Name = "buttonRazP1"
        Me.buttonRazP1.Size = New System.Drawing.Size(75, 23)
        Me.buttonRazP1.TabIndex = 0
        Me.buttonRazP1.Text = "RAZ"
        Me.buttonRazP1.UseVisualStyleBackColor = True
        '
        'groupBox3
        '
        Me.groupBox3.Controls.Add(Me.label17)
        Me.groupBox3.Controls.Add(Me.label16)
        Me.groupBox3.Controls.Add(Me.label15)
        Me.groupBox3.Controls.Add(Me.label5)
        Me.groupBox3.Controls.Add(Me.label8)
        Me.groupBox3.Controls.Add(Me.panelI4)
        Me.groupBox3.Controls.Add(Me.panelZ4)
        Me.groupBox3.Controls.Add(Me.panelB4)
        Me.groupBox3.Controls.Add(Me.panelA4)
        Me.groupBox3.Controls.Add(Me.label7)
        Me.groupBox3.Controls.Add(Me.panelI3)
        Me.groupBox3.Controls.Add(Me.panelZ3)
        Me.groupBox3.Controls.Add(Me.panelB3)
        Me.groupBox3.Controls.Add(Me.panelA3)
        Me.groupBox3.Controls.Add(Me.label6)
        Me.groupBox3.Controls.Add(Me.panelI2)
        Me.groupBox3.Controls.Add(Me.panelZ2)
        Me.groupBox3.Controls.Add(Me.panelB2)
        Me.groupBox3.Controls.Add(Me.panelA2)
        Me.groupBox3.Controls.Add(Me.label4)
        Me.groupBox3.Controls.Add(Me.panelI1)
        Me.groupBox3.Controls.Add(Me.panelZ1)
        Me.groupBox3.Controls.Add(Me.panelB1)
        Me.groupBox3.Controls.Add(Me.panelA1)
        Me.groupBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox3.Location = New System.Drawing.Point(391, 45)
        Me.groupBox3.Name = "groupBox3"
        Me.groupBox3.Size = New System.Drawing.Size(306, 184)
        Me.groupBox3.TabIndex = 13
        Me.groupBox3.TabStop = False
        Me.groupBox3.Text = "Etats Entrées"
        '
        'panelZ2
        '
        Me.panelZ2.BackColor = System.Drawing.Color.Green
        Me.panelZ2.Location = New System.Drawing.Point(214, 64)
        Me.panelZ2.Name = "panelZ2"
        Me.panelZ2.Size = New System.Drawing.Size(33, 28)
        Me.panelZ2.TabIndex = 25
        '
        'panelB2
        '
        Me.panelB2.BackColor = System.Drawing.Color.Green
        Me.panelB2.Location = New System.Drawing.Point(175, 64)
        Me.panelB2.Name = "panelB2"
        Me.panelB2.Size = New System.Drawing.Size(33, 28)
        Me.panelB2.TabIndex = 24
        '
        'panelA2
        '
        Me.panelA2.BackColor = System.Drawing.Color.Green
        Me.panelA2.Location = New System.Drawing.Point(137, 64)
        Me.panelA2.Name = "panelA2"
        Me.panelA2.Size = New System.Drawing.Size(33, 28)
        Me.panelA2.TabIndex = 23
        '
        'label4
        '
        Me.label4.AutoSize = True
        Me.label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label4.Location = New System.Drawing.Point(52, 46)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(37, 13)
        Me.label4.TabIndex = 21
        Me.label4.Text = "Voie 1"
        '
        'panelI1
        '
        Me.panelI1.BackColor = System.Drawing.Color.Green
        Me.panelI1.Location = New System.Drawing.Point(253, 31)
        Me.panelI1.Name = "panelI1"
        Me.panelI1.Size = New System.Drawing.Size(33, 28)
        Me.panelI1.TabIndex = 20
        '
        'panelZ1
        '
        Me.panelZ1.BackColor = System.Drawing.Color.Green
        Me.panelZ1.Location = New System.Drawing.Point(214, 31)
        Me.panelZ1.Name = "panelZ1"
        Me.panelZ1.Size = New System.Drawing.Size(33, 28)
        Me.panelZ1.TabIndex = 19
        '
        'panelB1
        '
        Me.panelB1.BackColor = System.Drawing.Color.Green
        Me.panelB1.Location = New System.Drawing.Point(175, 31)
        Me.panelB1.Name = "panelB1"
        Me.panelB1.Size = New System.Drawing.Size(33, 28)
        Me.panelB1.TabIndex = 18
        '
        'label2
        '
        Me.label2.AutoSize = True
        Me.label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label2.Location = New System.Drawing.Point(141, 34)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(50, 13)
        Me.label2.TabIndex = 14
        Me.label2.Text = "Courante"
        '
        'label1
        '
        Me.label1.AutoSize = True
        Me.label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label1.Location = New System.Drawing.Point(252, 34)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(46, 13)
        Me.label1.TabIndex = 15
        Me.label1.Text = "Latchée"
        '
        'labelTime
        '
        Me.labelTime.AutoSize = True
        Me.labelTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTime.Location = New System.Drawing.Point(111, 65)
        Me.labelTime.Name = "labelTime"
        Me.labelTime.Size = New System.Drawing.Size(17, 17)
        Me.labelTime.TabIndex = 16
        Me.labelTime.Text = "0"
        '
        'groupBox2
        '
        Me.groupBox2.Controls.Add(Me.labelTimeLatch)
        Me.groupBox2.Controls.Add(Me.labelTime)
        Me.groupBox2.Controls.Add(Me.label1)
        Me.groupBox2.Controls.Add(Me.label2)
        Me.groupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.groupBox2.Location = New System.Drawing.Point(13, 236)
        Me.groupBox2.Name = "groupBox2"
        Me.groupBox2.Size = New System.Drawing.Size(362, 96)
        Me.groupBox2.TabIndex = 12
        Me.groupBox2.TabStop = False
        Me.groupBox2.Text = "Base de temps"
        '
        'labelTimeLatch
        '
        Me.labelTimeLatch.AutoSize = True
        Me.labelTimeLatch.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.labelTimeLatch.Location = New System.Drawing.Point(242, 65)
        Me.labelTimeLatch.Name = "labelTimeLatch"
        Me.labelTimeLatch.Size = New System.Drawing.Size(17, 17)
        Me.labelTimeLatch.TabIndex = 17
        Me.labelTimeLatch.Text = "0"
        '
        'TextBoxSN
        '
        Me.TextBoxSN.Location = New System.Drawing.Point(17, 11)
        Me.TextBoxSN.Name = "TextBoxSN"
        Me.TextBoxSN.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxSN.TabIndex = 18
        Me.TextBoxSN.Text = "0"
        Me.TextBoxSN.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FrmTCUSB4I
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(711, 347)
        Me.Controls.Add(Me.labelSN)
        Me.Controls.Add(Me.buttonOpen)
        Me.Controls.Add(Me.groupBox4)
        Me.Controls.Add(Me.labelVersion)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.groupBox3)
        Me.Controls.Add(Me.groupBox2)
        Me.Controls.Add(Me.TextBoxSN)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmTCUSB4I"
        Me.Text = "TCUSB-4I VB.NET Demo Program v1.00 (c) 2014 lannoRix S.A.S"
        Me.groupBox4.ResumeLayout(False)
        Me.groupBox4.PerformLayout()
        Me.groupBox1.ResumeLayout(False)
        Me.groupBox1.PerformLayout()
        Me.groupBox3.ResumeLayout(False)
        Me.groupBox3.PerformLayout()
        Me.groupBox2.ResumeLayout(False)
        Me.groupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Private WithEvents labelSN As System.Windows.Forms.Label
    Private WithEvents label17 As System.Windows.Forms.Label
    Private WithEvents buttonRazLatch As System.Windows.Forms.Button
    Private WithEvents buttonLatch As System.Windows.Forms.Button
    Private WithEvents panelLatch As System.Windows.Forms.Panel
    Private WithEvents timer1 As System.Windows.Forms.Timer
    Private WithEvents label3 As System.Windows.Forms.Label
    Private WithEvents label16 As System.Windows.Forms.Label
    Private WithEvents label15 As System.Windows.Forms.Label
    Private WithEvents label5 As System.Windows.Forms.Label
    Private WithEvents buttonOpen As System.Windows.Forms.Button
    Private WithEvents label8 As System.Windows.Forms.Label
    Private WithEvents panelI4 As System.Windows.Forms.Panel
    Private WithEvents panelZ4 As System.Windows.Forms.Panel
    Private WithEvents panelB4 As System.Windows.Forms.Panel
    Private WithEvents panelA4 As System.Windows.Forms.Panel
    Private WithEvents label7 As System.Windows.Forms.Label
    Private WithEvents panelI3 As System.Windows.Forms.Panel
    Private WithEvents panelZ3 As System.Windows.Forms.Panel
    Private WithEvents groupBox4 As System.Windows.Forms.GroupBox
    Private WithEvents panelB3 As System.Windows.Forms.Panel
    Private WithEvents panelA3 As System.Windows.Forms.Panel
    Private WithEvents label6 As System.Windows.Forms.Label
    Private WithEvents panelI2 As System.Windows.Forms.Panel
    Private WithEvents labelVersion As System.Windows.Forms.Label
    Private WithEvents label9 As System.Windows.Forms.Label
    Private WithEvents label10 As System.Windows.Forms.Label
    Private WithEvents labelPosLat4 As System.Windows.Forms.Label
    Private WithEvents labelPos4 As System.Windows.Forms.Label
    Private WithEvents labelPosLat3 As System.Windows.Forms.Label
    Private WithEvents labelPos3 As System.Windows.Forms.Label
    Private WithEvents labelPosLat2 As System.Windows.Forms.Label
    Private WithEvents labelPos2 As System.Windows.Forms.Label
    Private WithEvents panelA1 As System.Windows.Forms.Panel
    Private WithEvents labelPosLat1 As System.Windows.Forms.Label
    Private WithEvents labelPos1 As System.Windows.Forms.Label
    Private WithEvents buttonRazP4 As System.Windows.Forms.Button
    Private WithEvents buttonRazP3 As System.Windows.Forms.Button
    Private WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Private WithEvents buttonRazP2 As System.Windows.Forms.Button
    Private WithEvents buttonRazP1 As System.Windows.Forms.Button
    Private WithEvents groupBox3 As System.Windows.Forms.GroupBox
    Private WithEvents panelZ2 As System.Windows.Forms.Panel
    Private WithEvents panelB2 As System.Windows.Forms.Panel
    Private WithEvents panelA2 As System.Windows.Forms.Panel
    Private WithEvents label4 As System.Windows.Forms.Label
    Private WithEvents panelI1 As System.Windows.Forms.Panel
    Private WithEvents panelZ1 As System.Windows.Forms.Panel
    Private WithEvents panelB1 As System.Windows.Forms.Panel
    Private WithEvents label2 As System.Windows.Forms.Label
    Private WithEvents label1 As System.Windows.Forms.Label
    Private WithEvents labelTime As System.Windows.Forms.Label
    Private WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Private WithEvents labelTimeLatch As System.Windows.Forms.Label
    Private WithEvents TextBoxSN As System.Windows.Forms.TextBox

End Class
