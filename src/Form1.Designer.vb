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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBoxSpeed = New System.Windows.Forms.TextBox()
        Me.Speedlabel = New System.Windows.Forms.Label()
        Me.Memory = New System.Windows.Forms.Button()
        Me.TrackBarSpeed = New System.Windows.Forms.TrackBar()
        Me.AutoButton = New System.Windows.Forms.Button()
        Me.Recall = New System.Windows.Forms.Button()
        Me.TextBoxSplay = New System.Windows.Forms.TextBox()
        Me.ZFix = New System.Windows.Forms.Button()
        Me.Splaylabel = New System.Windows.Forms.Label()
        Me.TextBoxZorder = New System.Windows.Forms.TextBox()
        Me.TrackBarSplay = New System.Windows.Forms.TrackBar()
        Me.Zlabel = New System.Windows.Forms.Label()
        Me.TrackBarZorder = New System.Windows.Forms.TrackBar()
        Me.TextBoxSize = New System.Windows.Forms.TextBox()
        Me.TextBoxSkew = New System.Windows.Forms.TextBox()
        Me.TextBoxScale = New System.Windows.Forms.TextBox()
        Me.TextBoxStretch = New System.Windows.Forms.TextBox()
        Me.Zscalelabel = New System.Windows.Forms.Label()
        Me.Stretchlabel = New System.Windows.Forms.Label()
        Me.Skewlabel = New System.Windows.Forms.Label()
        Me.Sizelabel = New System.Windows.Forms.Label()
        Me.TrackBarStretch = New System.Windows.Forms.TrackBar()
        Me.TrackBarScale = New System.Windows.Forms.TrackBar()
        Me.TrackBarSkew = New System.Windows.Forms.TrackBar()
        Me.TrackBarSize = New System.Windows.Forms.TrackBar()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.TextBoxInfo = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        CType(Me.TrackBarSpeed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSplay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarZorder, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarStretch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSkew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.TextBoxSpeed)
        Me.Panel1.Controls.Add(Me.Speedlabel)
        Me.Panel1.Controls.Add(Me.Memory)
        Me.Panel1.Controls.Add(Me.TrackBarSpeed)
        Me.Panel1.Controls.Add(Me.AutoButton)
        Me.Panel1.Controls.Add(Me.Recall)
        Me.Panel1.Controls.Add(Me.TextBoxSplay)
        Me.Panel1.Controls.Add(Me.ZFix)
        Me.Panel1.Controls.Add(Me.Splaylabel)
        Me.Panel1.Controls.Add(Me.TextBoxZorder)
        Me.Panel1.Controls.Add(Me.TrackBarSplay)
        Me.Panel1.Controls.Add(Me.Zlabel)
        Me.Panel1.Controls.Add(Me.TrackBarZorder)
        Me.Panel1.Controls.Add(Me.TextBoxSize)
        Me.Panel1.Controls.Add(Me.TextBoxSkew)
        Me.Panel1.Controls.Add(Me.TextBoxScale)
        Me.Panel1.Controls.Add(Me.TextBoxStretch)
        Me.Panel1.Controls.Add(Me.Zscalelabel)
        Me.Panel1.Controls.Add(Me.Stretchlabel)
        Me.Panel1.Controls.Add(Me.Skewlabel)
        Me.Panel1.Controls.Add(Me.Sizelabel)
        Me.Panel1.Controls.Add(Me.TrackBarStretch)
        Me.Panel1.Controls.Add(Me.TrackBarScale)
        Me.Panel1.Controls.Add(Me.TrackBarSkew)
        Me.Panel1.Controls.Add(Me.TrackBarSize)
        Me.Panel1.Location = New System.Drawing.Point(-5, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(992, 57)
        Me.Panel1.TabIndex = 12
        '
        'TextBoxSpeed
        '
        Me.TextBoxSpeed.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxSpeed.ForeColor = System.Drawing.Color.White
        Me.TextBoxSpeed.Location = New System.Drawing.Point(533, 28)
        Me.TextBoxSpeed.Name = "TextBoxSpeed"
        Me.TextBoxSpeed.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSpeed.TabIndex = 31
        '
        'Speedlabel
        '
        Me.Speedlabel.AutoSize = True
        Me.Speedlabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Speedlabel.Location = New System.Drawing.Point(470, 33)
        Me.Speedlabel.Name = "Speedlabel"
        Me.Speedlabel.Size = New System.Drawing.Size(43, 13)
        Me.Speedlabel.TabIndex = 30
        Me.Speedlabel.Text = "Speed"
        '
        'Memory
        '
        Me.Memory.BackColor = System.Drawing.Color.DimGray
        Me.Memory.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Memory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Memory.Location = New System.Drawing.Point(861, 9)
        Me.Memory.Name = "Memory"
        Me.Memory.Size = New System.Drawing.Size(69, 20)
        Me.Memory.TabIndex = 28
        Me.Memory.Text = "Memory"
        Me.Memory.UseVisualStyleBackColor = False
        '
        'TrackBarSpeed
        '
        Me.TrackBarSpeed.Location = New System.Drawing.Point(462, 1)
        Me.TrackBarSpeed.Maximum = 50
        Me.TrackBarSpeed.Minimum = 1
        Me.TrackBarSpeed.Name = "TrackBarSpeed"
        Me.TrackBarSpeed.Size = New System.Drawing.Size(121, 45)
        Me.TrackBarSpeed.TabIndex = 29
        Me.TrackBarSpeed.Value = 25
        '
        'AutoButton
        '
        Me.AutoButton.BackColor = System.Drawing.Color.DimGray
        Me.AutoButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.AutoButton.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AutoButton.ForeColor = System.Drawing.Color.Red
        Me.AutoButton.Location = New System.Drawing.Point(810, 9)
        Me.AutoButton.Name = "AutoButton"
        Me.AutoButton.Size = New System.Drawing.Size(51, 20)
        Me.AutoButton.TabIndex = 27
        Me.AutoButton.Text = "Auto"
        Me.AutoButton.UseVisualStyleBackColor = False
        '
        'Recall
        '
        Me.Recall.BackColor = System.Drawing.Color.DimGray
        Me.Recall.FlatAppearance.MouseDownBackColor = System.Drawing.Color.LightGray
        Me.Recall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Recall.Location = New System.Drawing.Point(861, 29)
        Me.Recall.Name = "Recall"
        Me.Recall.Size = New System.Drawing.Size(69, 20)
        Me.Recall.TabIndex = 28
        Me.Recall.Text = "Recall"
        Me.Recall.UseVisualStyleBackColor = False
        '
        'TextBoxSplay
        '
        Me.TextBoxSplay.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxSplay.ForeColor = System.Drawing.Color.White
        Me.TextBoxSplay.Location = New System.Drawing.Point(182, 28)
        Me.TextBoxSplay.Name = "TextBoxSplay"
        Me.TextBoxSplay.Size = New System.Drawing.Size(33, 21)
        Me.TextBoxSplay.TabIndex = 25
        '
        'ZFix
        '
        Me.ZFix.BackColor = System.Drawing.Color.DimGray
        Me.ZFix.FlatAppearance.MouseOverBackColor = System.Drawing.Color.LightGray
        Me.ZFix.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZFix.Location = New System.Drawing.Point(810, 29)
        Me.ZFix.Name = "ZFix"
        Me.ZFix.Size = New System.Drawing.Size(51, 20)
        Me.ZFix.TabIndex = 26
        Me.ZFix.Text = "Fix"
        Me.ZFix.UseVisualStyleBackColor = False
        '
        'Splaylabel
        '
        Me.Splaylabel.AutoSize = True
        Me.Splaylabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Splaylabel.Location = New System.Drawing.Point(121, 33)
        Me.Splaylabel.Name = "Splaylabel"
        Me.Splaylabel.Size = New System.Drawing.Size(39, 13)
        Me.Splaylabel.TabIndex = 23
        Me.Splaylabel.Text = "Splay"
        '
        'TextBoxZorder
        '
        Me.TextBoxZorder.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxZorder.ForeColor = System.Drawing.Color.White
        Me.TextBoxZorder.Location = New System.Drawing.Point(765, 28)
        Me.TextBoxZorder.Name = "TextBoxZorder"
        Me.TextBoxZorder.Size = New System.Drawing.Size(33, 21)
        Me.TextBoxZorder.TabIndex = 25
        '
        'TrackBarSplay
        '
        Me.TrackBarSplay.Location = New System.Drawing.Point(110, 1)
        Me.TrackBarSplay.Maximum = 1000
        Me.TrackBarSplay.Minimum = 1
        Me.TrackBarSplay.Name = "TrackBarSplay"
        Me.TrackBarSplay.Size = New System.Drawing.Size(121, 45)
        Me.TrackBarSplay.TabIndex = 24
        Me.TrackBarSplay.Value = 1
        '
        'Zlabel
        '
        Me.Zlabel.AutoSize = True
        Me.Zlabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zlabel.Location = New System.Drawing.Point(705, 32)
        Me.Zlabel.Name = "Zlabel"
        Me.Zlabel.Size = New System.Drawing.Size(15, 13)
        Me.Zlabel.TabIndex = 24
        Me.Zlabel.Text = "Z"
        '
        'TrackBarZorder
        '
        Me.TrackBarZorder.Location = New System.Drawing.Point(693, 1)
        Me.TrackBarZorder.Maximum = 200
        Me.TrackBarZorder.Minimum = 1
        Me.TrackBarZorder.Name = "TrackBarZorder"
        Me.TrackBarZorder.Size = New System.Drawing.Size(121, 45)
        Me.TrackBarZorder.TabIndex = 13
        Me.TrackBarZorder.Value = 2
        '
        'TextBoxSize
        '
        Me.TextBoxSize.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxSize.ForeColor = System.Drawing.Color.White
        Me.TextBoxSize.Location = New System.Drawing.Point(70, 28)
        Me.TextBoxSize.Name = "TextBoxSize"
        Me.TextBoxSize.Size = New System.Drawing.Size(31, 21)
        Me.TextBoxSize.TabIndex = 23
        '
        'TextBoxSkew
        '
        Me.TextBoxSkew.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxSkew.ForeColor = System.Drawing.Color.White
        Me.TextBoxSkew.Location = New System.Drawing.Point(416, 28)
        Me.TextBoxSkew.Name = "TextBoxSkew"
        Me.TextBoxSkew.Size = New System.Drawing.Size(34, 21)
        Me.TextBoxSkew.TabIndex = 20
        '
        'TextBoxScale
        '
        Me.TextBoxScale.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxScale.ForeColor = System.Drawing.Color.White
        Me.TextBoxScale.Location = New System.Drawing.Point(651, 28)
        Me.TextBoxScale.Name = "TextBoxScale"
        Me.TextBoxScale.Size = New System.Drawing.Size(33, 21)
        Me.TextBoxScale.TabIndex = 22
        '
        'TextBoxStretch
        '
        Me.TextBoxStretch.BackColor = System.Drawing.Color.DimGray
        Me.TextBoxStretch.ForeColor = System.Drawing.Color.White
        Me.TextBoxStretch.Location = New System.Drawing.Point(301, 28)
        Me.TextBoxStretch.Name = "TextBoxStretch"
        Me.TextBoxStretch.Size = New System.Drawing.Size(32, 21)
        Me.TextBoxStretch.TabIndex = 21
        '
        'Zscalelabel
        '
        Me.Zscalelabel.AutoSize = True
        Me.Zscalelabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zscalelabel.Location = New System.Drawing.Point(590, 33)
        Me.Zscalelabel.Name = "Zscalelabel"
        Me.Zscalelabel.Size = New System.Drawing.Size(50, 13)
        Me.Zscalelabel.TabIndex = 12
        Me.Zscalelabel.Text = "Z Scale"
        '
        'Stretchlabel
        '
        Me.Stretchlabel.AutoSize = True
        Me.Stretchlabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Stretchlabel.Location = New System.Drawing.Point(238, 33)
        Me.Stretchlabel.Name = "Stretchlabel"
        Me.Stretchlabel.Size = New System.Drawing.Size(48, 13)
        Me.Stretchlabel.TabIndex = 14
        Me.Stretchlabel.Text = "Stretch"
        '
        'Skewlabel
        '
        Me.Skewlabel.AutoSize = True
        Me.Skewlabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skewlabel.Location = New System.Drawing.Point(353, 33)
        Me.Skewlabel.Name = "Skewlabel"
        Me.Skewlabel.Size = New System.Drawing.Size(38, 13)
        Me.Skewlabel.TabIndex = 15
        Me.Skewlabel.Text = "Skew"
        '
        'Sizelabel
        '
        Me.Sizelabel.AutoSize = True
        Me.Sizelabel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sizelabel.Location = New System.Drawing.Point(9, 33)
        Me.Sizelabel.Name = "Sizelabel"
        Me.Sizelabel.Size = New System.Drawing.Size(31, 13)
        Me.Sizelabel.TabIndex = 13
        Me.Sizelabel.Text = "Size"
        '
        'TrackBarStretch
        '
        Me.TrackBarStretch.Location = New System.Drawing.Point(227, 1)
        Me.TrackBarStretch.Maximum = 100
        Me.TrackBarStretch.Minimum = 1
        Me.TrackBarStretch.Name = "TrackBarStretch"
        Me.TrackBarStretch.Size = New System.Drawing.Size(121, 45)
        Me.TrackBarStretch.TabIndex = 17
        Me.TrackBarStretch.Value = 50
        '
        'TrackBarScale
        '
        Me.TrackBarScale.Location = New System.Drawing.Point(579, 1)
        Me.TrackBarScale.Maximum = 100
        Me.TrackBarScale.Minimum = 1
        Me.TrackBarScale.Name = "TrackBarScale"
        Me.TrackBarScale.Size = New System.Drawing.Size(121, 45)
        Me.TrackBarScale.TabIndex = 19
        Me.TrackBarScale.Value = 1
        '
        'TrackBarSkew
        '
        Me.TrackBarSkew.Location = New System.Drawing.Point(343, 1)
        Me.TrackBarSkew.Maximum = 100
        Me.TrackBarSkew.Minimum = 1
        Me.TrackBarSkew.Name = "TrackBarSkew"
        Me.TrackBarSkew.Size = New System.Drawing.Size(124, 45)
        Me.TrackBarSkew.TabIndex = 18
        Me.TrackBarSkew.Value = 50
        '
        'TrackBarSize
        '
        Me.TrackBarSize.Location = New System.Drawing.Point(-1, 1)
        Me.TrackBarSize.Maximum = 1000
        Me.TrackBarSize.Minimum = 1
        Me.TrackBarSize.Name = "TrackBarSize"
        Me.TrackBarSize.Size = New System.Drawing.Size(118, 45)
        Me.TrackBarSize.TabIndex = 16
        Me.TrackBarSize.Value = 1
        '
        'Timer2
        '
        Me.Timer2.Interval = 251
        '
        'TextBoxInfo
        '
        Me.TextBoxInfo.BackColor = System.Drawing.Color.Silver
        Me.TextBoxInfo.ForeColor = System.Drawing.Color.Black
        Me.TextBoxInfo.Location = New System.Drawing.Point(14, 107)
        Me.TextBoxInfo.Multiline = True
        Me.TextBoxInfo.Name = "TextBoxInfo"
        Me.TextBoxInfo.Size = New System.Drawing.Size(901, 301)
        Me.TextBoxInfo.TabIndex = 13
        Me.TextBoxInfo.Text = resources.GetString("TextBoxInfo.Text")
        Me.TextBoxInfo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(930, 466)
        Me.Controls.Add(Me.TextBoxInfo)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.White
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "10NE"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TrackBarSpeed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSplay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarZorder, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarStretch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarScale, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSkew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBoxSize As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxScale As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxStretch As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSkew As System.Windows.Forms.TextBox
    Friend WithEvents Stretchlabel As System.Windows.Forms.Label
    Friend WithEvents Skewlabel As System.Windows.Forms.Label
    Friend WithEvents Sizelabel As System.Windows.Forms.Label
    Friend WithEvents Zscalelabel As System.Windows.Forms.Label
    Friend WithEvents TrackBarScale As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarSkew As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarStretch As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBarSize As System.Windows.Forms.TrackBar
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TrackBarZorder As System.Windows.Forms.TrackBar
    Friend WithEvents TextBoxZorder As System.Windows.Forms.TextBox
    Friend WithEvents Zlabel As System.Windows.Forms.Label
    Friend WithEvents TextBoxSplay As System.Windows.Forms.TextBox
    Friend WithEvents Splaylabel As System.Windows.Forms.Label
    Friend WithEvents TrackBarSplay As System.Windows.Forms.TrackBar
    Friend WithEvents ZFix As System.Windows.Forms.Button
    Friend WithEvents AutoButton As System.Windows.Forms.Button
    Friend WithEvents Memory As System.Windows.Forms.Button
    Friend WithEvents Recall As System.Windows.Forms.Button
    Friend WithEvents TrackBarSpeed As System.Windows.Forms.TrackBar
    Friend WithEvents TextBoxSpeed As System.Windows.Forms.TextBox
    Friend WithEvents Speedlabel As System.Windows.Forms.Label
    Friend WithEvents TextBoxInfo As System.Windows.Forms.TextBox

End Class
