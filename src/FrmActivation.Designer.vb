<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmActivation))
        Me.Panel2 = New BlueActivity.Controls.AlphaGradientPanel()
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha2 = New BlueActivity.Controls.ColorWithAlpha()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ImageList4 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnNext = New EnhancedGlassButton.GlassButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New EnhancedGlassButton.GlassButton()
        Me.btnActive = New EnhancedGlassButton.GlassButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel3 = New BlueActivity.Controls.AlphaGradientPanel()
        Me.ColorWithAlpha3 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha4 = New BlueActivity.Controls.ColorWithAlpha()
        Me.btnBack = New EnhancedGlassButton.GlassButton()
        Me.btnCopy = New EnhancedGlassButton.GlassButton()
        Me.TxtEncrypt = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel4 = New BlueActivity.Controls.AlphaGradientPanel()
        Me.ColorWithAlpha5 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha6 = New BlueActivity.Controls.ColorWithAlpha()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnBack1 = New EnhancedGlassButton.GlassButton()
        Me.btnUnlock = New EnhancedGlassButton.GlassButton()
        Me.btnPaste = New EnhancedGlassButton.GlassButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtEnter = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel5 = New BlueActivity.Controls.AlphaGradientPanel()
        Me.ColorWithAlpha7 = New BlueActivity.Controls.ColorWithAlpha()
        Me.ColorWithAlpha8 = New BlueActivity.Controls.ColorWithAlpha()
        Me.rdofrench = New System.Windows.Forms.RadioButton()
        Me.rdoSpaMX = New System.Windows.Forms.RadioButton()
        Me.btnGo = New EnhancedGlassButton.GlassButton()
        Me.btnExit = New EnhancedGlassButton.GlassButton()
        Me.ChkBoxAlwaysShow = New System.Windows.Forms.CheckBox()
        Me.rdoSpanish = New System.Windows.Forms.RadioButton()
        Me.rdoTurkish = New System.Windows.Forms.RadioButton()
        Me.rdoChinese = New System.Windows.Forms.RadioButton()
        Me.rdoJapanese = New System.Windows.Forms.RadioButton()
        Me.rdoGerman = New System.Windows.Forms.RadioButton()
        Me.rdoEnglish = New System.Windows.Forms.RadioButton()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.logoShock = New AxShockwaveFlashObjects.AxShockwaveFlash()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.logoShock, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Transparent
        Me.Panel2.Border = True
        Me.Panel2.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel2.Colors.Add(Me.ColorWithAlpha1)
        Me.Panel2.Colors.Add(Me.ColorWithAlpha2)
        Me.Panel2.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.btnNext)
        Me.Panel2.Controls.Add(Me.btnCancel)
        Me.Panel2.Controls.Add(Me.btnActive)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.CornerRadius = 20
        Me.Panel2.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel2.Gradient = True
        Me.Panel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel2.GradientOffset = 1.0!
        Me.Panel2.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel2.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel2.Grayscale = False
        Me.Panel2.Image = Nothing
        Me.Panel2.ImageAlpha = 75
        Me.Panel2.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel2.ImagePosition = BlueActivity.Controls.ImagePosition.Right
        Me.Panel2.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel2.Location = New System.Drawing.Point(145, 127)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Rounded = True
        Me.Panel2.Size = New System.Drawing.Size(420, 300)
        Me.Panel2.TabIndex = 0
        Me.Panel2.Visible = False
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha1.Parent = Me.Panel2
        '
        'ColorWithAlpha2
        '
        Me.ColorWithAlpha2.Alpha = 255
        Me.ColorWithAlpha2.Color = System.Drawing.Color.White
        Me.ColorWithAlpha2.Parent = Me.Panel2
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.ImageIndex = 1
        Me.Label2.ImageList = Me.ImageList4
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(3, 275)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(256, 20)
        Me.Label2.TabIndex = 53
        Me.Label2.Text = "Best viewed on resolution 1024x768 and up"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ImageList4
        '
        Me.ImageList4.ImageStream = CType(resources.GetObject("ImageList4.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList4.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList4.Images.SetKeyName(0, "Help_ico_8.ico")
        Me.ImageList4.Images.SetKeyName(1, "1_ico_5.ico")
        '
        'btnNext
        '
        Me.btnNext.BackColor = System.Drawing.Color.Purple
        Me.btnNext.CornerRadius = 12
        Me.btnNext.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnNext.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNext.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnNext.ImageKey = "arrowright_green_64_h.ico"
        Me.btnNext.ImageList = Me.ImageList1
        Me.btnNext.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnNext.Location = New System.Drawing.Point(306, 242)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(84, 30)
        Me.btnNext.TabIndex = 34
        Me.btnNext.Text = "Next"
        Me.btnNext.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "0104.ico")
        Me.ImageList1.Images.SetKeyName(1, "0110.ico")
        Me.ImageList1.Images.SetKeyName(2, "arrowright_green_64_h.ico")
        Me.ImageList1.Images.SetKeyName(3, "arrowleft_green_64_h.ico")
        Me.ImageList1.Images.SetKeyName(4, "copy_clipboard_64_h.ico")
        Me.ImageList1.Images.SetKeyName(5, "paste_clipboard_64_h.ico")
        Me.ImageList1.Images.SetKeyName(6, "0066.ico")
        Me.ImageList1.Images.SetKeyName(7, "Error.ico")
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.Color.Purple
        Me.btnCancel.CornerRadius = 12
        Me.btnCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancel.ImageKey = "Error.ico"
        Me.btnCancel.ImageList = Me.ImageList1
        Me.btnCancel.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnCancel.Location = New System.Drawing.Point(216, 242)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(84, 30)
        Me.btnCancel.TabIndex = 33
        Me.btnCancel.Text = "Exit"
        Me.btnCancel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnActive
        '
        Me.btnActive.BackColor = System.Drawing.Color.Purple
        Me.btnActive.CornerRadius = 12
        Me.btnActive.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnActive.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnActive.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnActive.ImageKey = "0104.ico"
        Me.btnActive.ImageList = Me.ImageList1
        Me.btnActive.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnActive.Location = New System.Drawing.Point(33, 162)
        Me.btnActive.Name = "btnActive"
        Me.btnActive.Size = New System.Drawing.Size(148, 30)
        Me.btnActive.TabIndex = 32
        Me.btnActive.Text = "Activation Code"
        Me.btnActive.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(31, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(324, 47)
        Me.Label5.TabIndex = 28
        Me.Label5.Text = "Press the <Activation Code> button to generate the activation code. Please send t" & _
            "he activation code to  DORLARIO to get the Unlock Code."
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Navy
        Me.Label4.Location = New System.Drawing.Point(30, 87)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(240, 22)
        Me.Label4.TabIndex = 27
        Me.Label4.Text = "Don't have an Unlock Code?"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(31, 28)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 43)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Thank you for using the software. To continue using this software, you must activ" & _
            "ate it using a valid Unlock Code. Press <Next> button to activate the software."
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Arial", 16.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label10.Location = New System.Drawing.Point(196, 88)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(358, 26)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "TRIZ Conflict Resolution Software"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Transparent
        Me.Panel3.Border = True
        Me.Panel3.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel3.Colors.Add(Me.ColorWithAlpha3)
        Me.Panel3.Colors.Add(Me.ColorWithAlpha4)
        Me.Panel3.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel3.Controls.Add(Me.btnBack)
        Me.Panel3.Controls.Add(Me.btnCopy)
        Me.Panel3.Controls.Add(Me.TxtEncrypt)
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.CornerRadius = 20
        Me.Panel3.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel3.Gradient = True
        Me.Panel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel3.GradientOffset = 1.0!
        Me.Panel3.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel3.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel3.Grayscale = False
        Me.Panel3.Image = Nothing
        Me.Panel3.ImageAlpha = 75
        Me.Panel3.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel3.ImagePosition = BlueActivity.Controls.ImagePosition.Right
        Me.Panel3.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel3.Location = New System.Drawing.Point(145, 127)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Rounded = True
        Me.Panel3.Size = New System.Drawing.Size(420, 300)
        Me.Panel3.TabIndex = 23
        Me.Panel3.Visible = False
        '
        'ColorWithAlpha3
        '
        Me.ColorWithAlpha3.Alpha = 255
        Me.ColorWithAlpha3.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha3.Parent = Me.Panel3
        '
        'ColorWithAlpha4
        '
        Me.ColorWithAlpha4.Alpha = 255
        Me.ColorWithAlpha4.Color = System.Drawing.Color.White
        Me.ColorWithAlpha4.Parent = Me.Panel3
        '
        'btnBack
        '
        Me.btnBack.BackColor = System.Drawing.Color.Purple
        Me.btnBack.CornerRadius = 12
        Me.btnBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBack.ImageKey = "arrowleft_green_64_h.ico"
        Me.btnBack.ImageList = Me.ImageList1
        Me.btnBack.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnBack.Location = New System.Drawing.Point(306, 242)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(84, 30)
        Me.btnBack.TabIndex = 35
        Me.btnBack.Text = "Back"
        Me.btnBack.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnCopy
        '
        Me.btnCopy.BackColor = System.Drawing.Color.Purple
        Me.btnCopy.CornerRadius = 12
        Me.btnCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnCopy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCopy.ImageKey = "0104.ico"
        Me.btnCopy.ImageList = Me.ImageList1
        Me.btnCopy.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnCopy.Location = New System.Drawing.Point(216, 242)
        Me.btnCopy.Name = "btnCopy"
        Me.btnCopy.Size = New System.Drawing.Size(84, 30)
        Me.btnCopy.TabIndex = 34
        Me.btnCopy.Text = "Copy"
        Me.btnCopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtEncrypt
        '
        Me.TxtEncrypt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEncrypt.Font = New System.Drawing.Font("Arial", 8.25!)
        Me.TxtEncrypt.Location = New System.Drawing.Point(33, 118)
        Me.TxtEncrypt.Multiline = True
        Me.TxtEncrypt.Name = "TxtEncrypt"
        Me.TxtEncrypt.ReadOnly = True
        Me.TxtEncrypt.Size = New System.Drawing.Size(357, 74)
        Me.TxtEncrypt.TabIndex = 15
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(30, 91)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(188, 23)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "Activation Code:"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(30, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(360, 40)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "Please click <Copy> button to copy the Activation Code and contact DORLARIO to get th" & _
            "e Unlock Code."
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Transparent
        Me.Panel4.Border = True
        Me.Panel4.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel4.Colors.Add(Me.ColorWithAlpha5)
        Me.Panel4.Colors.Add(Me.ColorWithAlpha6)
        Me.Panel4.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel4.Controls.Add(Me.TextBox1)
        Me.Panel4.Controls.Add(Me.Label7)
        Me.Panel4.Controls.Add(Me.btnBack1)
        Me.Panel4.Controls.Add(Me.btnUnlock)
        Me.Panel4.Controls.Add(Me.btnPaste)
        Me.Panel4.Controls.Add(Me.Label19)
        Me.Panel4.Controls.Add(Me.TxtEnter)
        Me.Panel4.Controls.Add(Me.Label11)
        Me.Panel4.CornerRadius = 20
        Me.Panel4.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel4.Gradient = True
        Me.Panel4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel4.GradientOffset = 1.0!
        Me.Panel4.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel4.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel4.Grayscale = False
        Me.Panel4.Image = Nothing
        Me.Panel4.ImageAlpha = 75
        Me.Panel4.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel4.ImagePosition = BlueActivity.Controls.ImagePosition.Right
        Me.Panel4.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel4.Location = New System.Drawing.Point(145, 127)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Rounded = True
        Me.Panel4.Size = New System.Drawing.Size(420, 300)
        Me.Panel4.TabIndex = 24
        '
        'ColorWithAlpha5
        '
        Me.ColorWithAlpha5.Alpha = 255
        Me.ColorWithAlpha5.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha5.Parent = Me.Panel4
        '
        'ColorWithAlpha6
        '
        Me.ColorWithAlpha6.Alpha = 255
        Me.ColorWithAlpha6.Color = System.Drawing.Color.White
        Me.ColorWithAlpha6.Parent = Me.Panel4
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(33, 74)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(357, 22)
        Me.TextBox1.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Navy
        Me.Label7.Location = New System.Drawing.Point(29, 48)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(278, 23)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "Software Serial Number:"
        '
        'btnBack1
        '
        Me.btnBack1.BackColor = System.Drawing.Color.Purple
        Me.btnBack1.CornerRadius = 12
        Me.btnBack1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnBack1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBack1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBack1.ImageKey = "arrowleft_green_64_h.ico"
        Me.btnBack1.ImageList = Me.ImageList1
        Me.btnBack1.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnBack1.Location = New System.Drawing.Point(306, 242)
        Me.btnBack1.Name = "btnBack1"
        Me.btnBack1.Size = New System.Drawing.Size(84, 30)
        Me.btnBack1.TabIndex = 38
        Me.btnBack1.Text = "Back"
        Me.btnBack1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnUnlock
        '
        Me.btnUnlock.BackColor = System.Drawing.Color.Purple
        Me.btnUnlock.CornerRadius = 12
        Me.btnUnlock.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnUnlock.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnUnlock.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnUnlock.ImageKey = "0066.ico"
        Me.btnUnlock.ImageList = Me.ImageList1
        Me.btnUnlock.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnUnlock.Location = New System.Drawing.Point(123, 213)
        Me.btnUnlock.Name = "btnUnlock"
        Me.btnUnlock.Size = New System.Drawing.Size(84, 30)
        Me.btnUnlock.TabIndex = 37
        Me.btnUnlock.Text = "Unlock"
        Me.btnUnlock.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnPaste
        '
        Me.btnPaste.BackColor = System.Drawing.Color.Purple
        Me.btnPaste.CornerRadius = 12
        Me.btnPaste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPaste.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPaste.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPaste.ImageKey = "paste_clipboard_64_h.ico"
        Me.btnPaste.ImageList = Me.ImageList1
        Me.btnPaste.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnPaste.Location = New System.Drawing.Point(33, 213)
        Me.btnPaste.Name = "btnPaste"
        Me.btnPaste.Size = New System.Drawing.Size(84, 30)
        Me.btnPaste.TabIndex = 36
        Me.btnPaste.Text = "Paste"
        Me.btnPaste.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Verdana", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(31, 154)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(347, 49)
        Me.Label19.TabIndex = 21
        Me.Label19.Text = "* You can get the Unlock Code by generating the activation code and then contact " & _
            "DORLARIO for the Unlock Code"
        '
        'TxtEnter
        '
        Me.TxtEnter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtEnter.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEnter.Location = New System.Drawing.Point(33, 128)
        Me.TxtEnter.Name = "TxtEnter"
        Me.TxtEnter.Size = New System.Drawing.Size(357, 22)
        Me.TxtEnter.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Navy
        Me.Label11.Location = New System.Drawing.Point(29, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(151, 23)
        Me.Label11.TabIndex = 13
        Me.Label11.Text = "Unlock Code:"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Transparent
        Me.Panel5.Border = True
        Me.Panel5.BorderColor = System.Drawing.SystemColors.ActiveBorder
        Me.Panel5.Colors.Add(Me.ColorWithAlpha7)
        Me.Panel5.Colors.Add(Me.ColorWithAlpha8)
        Me.Panel5.ContentPadding = New System.Windows.Forms.Padding(0)
        Me.Panel5.Controls.Add(Me.rdofrench)
        Me.Panel5.Controls.Add(Me.rdoSpaMX)
        Me.Panel5.Controls.Add(Me.btnGo)
        Me.Panel5.Controls.Add(Me.btnExit)
        Me.Panel5.Controls.Add(Me.ChkBoxAlwaysShow)
        Me.Panel5.Controls.Add(Me.rdoSpanish)
        Me.Panel5.Controls.Add(Me.rdoTurkish)
        Me.Panel5.Controls.Add(Me.rdoChinese)
        Me.Panel5.Controls.Add(Me.rdoJapanese)
        Me.Panel5.Controls.Add(Me.rdoGerman)
        Me.Panel5.Controls.Add(Me.rdoEnglish)
        Me.Panel5.Controls.Add(Me.Label13)
        Me.Panel5.CornerRadius = 20
        Me.Panel5.Corners = CType(15, BlueActivity.Controls.Corner)
        Me.Panel5.Gradient = True
        Me.Panel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.Panel5.GradientOffset = 1.0!
        Me.Panel5.GradientSize = New System.Drawing.Size(0, 0)
        Me.Panel5.GradientWrapMode = System.Drawing.Drawing2D.WrapMode.Tile
        Me.Panel5.Grayscale = False
        Me.Panel5.Image = Nothing
        Me.Panel5.ImageAlpha = 75
        Me.Panel5.ImagePadding = New System.Windows.Forms.Padding(5)
        Me.Panel5.ImagePosition = BlueActivity.Controls.ImagePosition.Right
        Me.Panel5.ImageSize = New System.Drawing.Size(48, 48)
        Me.Panel5.Location = New System.Drawing.Point(145, 127)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Rounded = True
        Me.Panel5.Size = New System.Drawing.Size(420, 300)
        Me.Panel5.TabIndex = 25
        Me.Panel5.Visible = False
        '
        'ColorWithAlpha7
        '
        Me.ColorWithAlpha7.Alpha = 255
        Me.ColorWithAlpha7.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ColorWithAlpha7.Parent = Me.Panel5
        '
        'ColorWithAlpha8
        '
        Me.ColorWithAlpha8.Alpha = 255
        Me.ColorWithAlpha8.Color = System.Drawing.Color.White
        Me.ColorWithAlpha8.Parent = Me.Panel5
        '
        'rdofrench
        '
        Me.rdofrench.AutoSize = True
        Me.rdofrench.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdofrench.ForeColor = System.Drawing.Color.Navy
        Me.rdofrench.Location = New System.Drawing.Point(256, 196)
        Me.rdofrench.Name = "rdofrench"
        Me.rdofrench.Size = New System.Drawing.Size(94, 26)
        Me.rdofrench.TabIndex = 41
        Me.rdofrench.Text = "French"
        Me.rdofrench.UseVisualStyleBackColor = True
        '
        'rdoSpaMX
        '
        Me.rdoSpaMX.AutoSize = True
        Me.rdoSpaMX.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSpaMX.ForeColor = System.Drawing.Color.Navy
        Me.rdoSpaMX.Location = New System.Drawing.Point(45, 196)
        Me.rdoSpaMX.Name = "rdoSpaMX"
        Me.rdoSpaMX.Size = New System.Drawing.Size(188, 26)
        Me.rdoSpaMX.TabIndex = 40
        Me.rdoSpaMX.Text = "Spanish (Mexico)"
        Me.rdoSpaMX.UseVisualStyleBackColor = True
        '
        'btnGo
        '
        Me.btnGo.BackColor = System.Drawing.Color.Purple
        Me.btnGo.CornerRadius = 12
        Me.btnGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnGo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGo.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGo.ImageKey = "arrowright_green_64_h.ico"
        Me.btnGo.ImageList = Me.ImageList1
        Me.btnGo.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnGo.Location = New System.Drawing.Point(306, 242)
        Me.btnGo.Name = "btnGo"
        Me.btnGo.Size = New System.Drawing.Size(84, 30)
        Me.btnGo.TabIndex = 39
        Me.btnGo.Text = "Go"
        Me.btnGo.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.Purple
        Me.btnExit.CornerRadius = 12
        Me.btnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnExit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnExit.ImageKey = "Error.ico"
        Me.btnExit.ImageList = Me.ImageList1
        Me.btnExit.InnerBorderColor = System.Drawing.Color.Purple
        Me.btnExit.Location = New System.Drawing.Point(216, 242)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(84, 30)
        Me.btnExit.TabIndex = 38
        Me.btnExit.Text = "Exit"
        '
        'ChkBoxAlwaysShow
        '
        Me.ChkBoxAlwaysShow.AutoSize = True
        Me.ChkBoxAlwaysShow.Checked = True
        Me.ChkBoxAlwaysShow.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBoxAlwaysShow.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBoxAlwaysShow.ForeColor = System.Drawing.Color.Black
        Me.ChkBoxAlwaysShow.Location = New System.Drawing.Point(33, 278)
        Me.ChkBoxAlwaysShow.Name = "ChkBoxAlwaysShow"
        Me.ChkBoxAlwaysShow.Size = New System.Drawing.Size(362, 17)
        Me.ChkBoxAlwaysShow.TabIndex = 32
        Me.ChkBoxAlwaysShow.Text = "Always show language selection menu at program start-up"
        Me.ChkBoxAlwaysShow.UseVisualStyleBackColor = True
        '
        'rdoSpanish
        '
        Me.rdoSpanish.AutoSize = True
        Me.rdoSpanish.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoSpanish.ForeColor = System.Drawing.Color.Navy
        Me.rdoSpanish.Location = New System.Drawing.Point(255, 113)
        Me.rdoSpanish.Name = "rdoSpanish"
        Me.rdoSpanish.Size = New System.Drawing.Size(104, 26)
        Me.rdoSpanish.TabIndex = 31
        Me.rdoSpanish.Text = "Spanish"
        Me.rdoSpanish.UseVisualStyleBackColor = True
        '
        'rdoTurkish
        '
        Me.rdoTurkish.AutoSize = True
        Me.rdoTurkish.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoTurkish.ForeColor = System.Drawing.Color.Navy
        Me.rdoTurkish.Location = New System.Drawing.Point(255, 74)
        Me.rdoTurkish.Name = "rdoTurkish"
        Me.rdoTurkish.Size = New System.Drawing.Size(100, 26)
        Me.rdoTurkish.TabIndex = 30
        Me.rdoTurkish.Text = "Turkish"
        Me.rdoTurkish.UseVisualStyleBackColor = True
        '
        'rdoChinese
        '
        Me.rdoChinese.AutoSize = True
        Me.rdoChinese.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoChinese.ForeColor = System.Drawing.Color.Navy
        Me.rdoChinese.Location = New System.Drawing.Point(256, 154)
        Me.rdoChinese.Name = "rdoChinese"
        Me.rdoChinese.Size = New System.Drawing.Size(104, 26)
        Me.rdoChinese.TabIndex = 29
        Me.rdoChinese.Text = "Chinese"
        Me.rdoChinese.UseVisualStyleBackColor = True
        '
        'rdoJapanese
        '
        Me.rdoJapanese.AutoSize = True
        Me.rdoJapanese.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoJapanese.ForeColor = System.Drawing.Color.Navy
        Me.rdoJapanese.Location = New System.Drawing.Point(45, 157)
        Me.rdoJapanese.Name = "rdoJapanese"
        Me.rdoJapanese.Size = New System.Drawing.Size(118, 26)
        Me.rdoJapanese.TabIndex = 28
        Me.rdoJapanese.Text = "Japanese"
        Me.rdoJapanese.UseVisualStyleBackColor = True
        '
        'rdoGerman
        '
        Me.rdoGerman.AutoSize = True
        Me.rdoGerman.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoGerman.ForeColor = System.Drawing.Color.Navy
        Me.rdoGerman.Location = New System.Drawing.Point(45, 118)
        Me.rdoGerman.Name = "rdoGerman"
        Me.rdoGerman.Size = New System.Drawing.Size(102, 26)
        Me.rdoGerman.TabIndex = 27
        Me.rdoGerman.Text = "German"
        Me.rdoGerman.UseVisualStyleBackColor = True
        '
        'rdoEnglish
        '
        Me.rdoEnglish.AutoSize = True
        Me.rdoEnglish.Checked = True
        Me.rdoEnglish.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rdoEnglish.ForeColor = System.Drawing.Color.Navy
        Me.rdoEnglish.Location = New System.Drawing.Point(45, 82)
        Me.rdoEnglish.Name = "rdoEnglish"
        Me.rdoEnglish.Size = New System.Drawing.Size(98, 26)
        Me.rdoEnglish.TabIndex = 26
        Me.rdoEnglish.TabStop = True
        Me.rdoEnglish.Text = "English"
        Me.rdoEnglish.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(29, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(343, 25)
        Me.Label13.TabIndex = 20
        Me.Label13.Text = "Select default language to use:"
        '
        'logoShock
        '
        Me.logoShock.Dock = System.Windows.Forms.DockStyle.Fill
        Me.logoShock.Enabled = True
        Me.logoShock.Location = New System.Drawing.Point(0, 0)
        Me.logoShock.Name = "logoShock"
        Me.logoShock.OcxState = CType(resources.GetObject("logoShock.OcxState"), System.Windows.Forms.AxHost.State)
        Me.logoShock.Size = New System.Drawing.Size(140, 198)
        Me.logoShock.TabIndex = 21
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Transparent
        Me.Panel1.Controls.Add(Me.logoShock)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(140, 198)
        Me.Panel1.TabIndex = 22
        Me.Panel1.Visible = False
        '
        'btnHelp
        '
        Me.btnHelp.BackColor = System.Drawing.Color.Transparent
        Me.btnHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnHelp.FlatAppearance.BorderSize = 0
        Me.btnHelp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnHelp.ForeColor = System.Drawing.Color.Transparent
        Me.btnHelp.ImageKey = "Help_ico_8.ico"
        Me.btnHelp.ImageList = Me.ImageList2
        Me.btnHelp.Location = New System.Drawing.Point(34, 377)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(50, 50)
        Me.btnHelp.TabIndex = 31
        Me.btnHelp.UseVisualStyleBackColor = False
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "Help-and-Support.png")
        Me.ImageList2.Images.SetKeyName(1, "Question-Shield.png")
        Me.ImageList2.Images.SetKeyName(2, "Help_ico_8.ico")
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(515, 430)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 16)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "V4.01.7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Arial", 36.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.Label9.Location = New System.Drawing.Point(141, 32)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(288, 56)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Matrix 2012"
        '
        'FrmActivation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(594, 448)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.btnHelp)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximumSize = New System.Drawing.Size(600, 480)
        Me.MinimumSize = New System.Drawing.Size(600, 480)
        Me.Name = "FrmActivation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Matrix 2012  Activation"
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.logoShock, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha2 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha3 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha4 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents TxtEncrypt As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha5 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha6 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtEnter As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As BlueActivity.Controls.AlphaGradientPanel
    Friend WithEvents ColorWithAlpha7 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents ColorWithAlpha8 As BlueActivity.Controls.ColorWithAlpha
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents rdoSpanish As System.Windows.Forms.RadioButton
    Friend WithEvents rdoTurkish As System.Windows.Forms.RadioButton
    Friend WithEvents rdoChinese As System.Windows.Forms.RadioButton
    Friend WithEvents rdoJapanese As System.Windows.Forms.RadioButton
    Friend WithEvents rdoGerman As System.Windows.Forms.RadioButton
    Friend WithEvents rdoEnglish As System.Windows.Forms.RadioButton
    Friend WithEvents ChkBoxAlwaysShow As System.Windows.Forms.CheckBox
    Friend WithEvents btnActive As EnhancedGlassButton.GlassButton
    Friend WithEvents btnNext As EnhancedGlassButton.GlassButton
    Friend WithEvents btnCancel As EnhancedGlassButton.GlassButton
    Friend WithEvents btnBack As EnhancedGlassButton.GlassButton
    Friend WithEvents btnCopy As EnhancedGlassButton.GlassButton
    Friend WithEvents btnBack1 As EnhancedGlassButton.GlassButton
    Friend WithEvents btnUnlock As EnhancedGlassButton.GlassButton
    Friend WithEvents btnPaste As EnhancedGlassButton.GlassButton
    Friend WithEvents btnGo As EnhancedGlassButton.GlassButton
    Friend WithEvents btnExit As EnhancedGlassButton.GlassButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ImageList4 As System.Windows.Forms.ImageList
    Friend WithEvents logoShock As AxShockwaveFlashObjects.AxShockwaveFlash
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rdoSpaMX As System.Windows.Forms.RadioButton
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rdofrench As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
End Class
