Partial Class frm40
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm40))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Panel14 = New System.Windows.Forms.Panel()
        Me.Panel15 = New System.Windows.Forms.Panel()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Panel19 = New System.Windows.Forms.Panel()
        Me.Panel21 = New System.Windows.Forms.Panel()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Panel27 = New System.Windows.Forms.Panel()
        Me.Panel28 = New System.Windows.Forms.Panel()
        Me.Panel29 = New System.Windows.Forms.Panel()
        Me.Panel30 = New System.Windows.Forms.Panel()
        Me.Panel39 = New System.Windows.Forms.Panel()
        Me.Panel40 = New System.Windows.Forms.Panel()
        Me.Panel41 = New System.Windows.Forms.Panel()
        Me.Panel42 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.Panel31 = New System.Windows.Forms.Panel()
        Me.Panel32 = New System.Windows.Forms.Panel()
        Me.Panel33 = New System.Windows.Forms.Panel()
        Me.Panel34 = New System.Windows.Forms.Panel()
        Me.Panel44 = New System.Windows.Forms.Panel()
        Me.Panel45 = New System.Windows.Forms.Panel()
        Me.Panel46 = New System.Windows.Forms.Panel()
        Me.Panel47 = New System.Windows.Forms.Panel()
        Me.Panel48 = New System.Windows.Forms.Panel()
        Me.txtFB1 = New System.Windows.Forms.Label()
        Me.txtFB2 = New System.Windows.Forms.Label()
        Me.txtFB3 = New System.Windows.Forms.Label()
        Me.txtFB4 = New System.Windows.Forms.Label()
        Me.txtFB8 = New System.Windows.Forms.Label()
        Me.txtFB7 = New System.Windows.Forms.Label()
        Me.txtFB6 = New System.Windows.Forms.Label()
        Me.txtFB5 = New System.Windows.Forms.Label()
        Me.txtFB16 = New System.Windows.Forms.Label()
        Me.txtFB15 = New System.Windows.Forms.Label()
        Me.txtFB14 = New System.Windows.Forms.Label()
        Me.txtFB13 = New System.Windows.Forms.Label()
        Me.txtFB12 = New System.Windows.Forms.Label()
        Me.txtFB11 = New System.Windows.Forms.Label()
        Me.txtFB10 = New System.Windows.Forms.Label()
        Me.txtFB9 = New System.Windows.Forms.Label()
        Me.txtFB24 = New System.Windows.Forms.Label()
        Me.txtFB23 = New System.Windows.Forms.Label()
        Me.txtFB22 = New System.Windows.Forms.Label()
        Me.txtFB21 = New System.Windows.Forms.Label()
        Me.txtFB20 = New System.Windows.Forms.Label()
        Me.txtFB19 = New System.Windows.Forms.Label()
        Me.txtFB18 = New System.Windows.Forms.Label()
        Me.txtFB17 = New System.Windows.Forms.Label()
        Me.txtFB32 = New System.Windows.Forms.Label()
        Me.txtFB31 = New System.Windows.Forms.Label()
        Me.txtFB30 = New System.Windows.Forms.Label()
        Me.txtFB29 = New System.Windows.Forms.Label()
        Me.txtFB28 = New System.Windows.Forms.Label()
        Me.txtFB27 = New System.Windows.Forms.Label()
        Me.txtFB26 = New System.Windows.Forms.Label()
        Me.txtFB25 = New System.Windows.Forms.Label()
        Me.txtFB40 = New System.Windows.Forms.Label()
        Me.txtFB39 = New System.Windows.Forms.Label()
        Me.txtFB38 = New System.Windows.Forms.Label()
        Me.txtFB37 = New System.Windows.Forms.Label()
        Me.txtFB36 = New System.Windows.Forms.Label()
        Me.txtFB35 = New System.Windows.Forms.Label()
        Me.txtFB34 = New System.Windows.Forms.Label()
        Me.txtFB33 = New System.Windows.Forms.Label()
        Me.MyFB40 = New Matrix_V3.MyFlashButton()
        Me.MyFB32 = New Matrix_V3.MyFlashButton()
        Me.MyFB24 = New Matrix_V3.MyFlashButton()
        Me.MyFB16 = New Matrix_V3.MyFlashButton()
        Me.MyFB8 = New Matrix_V3.MyFlashButton()
        Me.MyFB39 = New Matrix_V3.MyFlashButton()
        Me.MyFB31 = New Matrix_V3.MyFlashButton()
        Me.MyFB23 = New Matrix_V3.MyFlashButton()
        Me.MyFB15 = New Matrix_V3.MyFlashButton()
        Me.MyFB7 = New Matrix_V3.MyFlashButton()
        Me.MyFB38 = New Matrix_V3.MyFlashButton()
        Me.MyFB37 = New Matrix_V3.MyFlashButton()
        Me.MyFB36 = New Matrix_V3.MyFlashButton()
        Me.MyFB35 = New Matrix_V3.MyFlashButton()
        Me.MyFB34 = New Matrix_V3.MyFlashButton()
        Me.MyFB33 = New Matrix_V3.MyFlashButton()
        Me.MyFB30 = New Matrix_V3.MyFlashButton()
        Me.MyFB29 = New Matrix_V3.MyFlashButton()
        Me.MyFB22 = New Matrix_V3.MyFlashButton()
        Me.MyFB21 = New Matrix_V3.MyFlashButton()
        Me.MyFB14 = New Matrix_V3.MyFlashButton()
        Me.MyFB13 = New Matrix_V3.MyFlashButton()
        Me.MyFB6 = New Matrix_V3.MyFlashButton()
        Me.MyFB5 = New Matrix_V3.MyFlashButton()
        Me.MyFB28 = New Matrix_V3.MyFlashButton()
        Me.MyFB27 = New Matrix_V3.MyFlashButton()
        Me.MyFB26 = New Matrix_V3.MyFlashButton()
        Me.MyFB25 = New Matrix_V3.MyFlashButton()
        Me.MyFB20 = New Matrix_V3.MyFlashButton()
        Me.MyFB19 = New Matrix_V3.MyFlashButton()
        Me.MyFB18 = New Matrix_V3.MyFlashButton()
        Me.MyFB17 = New Matrix_V3.MyFlashButton()
        Me.MyFB12 = New Matrix_V3.MyFlashButton()
        Me.MyFB11 = New Matrix_V3.MyFlashButton()
        Me.MyFB10 = New Matrix_V3.MyFlashButton()
        Me.MyFB9 = New Matrix_V3.MyFlashButton()
        Me.MyFB4 = New Matrix_V3.MyFlashButton()
        Me.MyFB3 = New Matrix_V3.MyFlashButton()
        Me.MyFB2 = New Matrix_V3.MyFlashButton()
        Me.MyFB1 = New Matrix_V3.MyFlashButton()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel11.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel14.SuspendLayout()
        Me.Panel15.SuspendLayout()
        Me.Panel16.SuspendLayout()
        Me.Panel18.SuspendLayout()
        Me.Panel19.SuspendLayout()
        Me.Panel21.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel24.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel27.SuspendLayout()
        Me.Panel28.SuspendLayout()
        Me.Panel29.SuspendLayout()
        Me.Panel30.SuspendLayout()
        Me.Panel39.SuspendLayout()
        Me.Panel40.SuspendLayout()
        Me.Panel41.SuspendLayout()
        Me.Panel42.SuspendLayout()
        Me.Panel20.SuspendLayout()
        Me.Panel31.SuspendLayout()
        Me.Panel32.SuspendLayout()
        Me.Panel33.SuspendLayout()
        Me.Panel34.SuspendLayout()
        Me.Panel44.SuspendLayout()
        Me.Panel45.SuspendLayout()
        Me.Panel46.SuspendLayout()
        Me.Panel47.SuspendLayout()
        Me.Panel48.SuspendLayout()
        CType(Me.MyFB40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MyFB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.MyFB1)
        Me.Panel1.Location = New System.Drawing.Point(23, 22)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(71, 59)
        Me.Panel1.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.MyFB2)
        Me.Panel2.Location = New System.Drawing.Point(109, 22)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(71, 59)
        Me.Panel2.TabIndex = 7
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Black
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.MyFB4)
        Me.Panel3.Location = New System.Drawing.Point(284, 20)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(71, 59)
        Me.Panel3.TabIndex = 9
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Black
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.MyFB3)
        Me.Panel4.Location = New System.Drawing.Point(197, 21)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(71, 59)
        Me.Panel4.TabIndex = 8
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Black
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.MyFB12)
        Me.Panel5.Location = New System.Drawing.Point(285, 127)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(71, 59)
        Me.Panel5.TabIndex = 13
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.Black
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.MyFB11)
        Me.Panel6.Location = New System.Drawing.Point(198, 128)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(71, 59)
        Me.Panel6.TabIndex = 12
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.Black
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(Me.MyFB10)
        Me.Panel7.Location = New System.Drawing.Point(110, 129)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(71, 59)
        Me.Panel7.TabIndex = 11
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.Black
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.MyFB9)
        Me.Panel8.Location = New System.Drawing.Point(24, 129)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(71, 59)
        Me.Panel8.TabIndex = 10
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.Black
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.MyFB28)
        Me.Panel9.Location = New System.Drawing.Point(287, 335)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(71, 59)
        Me.Panel9.TabIndex = 21
        '
        'Panel10
        '
        Me.Panel10.BackColor = System.Drawing.Color.Black
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.MyFB27)
        Me.Panel10.Location = New System.Drawing.Point(200, 336)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(71, 59)
        Me.Panel10.TabIndex = 20
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Black
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.MyFB26)
        Me.Panel11.Location = New System.Drawing.Point(112, 337)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(71, 59)
        Me.Panel11.TabIndex = 19
        '
        'Panel12
        '
        Me.Panel12.BackColor = System.Drawing.Color.Black
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.MyFB25)
        Me.Panel12.Location = New System.Drawing.Point(26, 337)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(71, 59)
        Me.Panel12.TabIndex = 18
        '
        'Panel13
        '
        Me.Panel13.BackColor = System.Drawing.Color.Black
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.MyFB20)
        Me.Panel13.Location = New System.Drawing.Point(286, 233)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(71, 59)
        Me.Panel13.TabIndex = 17
        '
        'Panel14
        '
        Me.Panel14.BackColor = System.Drawing.Color.Black
        Me.Panel14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel14.Controls.Add(Me.MyFB19)
        Me.Panel14.Location = New System.Drawing.Point(199, 234)
        Me.Panel14.Name = "Panel14"
        Me.Panel14.Size = New System.Drawing.Size(71, 59)
        Me.Panel14.TabIndex = 16
        '
        'Panel15
        '
        Me.Panel15.BackColor = System.Drawing.Color.Black
        Me.Panel15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel15.Controls.Add(Me.MyFB18)
        Me.Panel15.Location = New System.Drawing.Point(111, 235)
        Me.Panel15.Name = "Panel15"
        Me.Panel15.Size = New System.Drawing.Size(71, 59)
        Me.Panel15.TabIndex = 15
        '
        'Panel16
        '
        Me.Panel16.BackColor = System.Drawing.Color.Black
        Me.Panel16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel16.Controls.Add(Me.MyFB17)
        Me.Panel16.Location = New System.Drawing.Point(25, 235)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(71, 59)
        Me.Panel16.TabIndex = 14
        '
        'Panel18
        '
        Me.Panel18.BackColor = System.Drawing.Color.Black
        Me.Panel18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel18.Controls.Add(Me.MyFB30)
        Me.Panel18.Location = New System.Drawing.Point(463, 335)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(71, 59)
        Me.Panel18.TabIndex = 32
        '
        'Panel19
        '
        Me.Panel19.BackColor = System.Drawing.Color.Black
        Me.Panel19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel19.Controls.Add(Me.MyFB29)
        Me.Panel19.Location = New System.Drawing.Point(375, 334)
        Me.Panel19.Name = "Panel19"
        Me.Panel19.Size = New System.Drawing.Size(71, 59)
        Me.Panel19.TabIndex = 31
        '
        'Panel21
        '
        Me.Panel21.BackColor = System.Drawing.Color.Black
        Me.Panel21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel21.Controls.Add(Me.MyFB22)
        Me.Panel21.Location = New System.Drawing.Point(462, 233)
        Me.Panel21.Name = "Panel21"
        Me.Panel21.Size = New System.Drawing.Size(71, 59)
        Me.Panel21.TabIndex = 29
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.Color.Black
        Me.Panel22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel22.Controls.Add(Me.MyFB21)
        Me.Panel22.Location = New System.Drawing.Point(374, 232)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(71, 59)
        Me.Panel22.TabIndex = 28
        '
        'Panel24
        '
        Me.Panel24.BackColor = System.Drawing.Color.Black
        Me.Panel24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel24.Controls.Add(Me.MyFB14)
        Me.Panel24.Location = New System.Drawing.Point(461, 127)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(71, 59)
        Me.Panel24.TabIndex = 26
        '
        'Panel25
        '
        Me.Panel25.BackColor = System.Drawing.Color.Black
        Me.Panel25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel25.Controls.Add(Me.MyFB13)
        Me.Panel25.Location = New System.Drawing.Point(373, 126)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(71, 59)
        Me.Panel25.TabIndex = 25
        '
        'Panel27
        '
        Me.Panel27.BackColor = System.Drawing.Color.Black
        Me.Panel27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel27.Controls.Add(Me.MyFB6)
        Me.Panel27.Location = New System.Drawing.Point(460, 20)
        Me.Panel27.Name = "Panel27"
        Me.Panel27.Size = New System.Drawing.Size(71, 59)
        Me.Panel27.TabIndex = 23
        '
        'Panel28
        '
        Me.Panel28.BackColor = System.Drawing.Color.Black
        Me.Panel28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel28.Controls.Add(Me.MyFB5)
        Me.Panel28.Location = New System.Drawing.Point(372, 19)
        Me.Panel28.Name = "Panel28"
        Me.Panel28.Size = New System.Drawing.Size(71, 59)
        Me.Panel28.TabIndex = 22
        '
        'Panel29
        '
        Me.Panel29.BackColor = System.Drawing.Color.Black
        Me.Panel29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel29.Controls.Add(Me.MyFB38)
        Me.Panel29.Location = New System.Drawing.Point(463, 444)
        Me.Panel29.Name = "Panel29"
        Me.Panel29.Size = New System.Drawing.Size(71, 59)
        Me.Panel29.TabIndex = 46
        '
        'Panel30
        '
        Me.Panel30.BackColor = System.Drawing.Color.Black
        Me.Panel30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel30.Controls.Add(Me.MyFB37)
        Me.Panel30.Location = New System.Drawing.Point(375, 443)
        Me.Panel30.Name = "Panel30"
        Me.Panel30.Size = New System.Drawing.Size(71, 59)
        Me.Panel30.TabIndex = 45
        '
        'Panel39
        '
        Me.Panel39.BackColor = System.Drawing.Color.Black
        Me.Panel39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel39.Controls.Add(Me.MyFB36)
        Me.Panel39.Location = New System.Drawing.Point(287, 444)
        Me.Panel39.Name = "Panel39"
        Me.Panel39.Size = New System.Drawing.Size(71, 59)
        Me.Panel39.TabIndex = 36
        '
        'Panel40
        '
        Me.Panel40.BackColor = System.Drawing.Color.Black
        Me.Panel40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel40.Controls.Add(Me.MyFB35)
        Me.Panel40.Location = New System.Drawing.Point(200, 445)
        Me.Panel40.Name = "Panel40"
        Me.Panel40.Size = New System.Drawing.Size(71, 59)
        Me.Panel40.TabIndex = 35
        '
        'Panel41
        '
        Me.Panel41.BackColor = System.Drawing.Color.Black
        Me.Panel41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel41.Controls.Add(Me.MyFB34)
        Me.Panel41.Location = New System.Drawing.Point(112, 446)
        Me.Panel41.Name = "Panel41"
        Me.Panel41.Size = New System.Drawing.Size(71, 59)
        Me.Panel41.TabIndex = 34
        '
        'Panel42
        '
        Me.Panel42.BackColor = System.Drawing.Color.Black
        Me.Panel42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel42.Controls.Add(Me.MyFB33)
        Me.Panel42.Location = New System.Drawing.Point(26, 446)
        Me.Panel42.Name = "Panel42"
        Me.Panel42.Size = New System.Drawing.Size(71, 59)
        Me.Panel42.TabIndex = 33
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.Color.Black
        Me.Panel20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel20.Controls.Add(Me.MyFB39)
        Me.Panel20.Location = New System.Drawing.Point(555, 444)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(71, 59)
        Me.Panel20.TabIndex = 53
        '
        'Panel31
        '
        Me.Panel31.BackColor = System.Drawing.Color.Black
        Me.Panel31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel31.Controls.Add(Me.MyFB31)
        Me.Panel31.Location = New System.Drawing.Point(555, 335)
        Me.Panel31.Name = "Panel31"
        Me.Panel31.Size = New System.Drawing.Size(71, 59)
        Me.Panel31.TabIndex = 52
        '
        'Panel32
        '
        Me.Panel32.BackColor = System.Drawing.Color.Black
        Me.Panel32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel32.Controls.Add(Me.MyFB23)
        Me.Panel32.Location = New System.Drawing.Point(554, 233)
        Me.Panel32.Name = "Panel32"
        Me.Panel32.Size = New System.Drawing.Size(71, 59)
        Me.Panel32.TabIndex = 51
        '
        'Panel33
        '
        Me.Panel33.BackColor = System.Drawing.Color.Black
        Me.Panel33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel33.Controls.Add(Me.MyFB15)
        Me.Panel33.Location = New System.Drawing.Point(553, 127)
        Me.Panel33.Name = "Panel33"
        Me.Panel33.Size = New System.Drawing.Size(71, 59)
        Me.Panel33.TabIndex = 50
        '
        'Panel34
        '
        Me.Panel34.BackColor = System.Drawing.Color.Black
        Me.Panel34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel34.Controls.Add(Me.MyFB7)
        Me.Panel34.Location = New System.Drawing.Point(552, 20)
        Me.Panel34.Name = "Panel34"
        Me.Panel34.Size = New System.Drawing.Size(71, 59)
        Me.Panel34.TabIndex = 49
        '
        'Panel44
        '
        Me.Panel44.BackColor = System.Drawing.Color.Black
        Me.Panel44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel44.Controls.Add(Me.MyFB40)
        Me.Panel44.Location = New System.Drawing.Point(647, 444)
        Me.Panel44.Name = "Panel44"
        Me.Panel44.Size = New System.Drawing.Size(71, 59)
        Me.Panel44.TabIndex = 65
        '
        'Panel45
        '
        Me.Panel45.BackColor = System.Drawing.Color.Black
        Me.Panel45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel45.Controls.Add(Me.MyFB32)
        Me.Panel45.Location = New System.Drawing.Point(647, 335)
        Me.Panel45.Name = "Panel45"
        Me.Panel45.Size = New System.Drawing.Size(71, 59)
        Me.Panel45.TabIndex = 64
        '
        'Panel46
        '
        Me.Panel46.BackColor = System.Drawing.Color.Black
        Me.Panel46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel46.Controls.Add(Me.MyFB24)
        Me.Panel46.Location = New System.Drawing.Point(646, 233)
        Me.Panel46.Name = "Panel46"
        Me.Panel46.Size = New System.Drawing.Size(71, 59)
        Me.Panel46.TabIndex = 63
        '
        'Panel47
        '
        Me.Panel47.BackColor = System.Drawing.Color.Black
        Me.Panel47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel47.Controls.Add(Me.MyFB16)
        Me.Panel47.Location = New System.Drawing.Point(645, 127)
        Me.Panel47.Name = "Panel47"
        Me.Panel47.Size = New System.Drawing.Size(71, 59)
        Me.Panel47.TabIndex = 62
        '
        'Panel48
        '
        Me.Panel48.BackColor = System.Drawing.Color.Black
        Me.Panel48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel48.Controls.Add(Me.MyFB8)
        Me.Panel48.Cursor = System.Windows.Forms.Cursors.Default
        Me.Panel48.Location = New System.Drawing.Point(644, 20)
        Me.Panel48.Name = "Panel48"
        Me.Panel48.Size = New System.Drawing.Size(71, 59)
        Me.Panel48.TabIndex = 61
        '
        'txtFB1
        '
        Me.txtFB1.BackColor = System.Drawing.Color.Thistle
        Me.txtFB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB1.ForeColor = System.Drawing.Color.Black
        Me.txtFB1.Location = New System.Drawing.Point(17, 80)
        Me.txtFB1.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB1.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB1.Name = "txtFB1"
        Me.txtFB1.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB1.Size = New System.Drawing.Size(90, 46)
        Me.txtFB1.TabIndex = 66
        Me.txtFB1.Text = "principle name"
        Me.txtFB1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB2
        '
        Me.txtFB2.BackColor = System.Drawing.Color.Thistle
        Me.txtFB2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB2.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB2.ForeColor = System.Drawing.Color.Black
        Me.txtFB2.Location = New System.Drawing.Point(105, 80)
        Me.txtFB2.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB2.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB2.Name = "txtFB2"
        Me.txtFB2.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB2.Size = New System.Drawing.Size(90, 46)
        Me.txtFB2.TabIndex = 67
        Me.txtFB2.Text = "principle name"
        Me.txtFB2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB3
        '
        Me.txtFB3.BackColor = System.Drawing.Color.Thistle
        Me.txtFB3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB3.ForeColor = System.Drawing.Color.Black
        Me.txtFB3.Location = New System.Drawing.Point(192, 80)
        Me.txtFB3.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB3.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB3.Name = "txtFB3"
        Me.txtFB3.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB3.Size = New System.Drawing.Size(90, 46)
        Me.txtFB3.TabIndex = 68
        Me.txtFB3.Text = "principle name"
        Me.txtFB3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB4
        '
        Me.txtFB4.BackColor = System.Drawing.Color.Thistle
        Me.txtFB4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB4.ForeColor = System.Drawing.Color.Black
        Me.txtFB4.Location = New System.Drawing.Point(279, 78)
        Me.txtFB4.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB4.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB4.Name = "txtFB4"
        Me.txtFB4.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB4.Size = New System.Drawing.Size(90, 46)
        Me.txtFB4.TabIndex = 69
        Me.txtFB4.Text = "principle name"
        Me.txtFB4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB8
        '
        Me.txtFB8.BackColor = System.Drawing.Color.Thistle
        Me.txtFB8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB8.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB8.ForeColor = System.Drawing.Color.Black
        Me.txtFB8.Location = New System.Drawing.Point(639, 80)
        Me.txtFB8.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB8.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB8.Name = "txtFB8"
        Me.txtFB8.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB8.Size = New System.Drawing.Size(90, 46)
        Me.txtFB8.TabIndex = 73
        Me.txtFB8.Text = "principle name"
        Me.txtFB8.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB7
        '
        Me.txtFB7.BackColor = System.Drawing.Color.Thistle
        Me.txtFB7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB7.ForeColor = System.Drawing.Color.Black
        Me.txtFB7.Location = New System.Drawing.Point(547, 80)
        Me.txtFB7.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB7.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB7.Name = "txtFB7"
        Me.txtFB7.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB7.Size = New System.Drawing.Size(90, 46)
        Me.txtFB7.TabIndex = 72
        Me.txtFB7.Text = "principle name"
        Me.txtFB7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB6
        '
        Me.txtFB6.BackColor = System.Drawing.Color.Thistle
        Me.txtFB6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB6.ForeColor = System.Drawing.Color.Black
        Me.txtFB6.Location = New System.Drawing.Point(455, 80)
        Me.txtFB6.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB6.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB6.Name = "txtFB6"
        Me.txtFB6.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB6.Size = New System.Drawing.Size(90, 46)
        Me.txtFB6.TabIndex = 71
        Me.txtFB6.Text = "principle name"
        Me.txtFB6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB5
        '
        Me.txtFB5.BackColor = System.Drawing.Color.Thistle
        Me.txtFB5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB5.ForeColor = System.Drawing.Color.Black
        Me.txtFB5.Location = New System.Drawing.Point(367, 80)
        Me.txtFB5.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB5.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB5.Name = "txtFB5"
        Me.txtFB5.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB5.Size = New System.Drawing.Size(90, 46)
        Me.txtFB5.TabIndex = 70
        Me.txtFB5.Text = "principle name"
        Me.txtFB5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB16
        '
        Me.txtFB16.BackColor = System.Drawing.Color.Thistle
        Me.txtFB16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB16.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB16.ForeColor = System.Drawing.Color.Black
        Me.txtFB16.Location = New System.Drawing.Point(639, 187)
        Me.txtFB16.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB16.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB16.Name = "txtFB16"
        Me.txtFB16.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB16.Size = New System.Drawing.Size(90, 46)
        Me.txtFB16.TabIndex = 81
        Me.txtFB16.Text = "principle name"
        Me.txtFB16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB15
        '
        Me.txtFB15.BackColor = System.Drawing.Color.Thistle
        Me.txtFB15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB15.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB15.ForeColor = System.Drawing.Color.Black
        Me.txtFB15.Location = New System.Drawing.Point(547, 187)
        Me.txtFB15.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB15.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB15.Name = "txtFB15"
        Me.txtFB15.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB15.Size = New System.Drawing.Size(90, 46)
        Me.txtFB15.TabIndex = 80
        Me.txtFB15.Text = "principle name"
        Me.txtFB15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB14
        '
        Me.txtFB14.BackColor = System.Drawing.Color.Thistle
        Me.txtFB14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB14.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB14.ForeColor = System.Drawing.Color.Black
        Me.txtFB14.Location = New System.Drawing.Point(455, 187)
        Me.txtFB14.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB14.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB14.Name = "txtFB14"
        Me.txtFB14.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB14.Size = New System.Drawing.Size(90, 46)
        Me.txtFB14.TabIndex = 79
        Me.txtFB14.Text = "principle name"
        Me.txtFB14.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB13
        '
        Me.txtFB13.BackColor = System.Drawing.Color.Thistle
        Me.txtFB13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB13.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB13.ForeColor = System.Drawing.Color.Black
        Me.txtFB13.Location = New System.Drawing.Point(367, 187)
        Me.txtFB13.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB13.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB13.Name = "txtFB13"
        Me.txtFB13.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB13.Size = New System.Drawing.Size(90, 46)
        Me.txtFB13.TabIndex = 78
        Me.txtFB13.Text = "principle name"
        Me.txtFB13.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB12
        '
        Me.txtFB12.BackColor = System.Drawing.Color.Thistle
        Me.txtFB12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB12.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB12.ForeColor = System.Drawing.Color.Black
        Me.txtFB12.Location = New System.Drawing.Point(279, 185)
        Me.txtFB12.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB12.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB12.Name = "txtFB12"
        Me.txtFB12.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB12.Size = New System.Drawing.Size(90, 46)
        Me.txtFB12.TabIndex = 77
        Me.txtFB12.Text = "principle name"
        Me.txtFB12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB11
        '
        Me.txtFB11.BackColor = System.Drawing.Color.Thistle
        Me.txtFB11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB11.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB11.ForeColor = System.Drawing.Color.Black
        Me.txtFB11.Location = New System.Drawing.Point(192, 187)
        Me.txtFB11.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB11.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB11.Name = "txtFB11"
        Me.txtFB11.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB11.Size = New System.Drawing.Size(90, 46)
        Me.txtFB11.TabIndex = 76
        Me.txtFB11.Text = "principle name"
        Me.txtFB11.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB10
        '
        Me.txtFB10.BackColor = System.Drawing.Color.Thistle
        Me.txtFB10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB10.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB10.ForeColor = System.Drawing.Color.Black
        Me.txtFB10.Location = New System.Drawing.Point(105, 187)
        Me.txtFB10.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB10.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB10.Name = "txtFB10"
        Me.txtFB10.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB10.Size = New System.Drawing.Size(90, 46)
        Me.txtFB10.TabIndex = 75
        Me.txtFB10.Text = "principle name"
        Me.txtFB10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB9
        '
        Me.txtFB9.BackColor = System.Drawing.Color.Thistle
        Me.txtFB9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB9.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB9.ForeColor = System.Drawing.Color.Black
        Me.txtFB9.Location = New System.Drawing.Point(17, 187)
        Me.txtFB9.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB9.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB9.Name = "txtFB9"
        Me.txtFB9.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB9.Size = New System.Drawing.Size(90, 46)
        Me.txtFB9.TabIndex = 74
        Me.txtFB9.Text = "principle name"
        Me.txtFB9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB24
        '
        Me.txtFB24.BackColor = System.Drawing.Color.Thistle
        Me.txtFB24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB24.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB24.ForeColor = System.Drawing.Color.Black
        Me.txtFB24.Location = New System.Drawing.Point(640, 293)
        Me.txtFB24.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB24.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB24.Name = "txtFB24"
        Me.txtFB24.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB24.Size = New System.Drawing.Size(90, 46)
        Me.txtFB24.TabIndex = 89
        Me.txtFB24.Text = "principle name"
        Me.txtFB24.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB23
        '
        Me.txtFB23.BackColor = System.Drawing.Color.Thistle
        Me.txtFB23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB23.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB23.ForeColor = System.Drawing.Color.Black
        Me.txtFB23.Location = New System.Drawing.Point(548, 293)
        Me.txtFB23.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB23.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB23.Name = "txtFB23"
        Me.txtFB23.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB23.Size = New System.Drawing.Size(90, 46)
        Me.txtFB23.TabIndex = 88
        Me.txtFB23.Text = "principle name"
        Me.txtFB23.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB22
        '
        Me.txtFB22.BackColor = System.Drawing.Color.Thistle
        Me.txtFB22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB22.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB22.ForeColor = System.Drawing.Color.Black
        Me.txtFB22.Location = New System.Drawing.Point(456, 293)
        Me.txtFB22.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB22.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB22.Name = "txtFB22"
        Me.txtFB22.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB22.Size = New System.Drawing.Size(90, 46)
        Me.txtFB22.TabIndex = 87
        Me.txtFB22.Text = "principle name"
        Me.txtFB22.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB21
        '
        Me.txtFB21.BackColor = System.Drawing.Color.Thistle
        Me.txtFB21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB21.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB21.ForeColor = System.Drawing.Color.Black
        Me.txtFB21.Location = New System.Drawing.Point(368, 293)
        Me.txtFB21.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB21.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB21.Name = "txtFB21"
        Me.txtFB21.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB21.Size = New System.Drawing.Size(90, 46)
        Me.txtFB21.TabIndex = 86
        Me.txtFB21.Text = "principle name"
        Me.txtFB21.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB20
        '
        Me.txtFB20.BackColor = System.Drawing.Color.Thistle
        Me.txtFB20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB20.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB20.ForeColor = System.Drawing.Color.Black
        Me.txtFB20.Location = New System.Drawing.Point(280, 291)
        Me.txtFB20.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB20.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB20.Name = "txtFB20"
        Me.txtFB20.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB20.Size = New System.Drawing.Size(90, 46)
        Me.txtFB20.TabIndex = 85
        Me.txtFB20.Text = "principle name"
        Me.txtFB20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB19
        '
        Me.txtFB19.BackColor = System.Drawing.Color.Thistle
        Me.txtFB19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB19.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB19.ForeColor = System.Drawing.Color.Black
        Me.txtFB19.Location = New System.Drawing.Point(193, 293)
        Me.txtFB19.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB19.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB19.Name = "txtFB19"
        Me.txtFB19.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB19.Size = New System.Drawing.Size(90, 46)
        Me.txtFB19.TabIndex = 84
        Me.txtFB19.Text = "principle name"
        Me.txtFB19.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB18
        '
        Me.txtFB18.BackColor = System.Drawing.Color.Thistle
        Me.txtFB18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB18.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB18.ForeColor = System.Drawing.Color.Black
        Me.txtFB18.Location = New System.Drawing.Point(106, 293)
        Me.txtFB18.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB18.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB18.Name = "txtFB18"
        Me.txtFB18.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB18.Size = New System.Drawing.Size(90, 46)
        Me.txtFB18.TabIndex = 83
        Me.txtFB18.Text = "principle name"
        Me.txtFB18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB17
        '
        Me.txtFB17.BackColor = System.Drawing.Color.Thistle
        Me.txtFB17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB17.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB17.ForeColor = System.Drawing.Color.Black
        Me.txtFB17.Location = New System.Drawing.Point(18, 293)
        Me.txtFB17.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB17.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB17.Name = "txtFB17"
        Me.txtFB17.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB17.Size = New System.Drawing.Size(90, 46)
        Me.txtFB17.TabIndex = 82
        Me.txtFB17.Text = "principle name"
        Me.txtFB17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB32
        '
        Me.txtFB32.BackColor = System.Drawing.Color.Thistle
        Me.txtFB32.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB32.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB32.ForeColor = System.Drawing.Color.Black
        Me.txtFB32.Location = New System.Drawing.Point(640, 395)
        Me.txtFB32.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB32.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB32.Name = "txtFB32"
        Me.txtFB32.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB32.Size = New System.Drawing.Size(90, 46)
        Me.txtFB32.TabIndex = 97
        Me.txtFB32.Text = "principle name"
        Me.txtFB32.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB31
        '
        Me.txtFB31.BackColor = System.Drawing.Color.Thistle
        Me.txtFB31.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB31.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB31.ForeColor = System.Drawing.Color.Black
        Me.txtFB31.Location = New System.Drawing.Point(548, 395)
        Me.txtFB31.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB31.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB31.Name = "txtFB31"
        Me.txtFB31.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB31.Size = New System.Drawing.Size(90, 46)
        Me.txtFB31.TabIndex = 96
        Me.txtFB31.Text = "principle name"
        Me.txtFB31.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB30
        '
        Me.txtFB30.BackColor = System.Drawing.Color.Thistle
        Me.txtFB30.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB30.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB30.ForeColor = System.Drawing.Color.Black
        Me.txtFB30.Location = New System.Drawing.Point(456, 395)
        Me.txtFB30.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB30.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB30.Name = "txtFB30"
        Me.txtFB30.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB30.Size = New System.Drawing.Size(90, 46)
        Me.txtFB30.TabIndex = 95
        Me.txtFB30.Text = "principle name"
        Me.txtFB30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB29
        '
        Me.txtFB29.BackColor = System.Drawing.Color.Thistle
        Me.txtFB29.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB29.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB29.ForeColor = System.Drawing.Color.Black
        Me.txtFB29.Location = New System.Drawing.Point(368, 395)
        Me.txtFB29.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB29.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB29.Name = "txtFB29"
        Me.txtFB29.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB29.Size = New System.Drawing.Size(90, 46)
        Me.txtFB29.TabIndex = 94
        Me.txtFB29.Text = "principle name"
        Me.txtFB29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB28
        '
        Me.txtFB28.BackColor = System.Drawing.Color.Thistle
        Me.txtFB28.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB28.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB28.ForeColor = System.Drawing.Color.Black
        Me.txtFB28.Location = New System.Drawing.Point(280, 393)
        Me.txtFB28.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB28.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB28.Name = "txtFB28"
        Me.txtFB28.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB28.Size = New System.Drawing.Size(90, 46)
        Me.txtFB28.TabIndex = 93
        Me.txtFB28.Text = "principle name"
        Me.txtFB28.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB27
        '
        Me.txtFB27.BackColor = System.Drawing.Color.Thistle
        Me.txtFB27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB27.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB27.ForeColor = System.Drawing.Color.Black
        Me.txtFB27.Location = New System.Drawing.Point(193, 395)
        Me.txtFB27.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB27.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB27.Name = "txtFB27"
        Me.txtFB27.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB27.Size = New System.Drawing.Size(90, 46)
        Me.txtFB27.TabIndex = 92
        Me.txtFB27.Text = "principle name"
        Me.txtFB27.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB26
        '
        Me.txtFB26.BackColor = System.Drawing.Color.Thistle
        Me.txtFB26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB26.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB26.ForeColor = System.Drawing.Color.Black
        Me.txtFB26.Location = New System.Drawing.Point(106, 395)
        Me.txtFB26.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB26.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB26.Name = "txtFB26"
        Me.txtFB26.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB26.Size = New System.Drawing.Size(90, 46)
        Me.txtFB26.TabIndex = 91
        Me.txtFB26.Text = "principle name"
        Me.txtFB26.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB25
        '
        Me.txtFB25.BackColor = System.Drawing.Color.Thistle
        Me.txtFB25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB25.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB25.ForeColor = System.Drawing.Color.Black
        Me.txtFB25.Location = New System.Drawing.Point(18, 395)
        Me.txtFB25.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB25.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB25.Name = "txtFB25"
        Me.txtFB25.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB25.Size = New System.Drawing.Size(90, 46)
        Me.txtFB25.TabIndex = 90
        Me.txtFB25.Text = "principle name"
        Me.txtFB25.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB40
        '
        Me.txtFB40.BackColor = System.Drawing.Color.Thistle
        Me.txtFB40.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB40.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB40.ForeColor = System.Drawing.Color.Black
        Me.txtFB40.Location = New System.Drawing.Point(640, 504)
        Me.txtFB40.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB40.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB40.Name = "txtFB40"
        Me.txtFB40.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB40.Size = New System.Drawing.Size(90, 46)
        Me.txtFB40.TabIndex = 105
        Me.txtFB40.Text = "principle name"
        Me.txtFB40.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB39
        '
        Me.txtFB39.BackColor = System.Drawing.Color.Thistle
        Me.txtFB39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB39.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB39.ForeColor = System.Drawing.Color.Black
        Me.txtFB39.Location = New System.Drawing.Point(548, 504)
        Me.txtFB39.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB39.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB39.Name = "txtFB39"
        Me.txtFB39.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB39.Size = New System.Drawing.Size(90, 46)
        Me.txtFB39.TabIndex = 104
        Me.txtFB39.Text = "principle name"
        Me.txtFB39.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB38
        '
        Me.txtFB38.BackColor = System.Drawing.Color.Thistle
        Me.txtFB38.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB38.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB38.ForeColor = System.Drawing.Color.Black
        Me.txtFB38.Location = New System.Drawing.Point(456, 504)
        Me.txtFB38.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB38.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB38.Name = "txtFB38"
        Me.txtFB38.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB38.Size = New System.Drawing.Size(90, 46)
        Me.txtFB38.TabIndex = 103
        Me.txtFB38.Text = "principle name"
        Me.txtFB38.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB37
        '
        Me.txtFB37.BackColor = System.Drawing.Color.Thistle
        Me.txtFB37.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB37.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB37.ForeColor = System.Drawing.Color.Black
        Me.txtFB37.Location = New System.Drawing.Point(368, 504)
        Me.txtFB37.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB37.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB37.Name = "txtFB37"
        Me.txtFB37.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB37.Size = New System.Drawing.Size(90, 46)
        Me.txtFB37.TabIndex = 102
        Me.txtFB37.Text = "principle name"
        Me.txtFB37.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB36
        '
        Me.txtFB36.BackColor = System.Drawing.Color.Thistle
        Me.txtFB36.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB36.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB36.ForeColor = System.Drawing.Color.Black
        Me.txtFB36.Location = New System.Drawing.Point(280, 502)
        Me.txtFB36.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB36.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB36.Name = "txtFB36"
        Me.txtFB36.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB36.Size = New System.Drawing.Size(90, 46)
        Me.txtFB36.TabIndex = 101
        Me.txtFB36.Text = "principle name"
        Me.txtFB36.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB35
        '
        Me.txtFB35.BackColor = System.Drawing.Color.Thistle
        Me.txtFB35.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB35.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB35.ForeColor = System.Drawing.Color.Black
        Me.txtFB35.Location = New System.Drawing.Point(193, 504)
        Me.txtFB35.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB35.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB35.Name = "txtFB35"
        Me.txtFB35.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB35.Size = New System.Drawing.Size(90, 46)
        Me.txtFB35.TabIndex = 100
        Me.txtFB35.Text = "principle name"
        Me.txtFB35.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB34
        '
        Me.txtFB34.BackColor = System.Drawing.Color.Thistle
        Me.txtFB34.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB34.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB34.ForeColor = System.Drawing.Color.Black
        Me.txtFB34.Location = New System.Drawing.Point(106, 504)
        Me.txtFB34.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB34.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB34.Name = "txtFB34"
        Me.txtFB34.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB34.Size = New System.Drawing.Size(90, 46)
        Me.txtFB34.TabIndex = 99
        Me.txtFB34.Text = "principle name"
        Me.txtFB34.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtFB33
        '
        Me.txtFB33.BackColor = System.Drawing.Color.Thistle
        Me.txtFB33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtFB33.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFB33.ForeColor = System.Drawing.Color.Black
        Me.txtFB33.Location = New System.Drawing.Point(18, 504)
        Me.txtFB33.Margin = New System.Windows.Forms.Padding(0)
        Me.txtFB33.MinimumSize = New System.Drawing.Size(90, 46)
        Me.txtFB33.Name = "txtFB33"
        Me.txtFB33.Padding = New System.Windows.Forms.Padding(3)
        Me.txtFB33.Size = New System.Drawing.Size(90, 46)
        Me.txtFB33.TabIndex = 98
        Me.txtFB33.Text = "principle name"
        Me.txtFB33.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MyFB40
        '
        Me.MyFB40.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB40.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB40.Enabled = True
        Me.MyFB40.Location = New System.Drawing.Point(0, 0)
        Me.MyFB40.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB40.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB40.Name = "MyFB40"
        Me.MyFB40.OcxState = CType(resources.GetObject("MyFB40.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB40.Size = New System.Drawing.Size(69, 57)
        Me.MyFB40.TabIndex = 4
        '
        'MyFB32
        '
        Me.MyFB32.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB32.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB32.Enabled = True
        Me.MyFB32.Location = New System.Drawing.Point(0, 0)
        Me.MyFB32.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB32.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB32.Name = "MyFB32"
        Me.MyFB32.OcxState = CType(resources.GetObject("MyFB32.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB32.Size = New System.Drawing.Size(69, 57)
        Me.MyFB32.TabIndex = 4
        '
        'MyFB24
        '
        Me.MyFB24.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB24.Enabled = True
        Me.MyFB24.Location = New System.Drawing.Point(0, 0)
        Me.MyFB24.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB24.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB24.Name = "MyFB24"
        Me.MyFB24.OcxState = CType(resources.GetObject("MyFB24.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB24.Size = New System.Drawing.Size(69, 57)
        Me.MyFB24.TabIndex = 4
        '
        'MyFB16
        '
        Me.MyFB16.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB16.Enabled = True
        Me.MyFB16.Location = New System.Drawing.Point(0, 0)
        Me.MyFB16.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB16.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB16.Name = "MyFB16"
        Me.MyFB16.OcxState = CType(resources.GetObject("MyFB16.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB16.Size = New System.Drawing.Size(69, 57)
        Me.MyFB16.TabIndex = 4
        '
        'MyFB8
        '
        Me.MyFB8.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB8.Enabled = True
        Me.MyFB8.Location = New System.Drawing.Point(0, 0)
        Me.MyFB8.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB8.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB8.Name = "MyFB8"
        Me.MyFB8.OcxState = CType(resources.GetObject("MyFB8.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB8.Size = New System.Drawing.Size(69, 57)
        Me.MyFB8.TabIndex = 4
        '
        'MyFB39
        '
        Me.MyFB39.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB39.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB39.Enabled = True
        Me.MyFB39.Location = New System.Drawing.Point(0, 0)
        Me.MyFB39.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB39.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB39.Name = "MyFB39"
        Me.MyFB39.OcxState = CType(resources.GetObject("MyFB39.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB39.Size = New System.Drawing.Size(69, 57)
        Me.MyFB39.TabIndex = 4
        '
        'MyFB31
        '
        Me.MyFB31.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB31.Enabled = True
        Me.MyFB31.Location = New System.Drawing.Point(0, 0)
        Me.MyFB31.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB31.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB31.Name = "MyFB31"
        Me.MyFB31.OcxState = CType(resources.GetObject("MyFB31.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB31.Size = New System.Drawing.Size(69, 57)
        Me.MyFB31.TabIndex = 4
        '
        'MyFB23
        '
        Me.MyFB23.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB23.Enabled = True
        Me.MyFB23.Location = New System.Drawing.Point(0, 0)
        Me.MyFB23.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB23.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB23.Name = "MyFB23"
        Me.MyFB23.OcxState = CType(resources.GetObject("MyFB23.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB23.Size = New System.Drawing.Size(69, 57)
        Me.MyFB23.TabIndex = 4
        '
        'MyFB15
        '
        Me.MyFB15.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB15.Enabled = True
        Me.MyFB15.Location = New System.Drawing.Point(0, 0)
        Me.MyFB15.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB15.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB15.Name = "MyFB15"
        Me.MyFB15.OcxState = CType(resources.GetObject("MyFB15.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB15.Size = New System.Drawing.Size(69, 57)
        Me.MyFB15.TabIndex = 4
        '
        'MyFB7
        '
        Me.MyFB7.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB7.Enabled = True
        Me.MyFB7.Location = New System.Drawing.Point(0, 0)
        Me.MyFB7.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB7.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB7.Name = "MyFB7"
        Me.MyFB7.OcxState = CType(resources.GetObject("MyFB7.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB7.Size = New System.Drawing.Size(69, 57)
        Me.MyFB7.TabIndex = 4
        '
        'MyFB38
        '
        Me.MyFB38.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB38.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB38.Enabled = True
        Me.MyFB38.Location = New System.Drawing.Point(0, 0)
        Me.MyFB38.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB38.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB38.Name = "MyFB38"
        Me.MyFB38.OcxState = CType(resources.GetObject("MyFB38.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB38.Size = New System.Drawing.Size(69, 57)
        Me.MyFB38.TabIndex = 4
        '
        'MyFB37
        '
        Me.MyFB37.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB37.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB37.Enabled = True
        Me.MyFB37.Location = New System.Drawing.Point(0, 0)
        Me.MyFB37.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB37.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB37.Name = "MyFB37"
        Me.MyFB37.OcxState = CType(resources.GetObject("MyFB37.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB37.Size = New System.Drawing.Size(69, 57)
        Me.MyFB37.TabIndex = 4
        '
        'MyFB36
        '
        Me.MyFB36.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB36.Enabled = True
        Me.MyFB36.Location = New System.Drawing.Point(0, 0)
        Me.MyFB36.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB36.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB36.Name = "MyFB36"
        Me.MyFB36.OcxState = CType(resources.GetObject("MyFB36.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB36.Size = New System.Drawing.Size(69, 57)
        Me.MyFB36.TabIndex = 4
        '
        'MyFB35
        '
        Me.MyFB35.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB35.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB35.Enabled = True
        Me.MyFB35.Location = New System.Drawing.Point(0, 0)
        Me.MyFB35.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB35.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB35.Name = "MyFB35"
        Me.MyFB35.OcxState = CType(resources.GetObject("MyFB35.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB35.Size = New System.Drawing.Size(69, 57)
        Me.MyFB35.TabIndex = 4
        '
        'MyFB34
        '
        Me.MyFB34.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB34.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB34.Enabled = True
        Me.MyFB34.Location = New System.Drawing.Point(0, 0)
        Me.MyFB34.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB34.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB34.Name = "MyFB34"
        Me.MyFB34.OcxState = CType(resources.GetObject("MyFB34.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB34.Size = New System.Drawing.Size(69, 57)
        Me.MyFB34.TabIndex = 4
        '
        'MyFB33
        '
        Me.MyFB33.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB33.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB33.Enabled = True
        Me.MyFB33.Location = New System.Drawing.Point(0, 0)
        Me.MyFB33.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB33.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB33.Name = "MyFB33"
        Me.MyFB33.OcxState = CType(resources.GetObject("MyFB33.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB33.Size = New System.Drawing.Size(69, 57)
        Me.MyFB33.TabIndex = 4
        '
        'MyFB30
        '
        Me.MyFB30.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB30.Enabled = True
        Me.MyFB30.Location = New System.Drawing.Point(0, 0)
        Me.MyFB30.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB30.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB30.Name = "MyFB30"
        Me.MyFB30.OcxState = CType(resources.GetObject("MyFB30.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB30.Size = New System.Drawing.Size(69, 57)
        Me.MyFB30.TabIndex = 4
        '
        'MyFB29
        '
        Me.MyFB29.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB29.Enabled = True
        Me.MyFB29.Location = New System.Drawing.Point(0, 0)
        Me.MyFB29.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB29.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB29.Name = "MyFB29"
        Me.MyFB29.OcxState = CType(resources.GetObject("MyFB29.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB29.Size = New System.Drawing.Size(69, 57)
        Me.MyFB29.TabIndex = 4
        '
        'MyFB22
        '
        Me.MyFB22.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB22.Enabled = True
        Me.MyFB22.Location = New System.Drawing.Point(0, 0)
        Me.MyFB22.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB22.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB22.Name = "MyFB22"
        Me.MyFB22.OcxState = CType(resources.GetObject("MyFB22.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB22.Size = New System.Drawing.Size(69, 57)
        Me.MyFB22.TabIndex = 4
        '
        'MyFB21
        '
        Me.MyFB21.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB21.Enabled = True
        Me.MyFB21.Location = New System.Drawing.Point(0, 0)
        Me.MyFB21.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB21.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB21.Name = "MyFB21"
        Me.MyFB21.OcxState = CType(resources.GetObject("MyFB21.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB21.Size = New System.Drawing.Size(69, 57)
        Me.MyFB21.TabIndex = 4
        '
        'MyFB14
        '
        Me.MyFB14.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB14.Enabled = True
        Me.MyFB14.Location = New System.Drawing.Point(0, 0)
        Me.MyFB14.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB14.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB14.Name = "MyFB14"
        Me.MyFB14.OcxState = CType(resources.GetObject("MyFB14.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB14.Size = New System.Drawing.Size(69, 57)
        Me.MyFB14.TabIndex = 4
        '
        'MyFB13
        '
        Me.MyFB13.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB13.Enabled = True
        Me.MyFB13.Location = New System.Drawing.Point(0, 0)
        Me.MyFB13.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB13.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB13.Name = "MyFB13"
        Me.MyFB13.OcxState = CType(resources.GetObject("MyFB13.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB13.Size = New System.Drawing.Size(69, 57)
        Me.MyFB13.TabIndex = 4
        '
        'MyFB6
        '
        Me.MyFB6.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB6.Enabled = True
        Me.MyFB6.Location = New System.Drawing.Point(0, 0)
        Me.MyFB6.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB6.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB6.Name = "MyFB6"
        Me.MyFB6.OcxState = CType(resources.GetObject("MyFB6.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB6.Size = New System.Drawing.Size(69, 57)
        Me.MyFB6.TabIndex = 4
        '
        'MyFB5
        '
        Me.MyFB5.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB5.Enabled = True
        Me.MyFB5.Location = New System.Drawing.Point(0, 0)
        Me.MyFB5.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB5.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB5.Name = "MyFB5"
        Me.MyFB5.OcxState = CType(resources.GetObject("MyFB5.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB5.Size = New System.Drawing.Size(69, 57)
        Me.MyFB5.TabIndex = 4
        '
        'MyFB28
        '
        Me.MyFB28.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB28.Enabled = True
        Me.MyFB28.Location = New System.Drawing.Point(0, 0)
        Me.MyFB28.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB28.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB28.Name = "MyFB28"
        Me.MyFB28.OcxState = CType(resources.GetObject("MyFB28.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB28.Size = New System.Drawing.Size(69, 57)
        Me.MyFB28.TabIndex = 4
        '
        'MyFB27
        '
        Me.MyFB27.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB27.Enabled = True
        Me.MyFB27.Location = New System.Drawing.Point(0, 0)
        Me.MyFB27.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB27.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB27.Name = "MyFB27"
        Me.MyFB27.OcxState = CType(resources.GetObject("MyFB27.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB27.Size = New System.Drawing.Size(69, 57)
        Me.MyFB27.TabIndex = 4
        '
        'MyFB26
        '
        Me.MyFB26.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB26.Enabled = True
        Me.MyFB26.Location = New System.Drawing.Point(0, 0)
        Me.MyFB26.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB26.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB26.Name = "MyFB26"
        Me.MyFB26.OcxState = CType(resources.GetObject("MyFB26.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB26.Size = New System.Drawing.Size(69, 57)
        Me.MyFB26.TabIndex = 4
        '
        'MyFB25
        '
        Me.MyFB25.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB25.Enabled = True
        Me.MyFB25.Location = New System.Drawing.Point(0, 0)
        Me.MyFB25.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB25.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB25.Name = "MyFB25"
        Me.MyFB25.OcxState = CType(resources.GetObject("MyFB25.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB25.Size = New System.Drawing.Size(69, 57)
        Me.MyFB25.TabIndex = 4
        '
        'MyFB20
        '
        Me.MyFB20.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB20.Enabled = True
        Me.MyFB20.Location = New System.Drawing.Point(0, 0)
        Me.MyFB20.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB20.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB20.Name = "MyFB20"
        Me.MyFB20.OcxState = CType(resources.GetObject("MyFB20.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB20.Size = New System.Drawing.Size(69, 57)
        Me.MyFB20.TabIndex = 4
        '
        'MyFB19
        '
        Me.MyFB19.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB19.Enabled = True
        Me.MyFB19.Location = New System.Drawing.Point(0, 0)
        Me.MyFB19.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB19.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB19.Name = "MyFB19"
        Me.MyFB19.OcxState = CType(resources.GetObject("MyFB19.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB19.Size = New System.Drawing.Size(69, 57)
        Me.MyFB19.TabIndex = 4
        '
        'MyFB18
        '
        Me.MyFB18.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB18.Enabled = True
        Me.MyFB18.Location = New System.Drawing.Point(0, 0)
        Me.MyFB18.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB18.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB18.Name = "MyFB18"
        Me.MyFB18.OcxState = CType(resources.GetObject("MyFB18.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB18.Size = New System.Drawing.Size(69, 57)
        Me.MyFB18.TabIndex = 4
        '
        'MyFB17
        '
        Me.MyFB17.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB17.Enabled = True
        Me.MyFB17.Location = New System.Drawing.Point(0, 0)
        Me.MyFB17.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB17.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB17.Name = "MyFB17"
        Me.MyFB17.OcxState = CType(resources.GetObject("MyFB17.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB17.Size = New System.Drawing.Size(69, 57)
        Me.MyFB17.TabIndex = 4
        '
        'MyFB12
        '
        Me.MyFB12.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB12.Enabled = True
        Me.MyFB12.Location = New System.Drawing.Point(0, 0)
        Me.MyFB12.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB12.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB12.Name = "MyFB12"
        Me.MyFB12.OcxState = CType(resources.GetObject("MyFB12.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB12.Size = New System.Drawing.Size(69, 57)
        Me.MyFB12.TabIndex = 4
        '
        'MyFB11
        '
        Me.MyFB11.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB11.Enabled = True
        Me.MyFB11.Location = New System.Drawing.Point(0, 0)
        Me.MyFB11.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB11.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB11.Name = "MyFB11"
        Me.MyFB11.OcxState = CType(resources.GetObject("MyFB11.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB11.Size = New System.Drawing.Size(69, 57)
        Me.MyFB11.TabIndex = 4
        '
        'MyFB10
        '
        Me.MyFB10.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB10.Enabled = True
        Me.MyFB10.Location = New System.Drawing.Point(0, 0)
        Me.MyFB10.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB10.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB10.Name = "MyFB10"
        Me.MyFB10.OcxState = CType(resources.GetObject("MyFB10.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB10.Size = New System.Drawing.Size(69, 57)
        Me.MyFB10.TabIndex = 4
        '
        'MyFB9
        '
        Me.MyFB9.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB9.Enabled = True
        Me.MyFB9.Location = New System.Drawing.Point(0, 0)
        Me.MyFB9.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB9.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB9.Name = "MyFB9"
        Me.MyFB9.OcxState = CType(resources.GetObject("MyFB9.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB9.Size = New System.Drawing.Size(69, 57)
        Me.MyFB9.TabIndex = 4
        '
        'MyFB4
        '
        Me.MyFB4.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB4.Enabled = True
        Me.MyFB4.Location = New System.Drawing.Point(0, 0)
        Me.MyFB4.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB4.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB4.Name = "MyFB4"
        Me.MyFB4.OcxState = CType(resources.GetObject("MyFB4.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB4.Size = New System.Drawing.Size(69, 57)
        Me.MyFB4.TabIndex = 4
        '
        'MyFB3
        '
        Me.MyFB3.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB3.Enabled = True
        Me.MyFB3.Location = New System.Drawing.Point(0, 0)
        Me.MyFB3.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB3.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB3.Name = "MyFB3"
        Me.MyFB3.OcxState = CType(resources.GetObject("MyFB3.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB3.Size = New System.Drawing.Size(69, 57)
        Me.MyFB3.TabIndex = 4
        '
        'MyFB2
        '
        Me.MyFB2.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB2.Enabled = True
        Me.MyFB2.Location = New System.Drawing.Point(0, 0)
        Me.MyFB2.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB2.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB2.Name = "MyFB2"
        Me.MyFB2.OcxState = CType(resources.GetObject("MyFB2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB2.Size = New System.Drawing.Size(69, 57)
        Me.MyFB2.TabIndex = 4
        '
        'MyFB1
        '
        Me.MyFB1.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.MyFB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MyFB1.Enabled = True
        Me.MyFB1.Location = New System.Drawing.Point(0, 0)
        Me.MyFB1.Margin = New System.Windows.Forms.Padding(0)
        Me.MyFB1.MaximumSize = New System.Drawing.Size(130, 60)
        Me.MyFB1.Name = "MyFB1"
        Me.MyFB1.OcxState = CType(resources.GetObject("MyFB1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.MyFB1.Size = New System.Drawing.Size(69, 57)
        Me.MyFB1.TabIndex = 4
        '
        'frm40
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Thistle
        Me.ClientSize = New System.Drawing.Size(742, 568)
        Me.Controls.Add(Me.txtFB40)
        Me.Controls.Add(Me.txtFB39)
        Me.Controls.Add(Me.txtFB38)
        Me.Controls.Add(Me.txtFB37)
        Me.Controls.Add(Me.txtFB36)
        Me.Controls.Add(Me.txtFB35)
        Me.Controls.Add(Me.txtFB34)
        Me.Controls.Add(Me.txtFB33)
        Me.Controls.Add(Me.txtFB32)
        Me.Controls.Add(Me.txtFB31)
        Me.Controls.Add(Me.txtFB30)
        Me.Controls.Add(Me.txtFB29)
        Me.Controls.Add(Me.txtFB28)
        Me.Controls.Add(Me.txtFB27)
        Me.Controls.Add(Me.txtFB26)
        Me.Controls.Add(Me.txtFB25)
        Me.Controls.Add(Me.txtFB24)
        Me.Controls.Add(Me.txtFB23)
        Me.Controls.Add(Me.txtFB22)
        Me.Controls.Add(Me.txtFB21)
        Me.Controls.Add(Me.txtFB20)
        Me.Controls.Add(Me.txtFB19)
        Me.Controls.Add(Me.txtFB18)
        Me.Controls.Add(Me.txtFB17)
        Me.Controls.Add(Me.txtFB16)
        Me.Controls.Add(Me.txtFB15)
        Me.Controls.Add(Me.txtFB14)
        Me.Controls.Add(Me.txtFB13)
        Me.Controls.Add(Me.txtFB12)
        Me.Controls.Add(Me.txtFB11)
        Me.Controls.Add(Me.txtFB10)
        Me.Controls.Add(Me.txtFB9)
        Me.Controls.Add(Me.txtFB8)
        Me.Controls.Add(Me.txtFB7)
        Me.Controls.Add(Me.txtFB6)
        Me.Controls.Add(Me.txtFB5)
        Me.Controls.Add(Me.txtFB4)
        Me.Controls.Add(Me.txtFB3)
        Me.Controls.Add(Me.txtFB2)
        Me.Controls.Add(Me.txtFB1)
        Me.Controls.Add(Me.Panel44)
        Me.Controls.Add(Me.Panel45)
        Me.Controls.Add(Me.Panel46)
        Me.Controls.Add(Me.Panel47)
        Me.Controls.Add(Me.Panel48)
        Me.Controls.Add(Me.Panel20)
        Me.Controls.Add(Me.Panel31)
        Me.Controls.Add(Me.Panel32)
        Me.Controls.Add(Me.Panel33)
        Me.Controls.Add(Me.Panel34)
        Me.Controls.Add(Me.Panel29)
        Me.Controls.Add(Me.Panel30)
        Me.Controls.Add(Me.Panel39)
        Me.Controls.Add(Me.Panel40)
        Me.Controls.Add(Me.Panel41)
        Me.Controls.Add(Me.Panel42)
        Me.Controls.Add(Me.Panel18)
        Me.Controls.Add(Me.Panel19)
        Me.Controls.Add(Me.Panel21)
        Me.Controls.Add(Me.Panel22)
        Me.Controls.Add(Me.Panel24)
        Me.Controls.Add(Me.Panel25)
        Me.Controls.Add(Me.Panel27)
        Me.Controls.Add(Me.Panel28)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel10)
        Me.Controls.Add(Me.Panel11)
        Me.Controls.Add(Me.Panel12)
        Me.Controls.Add(Me.Panel13)
        Me.Controls.Add(Me.Panel14)
        Me.Controls.Add(Me.Panel15)
        Me.Controls.Add(Me.Panel16)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frm40"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "40 PRINCIPLES"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel14.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        Me.Panel25.ResumeLayout(False)
        Me.Panel27.ResumeLayout(False)
        Me.Panel28.ResumeLayout(False)
        Me.Panel29.ResumeLayout(False)
        Me.Panel30.ResumeLayout(False)
        Me.Panel39.ResumeLayout(False)
        Me.Panel40.ResumeLayout(False)
        Me.Panel41.ResumeLayout(False)
        Me.Panel42.ResumeLayout(False)
        Me.Panel20.ResumeLayout(False)
        Me.Panel31.ResumeLayout(False)
        Me.Panel32.ResumeLayout(False)
        Me.Panel33.ResumeLayout(False)
        Me.Panel34.ResumeLayout(False)
        Me.Panel44.ResumeLayout(False)
        Me.Panel45.ResumeLayout(False)
        Me.Panel46.ResumeLayout(False)
        Me.Panel47.ResumeLayout(False)
        Me.Panel48.ResumeLayout(False)
        CType(Me.MyFB40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MyFB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
