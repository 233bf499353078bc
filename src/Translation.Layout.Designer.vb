Partial Class Translation
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Translation))
        Me.CompFrame = New System.Windows.Forms.GroupBox
        Me.GroupList = New System.Windows.Forms.ComboBox
        Me._TextPN_2 = New System.Windows.Forms.TextBox
        Me._TextPN_3 = New System.Windows.Forms.TextBox
        Me._TextPN_4 = New System.Windows.Forms.TextBox
        Me._TextPN_5 = New System.Windows.Forms.TextBox
        Me._TextPN_6 = New System.Windows.Forms.TextBox
        Me._TextPN_7 = New System.Windows.Forms.TextBox
        Me._TextPN_8 = New System.Windows.Forms.TextBox
        Me._TextPN_9 = New System.Windows.Forms.TextBox
        Me._TextPN_10 = New System.Windows.Forms.TextBox
        Me._TextPN_11 = New System.Windows.Forms.TextBox
        Me._TextPN_12 = New System.Windows.Forms.TextBox
        Me._TextPN_13 = New System.Windows.Forms.TextBox
        Me._TextPN_14 = New System.Windows.Forms.TextBox
        Me._TextPN_15 = New System.Windows.Forms.TextBox
        Me._TextPN_16 = New System.Windows.Forms.TextBox
        Me._TextPN_17 = New System.Windows.Forms.TextBox
        Me._TextPN_18 = New System.Windows.Forms.TextBox
        Me._TextPN_19 = New System.Windows.Forms.TextBox
        Me._TextPN_20 = New System.Windows.Forms.TextBox
        Me._TextPN_21 = New System.Windows.Forms.TextBox
        Me._TextPN_22 = New System.Windows.Forms.TextBox
        Me._TextPN_23 = New System.Windows.Forms.TextBox
        Me._TextPN_24 = New System.Windows.Forms.TextBox
        Me._TextPN_25 = New System.Windows.Forms.TextBox
        Me._TextPN_26 = New System.Windows.Forms.TextBox
        Me._TextPN_27 = New System.Windows.Forms.TextBox
        Me._TextPN_28 = New System.Windows.Forms.TextBox
        Me._TextPN_29 = New System.Windows.Forms.TextBox
        Me._TextPN_30 = New System.Windows.Forms.TextBox
        Me._TextPN_31 = New System.Windows.Forms.TextBox
        Me._TextPN_32 = New System.Windows.Forms.TextBox
        Me._TextPN_33 = New System.Windows.Forms.TextBox
        Me._LabelPS_20 = New System.Windows.Forms.Label
        Me._LabelPS_19 = New System.Windows.Forms.Label
        Me._LabelPS_18 = New System.Windows.Forms.Label
        Me._LabelPS_17 = New System.Windows.Forms.Label
        Me._LabelPS_16 = New System.Windows.Forms.Label
        Me._LabelPS_15 = New System.Windows.Forms.Label
        Me._LabelPS_14 = New System.Windows.Forms.Label
        Me._LabelPS_13 = New System.Windows.Forms.Label
        Me._LabelPS_12 = New System.Windows.Forms.Label
        Me._LabelPS_11 = New System.Windows.Forms.Label
        Me._LabelPS_10 = New System.Windows.Forms.Label
        Me._LabelPS_9 = New System.Windows.Forms.Label
        Me._LabelPS_8 = New System.Windows.Forms.Label
        Me._LabelPS_7 = New System.Windows.Forms.Label
        Me._LabelPS_6 = New System.Windows.Forms.Label
        Me._LabelPS_5 = New System.Windows.Forms.Label
        Me._LabelPS_4 = New System.Windows.Forms.Label
        Me._LabelPS_3 = New System.Windows.Forms.Label
        Me._LabelPS_2 = New System.Windows.Forms.Label
        Me._LabelPS_21 = New System.Windows.Forms.Label
        Me._LabelPS_22 = New System.Windows.Forms.Label
        Me._LabelPS_23 = New System.Windows.Forms.Label
        Me._LabelPS_24 = New System.Windows.Forms.Label
        Me._LabelPS_25 = New System.Windows.Forms.Label
        Me._LabelPS_26 = New System.Windows.Forms.Label
        Me._LabelPS_27 = New System.Windows.Forms.Label
        Me._LabelPS_28 = New System.Windows.Forms.Label
        Me._LabelPS_29 = New System.Windows.Forms.Label
        Me._LabelPS_30 = New System.Windows.Forms.Label
        Me._LabelPS_31 = New System.Windows.Forms.Label
        Me._LabelPS_32 = New System.Windows.Forms.Label
        Me._LabelPS_33 = New System.Windows.Forms.Label
        Me.LabelPopup = New System.Windows.Forms.Label
        Me.Cancel = New System.Windows.Forms.Button
        Me.Save = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.btnConnect = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.SqlSel = New System.Windows.Forms.RadioButton
        Me.AccessSel = New System.Windows.Forms.RadioButton
        Me.CompFrame.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CompFrame
        '
        Me.CompFrame.BackColor = System.Drawing.SystemColors.Control
        Me.CompFrame.Controls.Add(Me.GroupList)
        Me.CompFrame.Controls.Add(Me._TextPN_2)
        Me.CompFrame.Controls.Add(Me._TextPN_3)
        Me.CompFrame.Controls.Add(Me._TextPN_4)
        Me.CompFrame.Controls.Add(Me._TextPN_5)
        Me.CompFrame.Controls.Add(Me._TextPN_6)
        Me.CompFrame.Controls.Add(Me._TextPN_7)
        Me.CompFrame.Controls.Add(Me._TextPN_8)
        Me.CompFrame.Controls.Add(Me._TextPN_9)
        Me.CompFrame.Controls.Add(Me._TextPN_10)
        Me.CompFrame.Controls.Add(Me._TextPN_11)
        Me.CompFrame.Controls.Add(Me._TextPN_12)
        Me.CompFrame.Controls.Add(Me._TextPN_13)
        Me.CompFrame.Controls.Add(Me._TextPN_14)
        Me.CompFrame.Controls.Add(Me._TextPN_15)
        Me.CompFrame.Controls.Add(Me._TextPN_16)
        Me.CompFrame.Controls.Add(Me._TextPN_17)
        Me.CompFrame.Controls.Add(Me._TextPN_18)
        Me.CompFrame.Controls.Add(Me._TextPN_19)
        Me.CompFrame.Controls.Add(Me._TextPN_20)
        Me.CompFrame.Controls.Add(Me._TextPN_21)
        Me.CompFrame.Controls.Add(Me._TextPN_22)
        Me.CompFrame.Controls.Add(Me._TextPN_23)
        Me.CompFrame.Controls.Add(Me._TextPN_24)
        Me.CompFrame.Controls.Add(Me._TextPN_25)
        Me.CompFrame.Controls.Add(Me._TextPN_26)
        Me.CompFrame.Controls.Add(Me._TextPN_27)
        Me.CompFrame.Controls.Add(Me._TextPN_28)
        Me.CompFrame.Controls.Add(Me._TextPN_29)
        Me.CompFrame.Controls.Add(Me._TextPN_30)
        Me.CompFrame.Controls.Add(Me._TextPN_31)
        Me.CompFrame.Controls.Add(Me._TextPN_32)
        Me.CompFrame.Controls.Add(Me._TextPN_33)
        Me.CompFrame.Controls.Add(Me._LabelPS_20)
        Me.CompFrame.Controls.Add(Me._LabelPS_19)
        Me.CompFrame.Controls.Add(Me._LabelPS_18)
        Me.CompFrame.Controls.Add(Me._LabelPS_17)
        Me.CompFrame.Controls.Add(Me._LabelPS_16)
        Me.CompFrame.Controls.Add(Me._LabelPS_15)
        Me.CompFrame.Controls.Add(Me._LabelPS_14)
        Me.CompFrame.Controls.Add(Me._LabelPS_13)
        Me.CompFrame.Controls.Add(Me._LabelPS_12)
        Me.CompFrame.Controls.Add(Me._LabelPS_11)
        Me.CompFrame.Controls.Add(Me._LabelPS_10)
        Me.CompFrame.Controls.Add(Me._LabelPS_9)
        Me.CompFrame.Controls.Add(Me._LabelPS_8)
        Me.CompFrame.Controls.Add(Me._LabelPS_7)
        Me.CompFrame.Controls.Add(Me._LabelPS_6)
        Me.CompFrame.Controls.Add(Me._LabelPS_5)
        Me.CompFrame.Controls.Add(Me._LabelPS_4)
        Me.CompFrame.Controls.Add(Me._LabelPS_3)
        Me.CompFrame.Controls.Add(Me._LabelPS_2)
        Me.CompFrame.Controls.Add(Me._LabelPS_21)
        Me.CompFrame.Controls.Add(Me._LabelPS_22)
        Me.CompFrame.Controls.Add(Me._LabelPS_23)
        Me.CompFrame.Controls.Add(Me._LabelPS_24)
        Me.CompFrame.Controls.Add(Me._LabelPS_25)
        Me.CompFrame.Controls.Add(Me._LabelPS_26)
        Me.CompFrame.Controls.Add(Me._LabelPS_27)
        Me.CompFrame.Controls.Add(Me._LabelPS_28)
        Me.CompFrame.Controls.Add(Me._LabelPS_29)
        Me.CompFrame.Controls.Add(Me._LabelPS_30)
        Me.CompFrame.Controls.Add(Me._LabelPS_31)
        Me.CompFrame.Controls.Add(Me._LabelPS_32)
        Me.CompFrame.Controls.Add(Me._LabelPS_33)
        Me.CompFrame.Controls.Add(Me.LabelPopup)
        Me.CompFrame.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompFrame.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CompFrame.Location = New System.Drawing.Point(8, 144)
        Me.CompFrame.Name = "CompFrame"
        Me.CompFrame.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CompFrame.Size = New System.Drawing.Size(675, 512)
        Me.CompFrame.TabIndex = 1
        Me.CompFrame.TabStop = False
        Me.CompFrame.Text = "Translation"
        '
        'GroupList
        '
        Me.GroupList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.GroupList.Items.AddRange(New Object() {"Arabic", "Chinese_Simplified", "Chinese_Traditional", "Czech", "Danish", "Dutch", "English", "Finnish", "French", "German", "Greek", "Hungarian", "Icelandic", "Italian", "Japanese", "Korean", "Norwegian", "Polish", "Portuguese", "Romanian", "Russian", "Slovenian", "Spanish", "Swedish", "Turkish"})
        Me.GroupList.Location = New System.Drawing.Point(264, 80)
        Me.GroupList.Name = "GroupList"
        Me.GroupList.Size = New System.Drawing.Size(144, 22)
        Me.GroupList.TabIndex = 1
        '
        '_TextPN_2
        '
        Me._TextPN_2.AcceptsReturn = True
        Me._TextPN_2.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_2.Location = New System.Drawing.Point(104, 120)
        Me._TextPN_2.MaxLength = 0
        Me._TextPN_2.Name = "_TextPN_2"
        Me._TextPN_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_2.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_2.TabIndex = 2
        '
        '_TextPN_3
        '
        Me._TextPN_3.AcceptsReturn = True
        Me._TextPN_3.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_3.Location = New System.Drawing.Point(104, 144)
        Me._TextPN_3.MaxLength = 0
        Me._TextPN_3.Name = "_TextPN_3"
        Me._TextPN_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_3.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_3.TabIndex = 3
        '
        '_TextPN_4
        '
        Me._TextPN_4.AcceptsReturn = True
        Me._TextPN_4.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_4.Location = New System.Drawing.Point(104, 168)
        Me._TextPN_4.MaxLength = 0
        Me._TextPN_4.Name = "_TextPN_4"
        Me._TextPN_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_4.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_4.TabIndex = 4
        '
        '_TextPN_5
        '
        Me._TextPN_5.AcceptsReturn = True
        Me._TextPN_5.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_5.Location = New System.Drawing.Point(104, 192)
        Me._TextPN_5.MaxLength = 0
        Me._TextPN_5.Name = "_TextPN_5"
        Me._TextPN_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_5.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_5.TabIndex = 5
        '
        '_TextPN_6
        '
        Me._TextPN_6.AcceptsReturn = True
        Me._TextPN_6.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_6.Location = New System.Drawing.Point(104, 216)
        Me._TextPN_6.MaxLength = 0
        Me._TextPN_6.Name = "_TextPN_6"
        Me._TextPN_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_6.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_6.TabIndex = 6
        '
        '_TextPN_7
        '
        Me._TextPN_7.AcceptsReturn = True
        Me._TextPN_7.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_7.Location = New System.Drawing.Point(104, 240)
        Me._TextPN_7.MaxLength = 0
        Me._TextPN_7.Name = "_TextPN_7"
        Me._TextPN_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_7.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_7.TabIndex = 7
        '
        '_TextPN_8
        '
        Me._TextPN_8.AcceptsReturn = True
        Me._TextPN_8.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_8.Location = New System.Drawing.Point(104, 264)
        Me._TextPN_8.MaxLength = 0
        Me._TextPN_8.Name = "_TextPN_8"
        Me._TextPN_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_8.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_8.TabIndex = 8
        '
        '_TextPN_9
        '
        Me._TextPN_9.AcceptsReturn = True
        Me._TextPN_9.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_9.Location = New System.Drawing.Point(104, 288)
        Me._TextPN_9.MaxLength = 0
        Me._TextPN_9.Name = "_TextPN_9"
        Me._TextPN_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_9.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_9.TabIndex = 9
        '
        '_TextPN_10
        '
        Me._TextPN_10.AcceptsReturn = True
        Me._TextPN_10.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_10.Location = New System.Drawing.Point(104, 312)
        Me._TextPN_10.MaxLength = 0
        Me._TextPN_10.Name = "_TextPN_10"
        Me._TextPN_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_10.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_10.TabIndex = 10
        '
        '_TextPN_11
        '
        Me._TextPN_11.AcceptsReturn = True
        Me._TextPN_11.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_11.Location = New System.Drawing.Point(104, 336)
        Me._TextPN_11.MaxLength = 0
        Me._TextPN_11.Name = "_TextPN_11"
        Me._TextPN_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_11.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_11.TabIndex = 11
        '
        '_TextPN_12
        '
        Me._TextPN_12.AcceptsReturn = True
        Me._TextPN_12.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_12.Location = New System.Drawing.Point(104, 360)
        Me._TextPN_12.MaxLength = 0
        Me._TextPN_12.Name = "_TextPN_12"
        Me._TextPN_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_12.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_12.TabIndex = 12
        '
        '_TextPN_13
        '
        Me._TextPN_13.AcceptsReturn = True
        Me._TextPN_13.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_13.Location = New System.Drawing.Point(104, 384)
        Me._TextPN_13.MaxLength = 0
        Me._TextPN_13.Name = "_TextPN_13"
        Me._TextPN_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_13.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_13.TabIndex = 13
        '
        '_TextPN_14
        '
        Me._TextPN_14.AcceptsReturn = True
        Me._TextPN_14.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_14.Location = New System.Drawing.Point(104, 408)
        Me._TextPN_14.MaxLength = 0
        Me._TextPN_14.Name = "_TextPN_14"
        Me._TextPN_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_14.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_14.TabIndex = 14
        '
        '_TextPN_15
        '
        Me._TextPN_15.AcceptsReturn = True
        Me._TextPN_15.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_15.Location = New System.Drawing.Point(104, 432)
        Me._TextPN_15.MaxLength = 0
        Me._TextPN_15.Name = "_TextPN_15"
        Me._TextPN_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_15.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_15.TabIndex = 15
        '
        '_TextPN_16
        '
        Me._TextPN_16.AcceptsReturn = True
        Me._TextPN_16.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_16.Location = New System.Drawing.Point(104, 456)
        Me._TextPN_16.MaxLength = 0
        Me._TextPN_16.Name = "_TextPN_16"
        Me._TextPN_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_16.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_16.TabIndex = 16
        '
        '_TextPN_17
        '
        Me._TextPN_17.AcceptsReturn = True
        Me._TextPN_17.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_17.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_17.Location = New System.Drawing.Point(104, 480)
        Me._TextPN_17.MaxLength = 0
        Me._TextPN_17.Name = "_TextPN_17"
        Me._TextPN_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_17.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_17.TabIndex = 17
        '
        '_TextPN_18
        '
        Me._TextPN_18.AcceptsReturn = True
        Me._TextPN_18.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_18.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_18.Location = New System.Drawing.Point(480, 120)
        Me._TextPN_18.MaxLength = 0
        Me._TextPN_18.Name = "_TextPN_18"
        Me._TextPN_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_18.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_18.TabIndex = 18
        '
        '_TextPN_19
        '
        Me._TextPN_19.AcceptsReturn = True
        Me._TextPN_19.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_19.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_19.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_19.Location = New System.Drawing.Point(480, 144)
        Me._TextPN_19.MaxLength = 0
        Me._TextPN_19.Name = "_TextPN_19"
        Me._TextPN_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_19.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_19.TabIndex = 19
        '
        '_TextPN_20
        '
        Me._TextPN_20.AcceptsReturn = True
        Me._TextPN_20.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_20.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_20.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_20.Location = New System.Drawing.Point(480, 168)
        Me._TextPN_20.MaxLength = 0
        Me._TextPN_20.Name = "_TextPN_20"
        Me._TextPN_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_20.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_20.TabIndex = 20
        '
        '_TextPN_21
        '
        Me._TextPN_21.AcceptsReturn = True
        Me._TextPN_21.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_21.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_21.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_21.Location = New System.Drawing.Point(480, 192)
        Me._TextPN_21.MaxLength = 0
        Me._TextPN_21.Name = "_TextPN_21"
        Me._TextPN_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_21.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_21.TabIndex = 21
        '
        '_TextPN_22
        '
        Me._TextPN_22.AcceptsReturn = True
        Me._TextPN_22.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_22.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_22.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_22.Location = New System.Drawing.Point(480, 216)
        Me._TextPN_22.MaxLength = 0
        Me._TextPN_22.Name = "_TextPN_22"
        Me._TextPN_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_22.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_22.TabIndex = 22
        '
        '_TextPN_23
        '
        Me._TextPN_23.AcceptsReturn = True
        Me._TextPN_23.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_23.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_23.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_23.Location = New System.Drawing.Point(480, 240)
        Me._TextPN_23.MaxLength = 0
        Me._TextPN_23.Name = "_TextPN_23"
        Me._TextPN_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_23.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_23.TabIndex = 23
        '
        '_TextPN_24
        '
        Me._TextPN_24.AcceptsReturn = True
        Me._TextPN_24.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_24.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_24.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_24.Location = New System.Drawing.Point(480, 264)
        Me._TextPN_24.MaxLength = 0
        Me._TextPN_24.Name = "_TextPN_24"
        Me._TextPN_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_24.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_24.TabIndex = 24
        '
        '_TextPN_25
        '
        Me._TextPN_25.AcceptsReturn = True
        Me._TextPN_25.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_25.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_25.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_25.Location = New System.Drawing.Point(480, 288)
        Me._TextPN_25.MaxLength = 0
        Me._TextPN_25.Name = "_TextPN_25"
        Me._TextPN_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_25.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_25.TabIndex = 25
        '
        '_TextPN_26
        '
        Me._TextPN_26.AcceptsReturn = True
        Me._TextPN_26.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_26.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_26.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_26.Location = New System.Drawing.Point(480, 312)
        Me._TextPN_26.MaxLength = 0
        Me._TextPN_26.Name = "_TextPN_26"
        Me._TextPN_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_26.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_26.TabIndex = 26
        '
        '_TextPN_27
        '
        Me._TextPN_27.AcceptsReturn = True
        Me._TextPN_27.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_27.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_27.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_27.Location = New System.Drawing.Point(480, 336)
        Me._TextPN_27.MaxLength = 0
        Me._TextPN_27.Name = "_TextPN_27"
        Me._TextPN_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_27.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_27.TabIndex = 27
        '
        '_TextPN_28
        '
        Me._TextPN_28.AcceptsReturn = True
        Me._TextPN_28.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_28.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_28.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_28.Location = New System.Drawing.Point(480, 360)
        Me._TextPN_28.MaxLength = 0
        Me._TextPN_28.Name = "_TextPN_28"
        Me._TextPN_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_28.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_28.TabIndex = 28
        '
        '_TextPN_29
        '
        Me._TextPN_29.AcceptsReturn = True
        Me._TextPN_29.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_29.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_29.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_29.Location = New System.Drawing.Point(480, 384)
        Me._TextPN_29.MaxLength = 0
        Me._TextPN_29.Name = "_TextPN_29"
        Me._TextPN_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_29.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_29.TabIndex = 29
        '
        '_TextPN_30
        '
        Me._TextPN_30.AcceptsReturn = True
        Me._TextPN_30.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_30.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_30.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_30.Location = New System.Drawing.Point(480, 408)
        Me._TextPN_30.MaxLength = 0
        Me._TextPN_30.Name = "_TextPN_30"
        Me._TextPN_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_30.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_30.TabIndex = 30
        '
        '_TextPN_31
        '
        Me._TextPN_31.AcceptsReturn = True
        Me._TextPN_31.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_31.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_31.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_31.Location = New System.Drawing.Point(480, 432)
        Me._TextPN_31.MaxLength = 0
        Me._TextPN_31.Name = "_TextPN_31"
        Me._TextPN_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_31.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_31.TabIndex = 31
        '
        '_TextPN_32
        '
        Me._TextPN_32.AcceptsReturn = True
        Me._TextPN_32.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_32.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_32.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_32.Location = New System.Drawing.Point(480, 456)
        Me._TextPN_32.MaxLength = 0
        Me._TextPN_32.Name = "_TextPN_32"
        Me._TextPN_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_32.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_32.TabIndex = 32
        '
        '_TextPN_33
        '
        Me._TextPN_33.AcceptsReturn = True
        Me._TextPN_33.BackColor = System.Drawing.SystemColors.Window
        Me._TextPN_33.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._TextPN_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._TextPN_33.ForeColor = System.Drawing.SystemColors.WindowText
        Me._TextPN_33.Location = New System.Drawing.Point(480, 480)
        Me._TextPN_33.MaxLength = 0
        Me._TextPN_33.Name = "_TextPN_33"
        Me._TextPN_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._TextPN_33.Size = New System.Drawing.Size(185, 20)
        Me._TextPN_33.TabIndex = 33
        '
        '_LabelPS_20
        '
        Me._LabelPS_20.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_20.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_20.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_20.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_20.Location = New System.Drawing.Point(320, 168)
        Me._LabelPS_20.Name = "_LabelPS_20"
        Me._LabelPS_20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_20.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_20.TabIndex = 65
        Me._LabelPS_20.Text = "Group"
        '
        '_LabelPS_19
        '
        Me._LabelPS_19.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_19.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_19.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_19.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_19.Location = New System.Drawing.Point(320, 144)
        Me._LabelPS_19.Name = "_LabelPS_19"
        Me._LabelPS_19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_19.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_19.TabIndex = 64
        Me._LabelPS_19.Text = "Cost"
        '
        '_LabelPS_18
        '
        Me._LabelPS_18.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_18.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_18.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_18.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_18.Location = New System.Drawing.Point(320, 120)
        Me._LabelPS_18.Name = "_LabelPS_18"
        Me._LabelPS_18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_18.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_18.TabIndex = 63
        Me._LabelPS_18.Text = "Savings"
        '
        '_LabelPS_17
        '
        Me._LabelPS_17.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_17.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_17.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_17.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_17.Location = New System.Drawing.Point(8, 480)
        Me._LabelPS_17.Name = "_LabelPS_17"
        Me._LabelPS_17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_17.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_17.TabIndex = 62
        Me._LabelPS_17.Text = "Color"
        '
        '_LabelPS_16
        '
        Me._LabelPS_16.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_16.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_16.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_16.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_16.Location = New System.Drawing.Point(8, 456)
        Me._LabelPS_16.Name = "_LabelPS_16"
        Me._LabelPS_16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_16.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_16.TabIndex = 61
        Me._LabelPS_16.Text = "Duplex"
        '
        '_LabelPS_15
        '
        Me._LabelPS_15.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_15.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_15.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_15.Location = New System.Drawing.Point(8, 432)
        Me._LabelPS_15.Name = "_LabelPS_15"
        Me._LabelPS_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_15.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_15.TabIndex = 60
        Me._LabelPS_15.Text = "Pages"
        '
        '_LabelPS_14
        '
        Me._LabelPS_14.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_14.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_14.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_14.Location = New System.Drawing.Point(8, 408)
        Me._LabelPS_14.Name = "_LabelPS_14"
        Me._LabelPS_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_14.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_14.TabIndex = 59
        Me._LabelPS_14.Text = "Date"
        '
        '_LabelPS_13
        '
        Me._LabelPS_13.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_13.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_13.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_13.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_13.Location = New System.Drawing.Point(8, 384)
        Me._LabelPS_13.Name = "_LabelPS_13"
        Me._LabelPS_13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_13.Size = New System.Drawing.Size(91, 17)
        Me._LabelPS_13.TabIndex = 58
        Me._LabelPS_13.Text = "Submitted"
        '
        '_LabelPS_12
        '
        Me._LabelPS_12.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_12.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_12.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_12.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_12.Location = New System.Drawing.Point(8, 360)
        Me._LabelPS_12.Name = "_LabelPS_12"
        Me._LabelPS_12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_12.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_12.TabIndex = 57
        Me._LabelPS_12.Text = "User"
        '
        '_LabelPS_11
        '
        Me._LabelPS_11.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_11.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_11.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_11.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_11.Location = New System.Drawing.Point(8, 336)
        Me._LabelPS_11.Name = "_LabelPS_11"
        Me._LabelPS_11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_11.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_11.TabIndex = 56
        Me._LabelPS_11.Text = "Client"
        '
        '_LabelPS_10
        '
        Me._LabelPS_10.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_10.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_10.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_10.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_10.Location = New System.Drawing.Point(8, 312)
        Me._LabelPS_10.Name = "_LabelPS_10"
        Me._LabelPS_10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_10.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_10.TabIndex = 55
        Me._LabelPS_10.Text = "Square Feet"
        '
        '_LabelPS_9
        '
        Me._LabelPS_9.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_9.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_9.Location = New System.Drawing.Point(8, 288)
        Me._LabelPS_9.Name = "_LabelPS_9"
        Me._LabelPS_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_9.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_9.TabIndex = 54
        Me._LabelPS_9.Text = "Plotter"
        '
        '_LabelPS_8
        '
        Me._LabelPS_8.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_8.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_8.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_8.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_8.Location = New System.Drawing.Point(8, 264)
        Me._LabelPS_8.Name = "_LabelPS_8"
        Me._LabelPS_8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_8.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_8.TabIndex = 53
        Me._LabelPS_8.Text = "Printer"
        '
        '_LabelPS_7
        '
        Me._LabelPS_7.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_7.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_7.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_7.Location = New System.Drawing.Point(8, 240)
        Me._LabelPS_7.Name = "_LabelPS_7"
        Me._LabelPS_7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_7.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_7.TabIndex = 52
        Me._LabelPS_7.Text = "Document"
        '
        '_LabelPS_6
        '
        Me._LabelPS_6.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_6.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_6.Location = New System.Drawing.Point(8, 216)
        Me._LabelPS_6.Name = "_LabelPS_6"
        Me._LabelPS_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_6.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_6.TabIndex = 51
        Me._LabelPS_6.Text = "Computer"
        '
        '_LabelPS_5
        '
        Me._LabelPS_5.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_5.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_5.Location = New System.Drawing.Point(8, 192)
        Me._LabelPS_5.Name = "_LabelPS_5"
        Me._LabelPS_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_5.Size = New System.Drawing.Size(80, 17)
        Me._LabelPS_5.TabIndex = 50
        Me._LabelPS_5.Text = "Total"
        '
        '_LabelPS_4
        '
        Me._LabelPS_4.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_4.Location = New System.Drawing.Point(8, 168)
        Me._LabelPS_4.Name = "_LabelPS_4"
        Me._LabelPS_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_4.Size = New System.Drawing.Size(96, 17)
        Me._LabelPS_4.TabIndex = 49
        Me._LabelPS_4.Text = "Report Description"
        '
        '_LabelPS_3
        '
        Me._LabelPS_3.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_3.Location = New System.Drawing.Point(8, 144)
        Me._LabelPS_3.Name = "_LabelPS_3"
        Me._LabelPS_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_3.Size = New System.Drawing.Size(80, 17)
        Me._LabelPS_3.TabIndex = 48
        Me._LabelPS_3.Text = "Last Modified"
        '
        '_LabelPS_2
        '
        Me._LabelPS_2.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_2.Location = New System.Drawing.Point(8, 120)
        Me._LabelPS_2.Name = "_LabelPS_2"
        Me._LabelPS_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_2.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_2.TabIndex = 47
        Me._LabelPS_2.Text = "Printed Date"
        '
        '_LabelPS_21
        '
        Me._LabelPS_21.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_21.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_21.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_21.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_21.Location = New System.Drawing.Point(320, 192)
        Me._LabelPS_21.Name = "_LabelPS_21"
        Me._LabelPS_21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_21.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_21.TabIndex = 46
        Me._LabelPS_21.Text = "Paper Width"
        '
        '_LabelPS_22
        '
        Me._LabelPS_22.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_22.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_22.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_22.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_22.Location = New System.Drawing.Point(320, 216)
        Me._LabelPS_22.Name = "_LabelPS_22"
        Me._LabelPS_22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_22.Size = New System.Drawing.Size(88, 17)
        Me._LabelPS_22.TabIndex = 45
        Me._LabelPS_22.Text = "Paper Length"
        '
        '_LabelPS_23
        '
        Me._LabelPS_23.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_23.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_23.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_23.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_23.Location = New System.Drawing.Point(320, 240)
        Me._LabelPS_23.Name = "_LabelPS_23"
        Me._LabelPS_23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_23.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_23.TabIndex = 44
        Me._LabelPS_23.Text = "Paper Size"
        '
        '_LabelPS_24
        '
        Me._LabelPS_24.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_24.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_24.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_24.Location = New System.Drawing.Point(320, 264)
        Me._LabelPS_24.Name = "_LabelPS_24"
        Me._LabelPS_24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_24.Size = New System.Drawing.Size(115, 17)
        Me._LabelPS_24.TabIndex = 43
        Me._LabelPS_24.Text = "Sum of Total Pages"
        '
        '_LabelPS_25
        '
        Me._LabelPS_25.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_25.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_25.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_25.Location = New System.Drawing.Point(320, 288)
        Me._LabelPS_25.Name = "_LabelPS_25"
        Me._LabelPS_25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_25.Size = New System.Drawing.Size(136, 17)
        Me._LabelPS_25.TabIndex = 42
        Me._LabelPS_25.Text = "Sum of Total Square Feet"
        '
        '_LabelPS_26
        '
        Me._LabelPS_26.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_26.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_26.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_26.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_26.Location = New System.Drawing.Point(320, 312)
        Me._LabelPS_26.Name = "_LabelPS_26"
        Me._LabelPS_26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_26.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_26.TabIndex = 41
        Me._LabelPS_26.Text = "by"
        '
        '_LabelPS_27
        '
        Me._LabelPS_27.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_27.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_27.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_27.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_27.Location = New System.Drawing.Point(320, 336)
        Me._LabelPS_27.Name = "_LabelPS_27"
        Me._LabelPS_27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_27.Size = New System.Drawing.Size(67, 17)
        Me._LabelPS_27.TabIndex = 40
        Me._LabelPS_27.Text = "Graph"
        '
        '_LabelPS_28
        '
        Me._LabelPS_28.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_28.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_28.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_28.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_28.Location = New System.Drawing.Point(320, 360)
        Me._LabelPS_28.Name = "_LabelPS_28"
        Me._LabelPS_28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_28.Size = New System.Drawing.Size(147, 17)
        Me._LabelPS_28.TabIndex = 39
        Me._LabelPS_28.Text = "Printed Jobs / Cost Top Five"
        '
        '_LabelPS_29
        '
        Me._LabelPS_29.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_29.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_29.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_29.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_29.Location = New System.Drawing.Point(320, 384)
        Me._LabelPS_29.Name = "_LabelPS_29"
        Me._LabelPS_29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_29.Size = New System.Drawing.Size(147, 17)
        Me._LabelPS_29.TabIndex = 38
        Me._LabelPS_29.Text = "Printed Jobs / Cost Summary"
        '
        '_LabelPS_30
        '
        Me._LabelPS_30.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_30.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_30.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_30.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_30.Location = New System.Drawing.Point(320, 408)
        Me._LabelPS_30.Name = "_LabelPS_30"
        Me._LabelPS_30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_30.Size = New System.Drawing.Size(144, 17)
        Me._LabelPS_30.TabIndex = 37
        Me._LabelPS_30.Text = "Printed Jobs / Cost Detail"
        '
        '_LabelPS_31
        '
        Me._LabelPS_31.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_31.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_31.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_31.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_31.Location = New System.Drawing.Point(320, 432)
        Me._LabelPS_31.Name = "_LabelPS_31"
        Me._LabelPS_31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_31.Size = New System.Drawing.Size(168, 17)
        Me._LabelPS_31.TabIndex = 36
        Me._LabelPS_31.Text = "Deleted Jobs / Savings Summary"
        '
        '_LabelPS_32
        '
        Me._LabelPS_32.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_32.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_32.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_32.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_32.Location = New System.Drawing.Point(320, 456)
        Me._LabelPS_32.Name = "_LabelPS_32"
        Me._LabelPS_32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_32.Size = New System.Drawing.Size(155, 17)
        Me._LabelPS_32.TabIndex = 35
        Me._LabelPS_32.Text = "Deleted Jobs / Savings Detail"
        '
        '_LabelPS_33
        '
        Me._LabelPS_33.BackColor = System.Drawing.SystemColors.Control
        Me._LabelPS_33.Cursor = System.Windows.Forms.Cursors.Default
        Me._LabelPS_33.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LabelPS_33.ForeColor = System.Drawing.SystemColors.ControlText
        Me._LabelPS_33.Location = New System.Drawing.Point(320, 480)
        Me._LabelPS_33.Name = "_LabelPS_33"
        Me._LabelPS_33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LabelPS_33.Size = New System.Drawing.Size(139, 17)
        Me._LabelPS_33.TabIndex = 34
        Me._LabelPS_33.Text = "Customized"
        '
        'LabelPopup
        '
        Me.LabelPopup.BackColor = System.Drawing.SystemColors.Control
        Me.LabelPopup.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelPopup.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelPopup.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelPopup.Location = New System.Drawing.Point(8, 16)
        Me.LabelPopup.Name = "LabelPopup"
        Me.LabelPopup.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelPopup.Size = New System.Drawing.Size(661, 64)
        Me.LabelPopup.TabIndex = 33
        Me.LabelPopup.Text = resources.GetString("LabelPopup.Text")
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(608, 664)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(75, 23)
        Me.Cancel.TabIndex = 35
        Me.Cancel.Text = "Cancel"
        '
        'Save
        '
        Me.Save.Location = New System.Drawing.Point(512, 664)
        Me.Save.Name = "Save"
        Me.Save.Size = New System.Drawing.Size(75, 23)
        Me.Save.TabIndex = 34
        Me.Save.Text = "OK"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.btnConnect)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.SqlSel)
        Me.GroupBox1.Controls.Add(Me.AccessSel)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(675, 130)
        Me.GroupBox1.TabIndex = 36
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Database"
        '
        'TextBox6
        '
        Me.TextBox6.Enabled = False
        Me.TextBox6.Location = New System.Drawing.Point(464, 96)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(200, 20)
        Me.TextBox6.TabIndex = 36
        '
        'btnConnect
        '
        Me.btnConnect.Location = New System.Drawing.Point(568, 16)
        Me.btnConnect.Name = "btnConnect"
        Me.btnConnect.Size = New System.Drawing.Size(96, 23)
        Me.btnConnect.TabIndex = 7
        Me.btnConnect.Text = "Test Connection"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(328, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Status"
        '
        'TextBox5
        '
        Me.TextBox5.Enabled = False
        Me.TextBox5.Location = New System.Drawing.Point(464, 69)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(200, 20)
        Me.TextBox5.TabIndex = 11
        Me.TextBox5.Text = "SQL Server Authentication"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(464, 45)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(200, 20)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Text = "PrintSaver"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Password"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Login"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(328, 69)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Authentication"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(328, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Database Name (Default)"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "SQL Server Name"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(112, 93)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3.TabIndex = 5
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(112, 69)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.TabIndex = 4
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(112, 45)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.TabIndex = 3
        '
        'SqlSel
        '
        Me.SqlSel.Location = New System.Drawing.Point(112, 16)
        Me.SqlSel.Name = "SqlSel"
        Me.SqlSel.Size = New System.Drawing.Size(104, 24)
        Me.SqlSel.TabIndex = 2
        Me.SqlSel.Text = "MS SQL Server"
        '
        'AccessSel
        '
        Me.AccessSel.Location = New System.Drawing.Point(8, 16)
        Me.AccessSel.Name = "AccessSel"
        Me.AccessSel.Size = New System.Drawing.Size(104, 24)
        Me.AccessSel.TabIndex = 1
        Me.AccessSel.Text = "MS Access"
        '
        'Translation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(690, 689)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.Save)
        Me.Controls.Add(Me.CompFrame)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Translation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Settings"
        Me.CompFrame.ResumeLayout(False)
        Me.CompFrame.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
