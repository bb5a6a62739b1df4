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
        Me.button1 = New System.Windows.Forms.Button()
        Me.cbbSlot = New System.Windows.Forms.ComboBox()
        Me.cbbPort = New System.Windows.Forms.ComboBox()
        Me.label1 = New System.Windows.Forms.Label()
        Me.label2 = New System.Windows.Forms.Label()
        Me.tbDO = New System.Windows.Forms.TextBox()
        Me.label3 = New System.Windows.Forms.Label()
        Me.cbbDOgroup = New System.Windows.Forms.ComboBox()
        Me.tbDI = New System.Windows.Forms.TextBox()
        Me.cbbDIgroup = New System.Windows.Forms.ComboBox()
        Me.label4 = New System.Windows.Forms.Label()
        Me.button2 = New System.Windows.Forms.Button()
        Me.tbAO = New System.Windows.Forms.TextBox()
        Me.label5 = New System.Windows.Forms.Label()
        Me.cbbAOgroup = New System.Windows.Forms.ComboBox()
        Me.button3 = New System.Windows.Forms.Button()
        Me.label6 = New System.Windows.Forms.Label()
        Me.label7 = New System.Windows.Forms.Label()
        Me.cbbAOChannel = New System.Windows.Forms.ComboBox()
        Me.tbAI = New System.Windows.Forms.TextBox()
        Me.cbbAIgroup = New System.Windows.Forms.ComboBox()
        Me.label8 = New System.Windows.Forms.Label()
        Me.button4 = New System.Windows.Forms.Button()
        Me.label9 = New System.Windows.Forms.Label()
        Me.cbbAIChannel = New System.Windows.Forms.ComboBox()
        Me.tbDIinDIO = New System.Windows.Forms.TextBox()
        Me.cbbDIOgroup = New System.Windows.Forms.ComboBox()
        Me.label10 = New System.Windows.Forms.Label()
        Me.button5 = New System.Windows.Forms.Button()
        Me.label11 = New System.Windows.Forms.Label()
        Me.label12 = New System.Windows.Forms.Label()
        Me.label13 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.label17 = New System.Windows.Forms.Label()
        Me.label16 = New System.Windows.Forms.Label()
        Me.label15 = New System.Windows.Forms.Label()
        Me.label14 = New System.Windows.Forms.Label()
        Me.tbDOinDIO = New System.Windows.Forms.TextBox()
        Me.button6 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'button1
        '
        Me.button1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button1.Location = New System.Drawing.Point(177, 77)
        Me.button1.Name = "button1"
        Me.button1.Size = New System.Drawing.Size(155, 69)
        Me.button1.TabIndex = 0
        Me.button1.Text = "Write DO Group"
        '
        'cbbSlot
        '
        Me.cbbSlot.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbSlot.Items.Add("1")
        Me.cbbSlot.Items.Add("2")
        Me.cbbSlot.Items.Add("3")
        Me.cbbSlot.Items.Add("4")
        Me.cbbSlot.Items.Add("5")
        Me.cbbSlot.Items.Add("6")
        Me.cbbSlot.Items.Add("7")
        Me.cbbSlot.Location = New System.Drawing.Point(64, 15)
        Me.cbbSlot.Name = "cbbSlot"
        Me.cbbSlot.Size = New System.Drawing.Size(81, 25)
        Me.cbbSlot.TabIndex = 1
        '
        'cbbPort
        '
        Me.cbbPort.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbPort.Items.Add("0")
        Me.cbbPort.Items.Add("1")
        Me.cbbPort.Location = New System.Drawing.Point(213, 15)
        Me.cbbPort.Name = "cbbPort"
        Me.cbbPort.Size = New System.Drawing.Size(81, 25)
        Me.cbbPort.TabIndex = 2
        '
        'label1
        '
        Me.label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label1.Location = New System.Drawing.Point(23, 18)
        Me.label1.Name = "label1"
        Me.label1.Size = New System.Drawing.Size(35, 18)
        Me.label1.Text = "Slot"
        '
        'label2
        '
        Me.label2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label2.Location = New System.Drawing.Point(170, 18)
        Me.label2.Name = "label2"
        Me.label2.Size = New System.Drawing.Size(37, 18)
        Me.label2.Text = "Port"
        '
        'tbDO
        '
        Me.tbDO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbDO.Location = New System.Drawing.Point(62, 120)
        Me.tbDO.Name = "tbDO"
        Me.tbDO.Size = New System.Drawing.Size(105, 25)
        Me.tbDO.TabIndex = 8
        Me.tbDO.Text = "FFFF"
        '
        'label3
        '
        Me.label3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label3.Location = New System.Drawing.Point(32, 80)
        Me.label3.Name = "label3"
        Me.label3.Size = New System.Drawing.Size(48, 18)
        Me.label3.Text = "group"
        '
        'cbbDOgroup
        '
        Me.cbbDOgroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbDOgroup.Items.Add("0")
        Me.cbbDOgroup.Items.Add("1")
        Me.cbbDOgroup.Items.Add("2")
        Me.cbbDOgroup.Items.Add("3")
        Me.cbbDOgroup.Items.Add("4")
        Me.cbbDOgroup.Items.Add("5")
        Me.cbbDOgroup.Items.Add("6")
        Me.cbbDOgroup.Items.Add("7")
        Me.cbbDOgroup.Location = New System.Drawing.Point(86, 77)
        Me.cbbDOgroup.Name = "cbbDOgroup"
        Me.cbbDOgroup.Size = New System.Drawing.Size(81, 25)
        Me.cbbDOgroup.TabIndex = 1
        '
        'tbDI
        '
        Me.tbDI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbDI.Location = New System.Drawing.Point(64, 237)
        Me.tbDI.Name = "tbDI"
        Me.tbDI.Size = New System.Drawing.Size(103, 25)
        Me.tbDI.TabIndex = 9
        '
        'cbbDIgroup
        '
        Me.cbbDIgroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbDIgroup.Items.Add("8")
        Me.cbbDIgroup.Items.Add("9")
        Me.cbbDIgroup.Items.Add("10")
        Me.cbbDIgroup.Items.Add("11")
        Me.cbbDIgroup.Items.Add("12")
        Me.cbbDIgroup.Items.Add("13")
        Me.cbbDIgroup.Items.Add("14")
        Me.cbbDIgroup.Items.Add("15")
        Me.cbbDIgroup.Location = New System.Drawing.Point(86, 194)
        Me.cbbDIgroup.Name = "cbbDIgroup"
        Me.cbbDIgroup.Size = New System.Drawing.Size(81, 25)
        Me.cbbDIgroup.TabIndex = 8
        '
        'label4
        '
        Me.label4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label4.Location = New System.Drawing.Point(32, 197)
        Me.label4.Name = "label4"
        Me.label4.Size = New System.Drawing.Size(48, 18)
        Me.label4.Text = "group"
        '
        'button2
        '
        Me.button2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button2.Location = New System.Drawing.Point(177, 194)
        Me.button2.Name = "button2"
        Me.button2.Size = New System.Drawing.Size(155, 69)
        Me.button2.TabIndex = 1
        Me.button2.Text = "Read DI Group"
        '
        'tbAO
        '
        Me.tbAO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbAO.Location = New System.Drawing.Point(504, 77)
        Me.tbAO.Name = "tbAO"
        Me.tbAO.Size = New System.Drawing.Size(155, 25)
        Me.tbAO.TabIndex = 8
        Me.tbAO.Text = "5.0"
        '
        'label5
        '
        Me.label5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label5.Location = New System.Drawing.Point(359, 80)
        Me.label5.Name = "label5"
        Me.label5.Size = New System.Drawing.Size(48, 18)
        Me.label5.Text = "group"
        '
        'cbbAOgroup
        '
        Me.cbbAOgroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbAOgroup.Items.Add("0")
        Me.cbbAOgroup.Items.Add("1")
        Me.cbbAOgroup.Items.Add("2")
        Me.cbbAOgroup.Items.Add("3")
        Me.cbbAOgroup.Items.Add("4")
        Me.cbbAOgroup.Items.Add("5")
        Me.cbbAOgroup.Items.Add("6")
        Me.cbbAOgroup.Items.Add("7")
        Me.cbbAOgroup.Location = New System.Drawing.Point(426, 77)
        Me.cbbAOgroup.Name = "cbbAOgroup"
        Me.cbbAOgroup.Size = New System.Drawing.Size(68, 25)
        Me.cbbAOgroup.TabIndex = 1
        '
        'button3
        '
        Me.button3.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button3.Location = New System.Drawing.Point(504, 120)
        Me.button3.Name = "button3"
        Me.button3.Size = New System.Drawing.Size(155, 26)
        Me.button3.TabIndex = 0
        Me.button3.Text = "Write AO Float"
        '
        'label6
        '
        Me.label6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label6.Location = New System.Drawing.Point(32, 123)
        Me.label6.Name = "label6"
        Me.label6.Size = New System.Drawing.Size(24, 18)
        Me.label6.Text = "0x"
        '
        'label7
        '
        Me.label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label7.Location = New System.Drawing.Point(359, 124)
        Me.label7.Name = "label7"
        Me.label7.Size = New System.Drawing.Size(68, 18)
        Me.label7.Text = "channel"
        '
        'cbbAOChannel
        '
        Me.cbbAOChannel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbAOChannel.Items.Add("0")
        Me.cbbAOChannel.Items.Add("1")
        Me.cbbAOChannel.Items.Add("2")
        Me.cbbAOChannel.Items.Add("3")
        Me.cbbAOChannel.Location = New System.Drawing.Point(426, 121)
        Me.cbbAOChannel.Name = "cbbAOChannel"
        Me.cbbAOChannel.Size = New System.Drawing.Size(68, 25)
        Me.cbbAOChannel.TabIndex = 9
        '
        'tbAI
        '
        Me.tbAI.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbAI.Location = New System.Drawing.Point(504, 194)
        Me.tbAI.Name = "tbAI"
        Me.tbAI.Size = New System.Drawing.Size(155, 25)
        Me.tbAI.TabIndex = 9
        '
        'cbbAIgroup
        '
        Me.cbbAIgroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbAIgroup.Items.Add("8")
        Me.cbbAIgroup.Items.Add("9")
        Me.cbbAIgroup.Items.Add("10")
        Me.cbbAIgroup.Items.Add("11")
        Me.cbbAIgroup.Items.Add("12")
        Me.cbbAIgroup.Items.Add("13")
        Me.cbbAIgroup.Items.Add("14")
        Me.cbbAIgroup.Items.Add("15")
        Me.cbbAIgroup.Location = New System.Drawing.Point(426, 194)
        Me.cbbAIgroup.Name = "cbbAIgroup"
        Me.cbbAIgroup.Size = New System.Drawing.Size(68, 25)
        Me.cbbAIgroup.TabIndex = 8
        '
        'label8
        '
        Me.label8.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label8.Location = New System.Drawing.Point(359, 197)
        Me.label8.Name = "label8"
        Me.label8.Size = New System.Drawing.Size(48, 18)
        Me.label8.Text = "group"
        '
        'button4
        '
        Me.button4.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button4.Location = New System.Drawing.Point(504, 237)
        Me.button4.Name = "button4"
        Me.button4.Size = New System.Drawing.Size(155, 26)
        Me.button4.TabIndex = 1
        Me.button4.Text = "Read AI"
        '
        'label9
        '
        Me.label9.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label9.Location = New System.Drawing.Point(359, 241)
        Me.label9.Name = "label9"
        Me.label9.Size = New System.Drawing.Size(68, 18)
        Me.label9.Text = "channel"
        '
        'cbbAIChannel
        '
        Me.cbbAIChannel.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbAIChannel.Items.Add("0")
        Me.cbbAIChannel.Items.Add("1")
        Me.cbbAIChannel.Items.Add("2")
        Me.cbbAIChannel.Items.Add("3")
        Me.cbbAIChannel.Items.Add("4")
        Me.cbbAIChannel.Items.Add("5")
        Me.cbbAIChannel.Items.Add("6")
        Me.cbbAIChannel.Items.Add("7")
        Me.cbbAIChannel.Items.Add("8")
        Me.cbbAIChannel.Items.Add("9")
        Me.cbbAIChannel.Items.Add("10")
        Me.cbbAIChannel.Items.Add("11")
        Me.cbbAIChannel.Items.Add("12")
        Me.cbbAIChannel.Items.Add("13")
        Me.cbbAIChannel.Items.Add("14")
        Me.cbbAIChannel.Items.Add("15")
        Me.cbbAIChannel.Location = New System.Drawing.Point(426, 238)
        Me.cbbAIChannel.Name = "cbbAIChannel"
        Me.cbbAIChannel.Size = New System.Drawing.Size(68, 25)
        Me.cbbAIChannel.TabIndex = 11
        '
        'tbDIinDIO
        '
        Me.tbDIinDIO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbDIinDIO.Location = New System.Drawing.Point(64, 349)
        Me.tbDIinDIO.Name = "tbDIinDIO"
        Me.tbDIinDIO.Size = New System.Drawing.Size(119, 25)
        Me.tbDIinDIO.TabIndex = 9
        '
        'cbbDIOgroup
        '
        Me.cbbDIOgroup.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.cbbDIOgroup.Items.Add("0 (or 8)")
        Me.cbbDIOgroup.Items.Add("1 (or 9)")
        Me.cbbDIOgroup.Items.Add("2 (or 10)")
        Me.cbbDIOgroup.Items.Add("3 (or 11)")
        Me.cbbDIOgroup.Items.Add("4 (or 12)")
        Me.cbbDIOgroup.Items.Add("5 (or 13)")
        Me.cbbDIOgroup.Items.Add("6 (or 14)")
        Me.cbbDIOgroup.Items.Add("7 (or 15)")
        Me.cbbDIOgroup.Location = New System.Drawing.Point(86, 311)
        Me.cbbDIOgroup.Name = "cbbDIOgroup"
        Me.cbbDIOgroup.Size = New System.Drawing.Size(97, 25)
        Me.cbbDIOgroup.TabIndex = 8
        '
        'label10
        '
        Me.label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label10.Location = New System.Drawing.Point(32, 314)
        Me.label10.Name = "label10"
        Me.label10.Size = New System.Drawing.Size(48, 18)
        Me.label10.Text = "group"
        '
        'button5
        '
        Me.button5.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button5.Location = New System.Drawing.Point(189, 349)
        Me.button5.Name = "button5"
        Me.button5.Size = New System.Drawing.Size(143, 26)
        Me.button5.TabIndex = 1
        Me.button5.Text = "Read DI Group"
        '
        'label11
        '
        Me.label11.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label11.Location = New System.Drawing.Point(34, 241)
        Me.label11.Name = "label11"
        Me.label11.Size = New System.Drawing.Size(24, 18)
        Me.label11.Text = "0x"
        '
        'label12
        '
        Me.label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label12.Location = New System.Drawing.Point(34, 352)
        Me.label12.Name = "label12"
        Me.label12.Size = New System.Drawing.Size(24, 18)
        Me.label12.Text = "0x"
        '
        'label13
        '
        Me.label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.label13.Location = New System.Drawing.Point(359, 352)
        Me.label13.Name = "label13"
        Me.label13.Size = New System.Drawing.Size(24, 18)
        Me.label13.Text = "0x"
        '
        'label18
        '
        Me.label18.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label18.Location = New System.Drawing.Point(26, 286)
        Me.label18.Name = "label18"
        Me.label18.Size = New System.Drawing.Size(456, 18)
        Me.label18.Text = "DI and DO groups in DIO module (FR-2054 for example)"
        '
        'label17
        '
        Me.label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label17.Location = New System.Drawing.Point(353, 169)
        Me.label17.Name = "label17"
        Me.label17.Size = New System.Drawing.Size(275, 18)
        Me.label17.Text = "AI group (FR-2017 for example)"
        '
        'label16
        '
        Me.label16.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label16.Location = New System.Drawing.Point(353, 47)
        Me.label16.Name = "label16"
        Me.label16.Size = New System.Drawing.Size(285, 18)
        Me.label16.Text = "AO group (FR-2024 for example)"
        '
        'label15
        '
        Me.label15.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label15.Location = New System.Drawing.Point(26, 169)
        Me.label15.Name = "label15"
        Me.label15.Size = New System.Drawing.Size(268, 18)
        Me.label15.Text = "DI group (FR-2053 for example)"
        '
        'label14
        '
        Me.label14.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold)
        Me.label14.Location = New System.Drawing.Point(26, 47)
        Me.label14.Name = "label14"
        Me.label14.Size = New System.Drawing.Size(268, 18)
        Me.label14.Text = "DO group (FR-2057 for example)"
        '
        'tbDOinDIO
        '
        Me.tbDOinDIO.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.tbDOinDIO.Location = New System.Drawing.Point(389, 349)
        Me.tbDOinDIO.Name = "tbDOinDIO"
        Me.tbDOinDIO.Size = New System.Drawing.Size(105, 25)
        Me.tbDOinDIO.TabIndex = 13
        Me.tbDOinDIO.Text = "FF"
        '
        'button6
        '
        Me.button6.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.button6.Location = New System.Drawing.Point(504, 349)
        Me.button6.Name = "button6"
        Me.button6.Size = New System.Drawing.Size(155, 26)
        Me.button6.TabIndex = 12
        Me.button6.Text = "Write DO Group"
        '
        'Form1
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Inherit
        Me.ClientSize = New System.Drawing.Size(697, 407)
        Me.Controls.Add(Me.label6)
        Me.Controls.Add(Me.tbDO)
        Me.Controls.Add(Me.label3)
        Me.Controls.Add(Me.cbbDOgroup)
        Me.Controls.Add(Me.button1)
        Me.Controls.Add(Me.label11)
        Me.Controls.Add(Me.tbDI)
        Me.Controls.Add(Me.cbbDIgroup)
        Me.Controls.Add(Me.label4)
        Me.Controls.Add(Me.button2)
        Me.Controls.Add(Me.label7)
        Me.Controls.Add(Me.cbbAOChannel)
        Me.Controls.Add(Me.tbAO)
        Me.Controls.Add(Me.label5)
        Me.Controls.Add(Me.cbbAOgroup)
        Me.Controls.Add(Me.button3)
        Me.Controls.Add(Me.label9)
        Me.Controls.Add(Me.cbbAIChannel)
        Me.Controls.Add(Me.tbAI)
        Me.Controls.Add(Me.cbbAIgroup)
        Me.Controls.Add(Me.label8)
        Me.Controls.Add(Me.button4)
        Me.Controls.Add(Me.label13)
        Me.Controls.Add(Me.tbDOinDIO)
        Me.Controls.Add(Me.button6)
        Me.Controls.Add(Me.label12)
        Me.Controls.Add(Me.tbDIinDIO)
        Me.Controls.Add(Me.cbbDIOgroup)
        Me.Controls.Add(Me.label10)
        Me.Controls.Add(Me.button5)
        Me.Controls.Add(Me.label18)
        Me.Controls.Add(Me.label17)
        Me.Controls.Add(Me.label16)
        Me.Controls.Add(Me.label15)
        Me.Controls.Add(Me.label14)
        Me.Controls.Add(Me.label2)
        Me.Controls.Add(Me.label1)
        Me.Controls.Add(Me.cbbPort)
        Me.Controls.Add(Me.cbbSlot)
        Me.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular)
        Me.Name = "Form1"
        Me.Text = "I-8172W VB.NET Demo for CE6"
        Me.ResumeLayout(False)

    End Sub
    Private WithEvents button1 As System.Windows.Forms.Button
    Private WithEvents cbbSlot As System.Windows.Forms.ComboBox
    Private cbbPort As System.Windows.Forms.ComboBox
    Private label1 As System.Windows.Forms.Label
    Private label2 As System.Windows.Forms.Label
    Private label3 As System.Windows.Forms.Label
    Private cbbDOgroup As System.Windows.Forms.ComboBox
    Private cbbDIgroup As System.Windows.Forms.ComboBox
    Private label4 As System.Windows.Forms.Label
    Private WithEvents button2 As System.Windows.Forms.Button
    Private tbDO As System.Windows.Forms.TextBox
    Private tbDI As System.Windows.Forms.TextBox
    Private tbAO As System.Windows.Forms.TextBox
    Private label5 As System.Windows.Forms.Label
    Private cbbAOgroup As System.Windows.Forms.ComboBox
    Private WithEvents button3 As System.Windows.Forms.Button
    Private label6 As System.Windows.Forms.Label
    Private label7 As System.Windows.Forms.Label
    Private cbbAOChannel As System.Windows.Forms.ComboBox
    Private tbAI As System.Windows.Forms.TextBox
    Private cbbAIgroup As System.Windows.Forms.ComboBox
    Private label8 As System.Windows.Forms.Label
    Private WithEvents button4 As System.Windows.Forms.Button
    Private label9 As System.Windows.Forms.Label
    Private cbbAIChannel As System.Windows.Forms.ComboBox
    Private label18 As System.Windows.Forms.Label
    Private label17 As System.Windows.Forms.Label
    Private label16 As System.Windows.Forms.Label
    Private label15 As System.Windows.Forms.Label
    Private label14 As System.Windows.Forms.Label
    Private tbDIinDIO As System.Windows.Forms.TextBox
    Private cbbDIOgroup As System.Windows.Forms.ComboBox
    Private label10 As System.Windows.Forms.Label
    Private WithEvents button5 As System.Windows.Forms.Button
    Private label11 As System.Windows.Forms.Label
    Private label13 As System.Windows.Forms.Label
    Private tbDOinDIO As System.Windows.Forms.TextBox
    Private WithEvents button6 As System.Windows.Forms.Button
    Private label12 As System.Windows.Forms.Label
End Class
