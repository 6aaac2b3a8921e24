<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class shockbutton
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(shockbutton))
        Me.AxPrincipleShockwave = New Matrix_V3.MyFlashButton()
        Me.lblPrincipleName = New System.Windows.Forms.Label()
        Me.lblname = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ColorWithAlpha1 = New BlueActivity.Controls.ColorWithAlpha()
        CType(Me.AxPrincipleShockwave, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxPrincipleShockwave
        '
        Me.AxPrincipleShockwave.AccessibleRole = System.Windows.Forms.AccessibleRole.Cursor
        Me.AxPrincipleShockwave.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxPrincipleShockwave.Enabled = True
        Me.AxPrincipleShockwave.Location = New System.Drawing.Point(0, 0)
        Me.AxPrincipleShockwave.Margin = New System.Windows.Forms.Padding(0)
        Me.AxPrincipleShockwave.MaximumSize = New System.Drawing.Size(130, 60)
        Me.AxPrincipleShockwave.Name = "AxPrincipleShockwave"
        Me.AxPrincipleShockwave.OcxState = CType(resources.GetObject("AxPrincipleShockwave.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxPrincipleShockwave.Size = New System.Drawing.Size(94, 58)
        Me.AxPrincipleShockwave.TabIndex = 4
        '
        'lblPrincipleName
        '
        Me.lblPrincipleName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblPrincipleName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblPrincipleName.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrincipleName.ForeColor = System.Drawing.Color.Purple
        Me.lblPrincipleName.Location = New System.Drawing.Point(1, 76)
        Me.lblPrincipleName.Margin = New System.Windows.Forms.Padding(0)
        Me.lblPrincipleName.MinimumSize = New System.Drawing.Size(122, 28)
        Me.lblPrincipleName.Name = "lblPrincipleName"
        Me.lblPrincipleName.Padding = New System.Windows.Forms.Padding(3)
        Me.lblPrincipleName.Size = New System.Drawing.Size(128, 32)
        Me.lblPrincipleName.TabIndex = 3
        Me.lblPrincipleName.Text = "principle name"
        '
        'lblname
        '
        Me.lblname.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblname.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.75!, System.Drawing.FontStyle.Bold)
        Me.lblname.ForeColor = System.Drawing.Color.Purple
        Me.lblname.Location = New System.Drawing.Point(0, 0)
        Me.lblname.Name = "lblname"
        Me.lblname.Size = New System.Drawing.Size(126, 13)
        Me.lblname.TabIndex = 2
        Me.lblname.Text = "Most likely"
        Me.lblname.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.AxPrincipleShockwave)
        Me.Panel1.Location = New System.Drawing.Point(15, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(96, 60)
        Me.Panel1.TabIndex = 5
        '
        'ColorWithAlpha1
        '
        Me.ColorWithAlpha1.Alpha = 255
        Me.ColorWithAlpha1.Color = System.Drawing.Color.Transparent
        Me.ColorWithAlpha1.Parent = Nothing
        '
        'shockbutton
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.lblname)
        Me.Controls.Add(Me.lblPrincipleName)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Margin = New System.Windows.Forms.Padding(3, 0, 3, 3)
        Me.MaximumSize = New System.Drawing.Size(130, 123)
        Me.Name = "shockbutton"
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.Size = New System.Drawing.Size(130, 106)
        CType(Me.AxPrincipleShockwave, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblPrincipleName As System.Windows.Forms.Label
    Friend WithEvents AxPrincipleShockwave As Matrix_V3.MyFlashButton
    Friend WithEvents lblname As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ColorWithAlpha1 As BlueActivity.Controls.ColorWithAlpha

End Class
