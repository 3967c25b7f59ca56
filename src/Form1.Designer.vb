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
        Me.btnPGM1 = New System.Windows.Forms.Button()
        Me.btnPGM8 = New System.Windows.Forms.Button()
        Me.btnPGM7 = New System.Windows.Forms.Button()
        Me.btnPGM6 = New System.Windows.Forms.Button()
        Me.btnPgm5 = New System.Windows.Forms.Button()
        Me.btnPGM4 = New System.Windows.Forms.Button()
        Me.btnPgm3 = New System.Windows.Forms.Button()
        Me.btnPGM2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.btnPGM10 = New System.Windows.Forms.Button()
        Me.btnPGM11 = New System.Windows.Forms.Button()
        Me.btnPGM12 = New System.Windows.Forms.Button()
        Me.btnPGM13 = New System.Windows.Forms.Button()
        Me.btnPGM14 = New System.Windows.Forms.Button()
        Me.btnPGM15 = New System.Windows.Forms.Button()
        Me.btnPGM16 = New System.Windows.Forms.Button()
        Me.btnPGM9 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnPREV10 = New System.Windows.Forms.Button()
        Me.btnPREV11 = New System.Windows.Forms.Button()
        Me.btnPREV12 = New System.Windows.Forms.Button()
        Me.btnPREV13 = New System.Windows.Forms.Button()
        Me.btnPREV14 = New System.Windows.Forms.Button()
        Me.btnPREV15 = New System.Windows.Forms.Button()
        Me.btnPREV16 = New System.Windows.Forms.Button()
        Me.btnPREV9 = New System.Windows.Forms.Button()
        Me.btnPREV2 = New System.Windows.Forms.Button()
        Me.btnPREV3 = New System.Windows.Forms.Button()
        Me.btnPREV4 = New System.Windows.Forms.Button()
        Me.btnPREV5 = New System.Windows.Forms.Button()
        Me.btnPREV6 = New System.Windows.Forms.Button()
        Me.btnPREV7 = New System.Windows.Forms.Button()
        Me.btnPREV8 = New System.Windows.Forms.Button()
        Me.btnPREV1 = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnTestAll = New System.Windows.Forms.Button()
        Me.btnOFf = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnPGM1
        '
        Me.btnPGM1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM1.Location = New System.Drawing.Point(7, 30)
        Me.btnPGM1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM1.Name = "btnPGM1"
        Me.btnPGM1.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM1.TabIndex = 0
        Me.btnPGM1.Text = "1"
        Me.btnPGM1.UseVisualStyleBackColor = True
        '
        'btnPGM8
        '
        Me.btnPGM8.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM8.Location = New System.Drawing.Point(753, 30)
        Me.btnPGM8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM8.Name = "btnPGM8"
        Me.btnPGM8.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM8.TabIndex = 1
        Me.btnPGM8.Text = "8"
        Me.btnPGM8.UseVisualStyleBackColor = True
        '
        'btnPGM7
        '
        Me.btnPGM7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM7.Location = New System.Drawing.Point(647, 30)
        Me.btnPGM7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM7.Name = "btnPGM7"
        Me.btnPGM7.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM7.TabIndex = 2
        Me.btnPGM7.Text = "7"
        Me.btnPGM7.UseVisualStyleBackColor = True
        '
        'btnPGM6
        '
        Me.btnPGM6.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM6.Location = New System.Drawing.Point(540, 30)
        Me.btnPGM6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM6.Name = "btnPGM6"
        Me.btnPGM6.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM6.TabIndex = 3
        Me.btnPGM6.Text = "6"
        Me.btnPGM6.UseVisualStyleBackColor = True
        '
        'btnPgm5
        '
        Me.btnPgm5.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPgm5.Location = New System.Drawing.Point(433, 30)
        Me.btnPgm5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPgm5.Name = "btnPgm5"
        Me.btnPgm5.Size = New System.Drawing.Size(99, 80)
        Me.btnPgm5.TabIndex = 4
        Me.btnPgm5.Text = "5"
        Me.btnPgm5.UseVisualStyleBackColor = True
        '
        'btnPGM4
        '
        Me.btnPGM4.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM4.Location = New System.Drawing.Point(327, 30)
        Me.btnPGM4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM4.Name = "btnPGM4"
        Me.btnPGM4.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM4.TabIndex = 5
        Me.btnPGM4.Text = "4"
        Me.btnPGM4.UseVisualStyleBackColor = True
        '
        'btnPgm3
        '
        Me.btnPgm3.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPgm3.Location = New System.Drawing.Point(220, 30)
        Me.btnPgm3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPgm3.Name = "btnPgm3"
        Me.btnPgm3.Size = New System.Drawing.Size(99, 80)
        Me.btnPgm3.TabIndex = 6
        Me.btnPgm3.Text = "3"
        Me.btnPgm3.UseVisualStyleBackColor = True
        '
        'btnPGM2
        '
        Me.btnPGM2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM2.Location = New System.Drawing.Point(113, 30)
        Me.btnPGM2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM2.Name = "btnPGM2"
        Me.btnPGM2.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM2.TabIndex = 7
        Me.btnPGM2.Text = "2"
        Me.btnPGM2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnPGM10)
        Me.GroupBox1.Controls.Add(Me.btnPGM11)
        Me.GroupBox1.Controls.Add(Me.btnPGM12)
        Me.GroupBox1.Controls.Add(Me.btnPGM13)
        Me.GroupBox1.Controls.Add(Me.btnPGM14)
        Me.GroupBox1.Controls.Add(Me.btnPGM15)
        Me.GroupBox1.Controls.Add(Me.btnPGM16)
        Me.GroupBox1.Controls.Add(Me.btnPGM9)
        Me.GroupBox1.Controls.Add(Me.btnPGM2)
        Me.GroupBox1.Controls.Add(Me.btnPgm3)
        Me.GroupBox1.Controls.Add(Me.btnPGM4)
        Me.GroupBox1.Controls.Add(Me.btnPgm5)
        Me.GroupBox1.Controls.Add(Me.btnPGM6)
        Me.GroupBox1.Controls.Add(Me.btnPGM7)
        Me.GroupBox1.Controls.Add(Me.btnPGM8)
        Me.GroupBox1.Controls.Add(Me.btnPGM1)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(9, 44)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(864, 224)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "PROGRAM"
        '
        'btnPGM10
        '
        Me.btnPGM10.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM10.Location = New System.Drawing.Point(113, 118)
        Me.btnPGM10.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM10.Name = "btnPGM10"
        Me.btnPGM10.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM10.TabIndex = 15
        Me.btnPGM10.Text = "10"
        Me.btnPGM10.UseVisualStyleBackColor = True
        '
        'btnPGM11
        '
        Me.btnPGM11.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM11.Location = New System.Drawing.Point(220, 118)
        Me.btnPGM11.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM11.Name = "btnPGM11"
        Me.btnPGM11.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM11.TabIndex = 14
        Me.btnPGM11.Text = "11"
        Me.btnPGM11.UseVisualStyleBackColor = True
        '
        'btnPGM12
        '
        Me.btnPGM12.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM12.Location = New System.Drawing.Point(327, 118)
        Me.btnPGM12.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM12.Name = "btnPGM12"
        Me.btnPGM12.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM12.TabIndex = 13
        Me.btnPGM12.Text = "12"
        Me.btnPGM12.UseVisualStyleBackColor = True
        '
        'btnPGM13
        '
        Me.btnPGM13.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM13.Location = New System.Drawing.Point(433, 118)
        Me.btnPGM13.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM13.Name = "btnPGM13"
        Me.btnPGM13.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM13.TabIndex = 12
        Me.btnPGM13.Text = "13"
        Me.btnPGM13.UseVisualStyleBackColor = True
        '
        'btnPGM14
        '
        Me.btnPGM14.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM14.Location = New System.Drawing.Point(540, 118)
        Me.btnPGM14.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM14.Name = "btnPGM14"
        Me.btnPGM14.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM14.TabIndex = 11
        Me.btnPGM14.Text = "14"
        Me.btnPGM14.UseVisualStyleBackColor = True
        '
        'btnPGM15
        '
        Me.btnPGM15.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM15.Location = New System.Drawing.Point(647, 118)
        Me.btnPGM15.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM15.Name = "btnPGM15"
        Me.btnPGM15.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM15.TabIndex = 10
        Me.btnPGM15.Text = "15"
        Me.btnPGM15.UseVisualStyleBackColor = True
        '
        'btnPGM16
        '
        Me.btnPGM16.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM16.Location = New System.Drawing.Point(753, 118)
        Me.btnPGM16.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM16.Name = "btnPGM16"
        Me.btnPGM16.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM16.TabIndex = 9
        Me.btnPGM16.Text = "16"
        Me.btnPGM16.UseVisualStyleBackColor = True
        '
        'btnPGM9
        '
        Me.btnPGM9.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPGM9.Location = New System.Drawing.Point(7, 118)
        Me.btnPGM9.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPGM9.Name = "btnPGM9"
        Me.btnPGM9.Size = New System.Drawing.Size(99, 80)
        Me.btnPGM9.TabIndex = 8
        Me.btnPGM9.Text = "9"
        Me.btnPGM9.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnPREV10)
        Me.GroupBox2.Controls.Add(Me.btnPREV11)
        Me.GroupBox2.Controls.Add(Me.btnPREV12)
        Me.GroupBox2.Controls.Add(Me.btnPREV13)
        Me.GroupBox2.Controls.Add(Me.btnPREV14)
        Me.GroupBox2.Controls.Add(Me.btnPREV15)
        Me.GroupBox2.Controls.Add(Me.btnPREV16)
        Me.GroupBox2.Controls.Add(Me.btnPREV9)
        Me.GroupBox2.Controls.Add(Me.btnPREV2)
        Me.GroupBox2.Controls.Add(Me.btnPREV3)
        Me.GroupBox2.Controls.Add(Me.btnPREV4)
        Me.GroupBox2.Controls.Add(Me.btnPREV5)
        Me.GroupBox2.Controls.Add(Me.btnPREV6)
        Me.GroupBox2.Controls.Add(Me.btnPREV7)
        Me.GroupBox2.Controls.Add(Me.btnPREV8)
        Me.GroupBox2.Controls.Add(Me.btnPREV1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(9, 270)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(864, 220)
        Me.GroupBox2.TabIndex = 9
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PREVIEW"
        '
        'btnPREV10
        '
        Me.btnPREV10.Location = New System.Drawing.Point(111, 118)
        Me.btnPREV10.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV10.Name = "btnPREV10"
        Me.btnPREV10.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV10.TabIndex = 15
        Me.btnPREV10.Text = "10"
        Me.btnPREV10.UseVisualStyleBackColor = True
        '
        'btnPREV11
        '
        Me.btnPREV11.Location = New System.Drawing.Point(218, 118)
        Me.btnPREV11.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV11.Name = "btnPREV11"
        Me.btnPREV11.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV11.TabIndex = 14
        Me.btnPREV11.Text = "11"
        Me.btnPREV11.UseVisualStyleBackColor = True
        '
        'btnPREV12
        '
        Me.btnPREV12.Location = New System.Drawing.Point(325, 118)
        Me.btnPREV12.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV12.Name = "btnPREV12"
        Me.btnPREV12.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV12.TabIndex = 13
        Me.btnPREV12.Text = "12"
        Me.btnPREV12.UseVisualStyleBackColor = True
        '
        'btnPREV13
        '
        Me.btnPREV13.Location = New System.Drawing.Point(431, 118)
        Me.btnPREV13.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV13.Name = "btnPREV13"
        Me.btnPREV13.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV13.TabIndex = 12
        Me.btnPREV13.Text = "13"
        Me.btnPREV13.UseVisualStyleBackColor = True
        '
        'btnPREV14
        '
        Me.btnPREV14.Location = New System.Drawing.Point(538, 118)
        Me.btnPREV14.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV14.Name = "btnPREV14"
        Me.btnPREV14.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV14.TabIndex = 11
        Me.btnPREV14.Text = "14"
        Me.btnPREV14.UseVisualStyleBackColor = True
        '
        'btnPREV15
        '
        Me.btnPREV15.Location = New System.Drawing.Point(645, 118)
        Me.btnPREV15.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV15.Name = "btnPREV15"
        Me.btnPREV15.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV15.TabIndex = 10
        Me.btnPREV15.Text = "15"
        Me.btnPREV15.UseVisualStyleBackColor = True
        '
        'btnPREV16
        '
        Me.btnPREV16.Location = New System.Drawing.Point(751, 118)
        Me.btnPREV16.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV16.Name = "btnPREV16"
        Me.btnPREV16.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV16.TabIndex = 9
        Me.btnPREV16.Text = "16"
        Me.btnPREV16.UseVisualStyleBackColor = True
        '
        'btnPREV9
        '
        Me.btnPREV9.Location = New System.Drawing.Point(5, 118)
        Me.btnPREV9.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV9.Name = "btnPREV9"
        Me.btnPREV9.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV9.TabIndex = 8
        Me.btnPREV9.Text = "9"
        Me.btnPREV9.UseVisualStyleBackColor = True
        '
        'btnPREV2
        '
        Me.btnPREV2.Location = New System.Drawing.Point(113, 30)
        Me.btnPREV2.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV2.Name = "btnPREV2"
        Me.btnPREV2.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV2.TabIndex = 7
        Me.btnPREV2.Text = "2"
        Me.btnPREV2.UseVisualStyleBackColor = True
        '
        'btnPREV3
        '
        Me.btnPREV3.Location = New System.Drawing.Point(220, 30)
        Me.btnPREV3.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV3.Name = "btnPREV3"
        Me.btnPREV3.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV3.TabIndex = 6
        Me.btnPREV3.Text = "3"
        Me.btnPREV3.UseVisualStyleBackColor = True
        '
        'btnPREV4
        '
        Me.btnPREV4.Location = New System.Drawing.Point(327, 30)
        Me.btnPREV4.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV4.Name = "btnPREV4"
        Me.btnPREV4.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV4.TabIndex = 5
        Me.btnPREV4.Text = "4"
        Me.btnPREV4.UseVisualStyleBackColor = True
        '
        'btnPREV5
        '
        Me.btnPREV5.Location = New System.Drawing.Point(433, 30)
        Me.btnPREV5.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV5.Name = "btnPREV5"
        Me.btnPREV5.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV5.TabIndex = 4
        Me.btnPREV5.Text = "5"
        Me.btnPREV5.UseVisualStyleBackColor = True
        '
        'btnPREV6
        '
        Me.btnPREV6.Location = New System.Drawing.Point(540, 30)
        Me.btnPREV6.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV6.Name = "btnPREV6"
        Me.btnPREV6.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV6.TabIndex = 3
        Me.btnPREV6.Text = "6"
        Me.btnPREV6.UseVisualStyleBackColor = True
        '
        'btnPREV7
        '
        Me.btnPREV7.Location = New System.Drawing.Point(647, 30)
        Me.btnPREV7.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV7.Name = "btnPREV7"
        Me.btnPREV7.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV7.TabIndex = 2
        Me.btnPREV7.Text = "7"
        Me.btnPREV7.UseVisualStyleBackColor = True
        '
        'btnPREV8
        '
        Me.btnPREV8.Location = New System.Drawing.Point(753, 30)
        Me.btnPREV8.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV8.Name = "btnPREV8"
        Me.btnPREV8.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV8.TabIndex = 1
        Me.btnPREV8.Text = "8"
        Me.btnPREV8.UseVisualStyleBackColor = True
        '
        'btnPREV1
        '
        Me.btnPREV1.Location = New System.Drawing.Point(7, 30)
        Me.btnPREV1.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPREV1.Name = "btnPREV1"
        Me.btnPREV1.Size = New System.Drawing.Size(99, 80)
        Me.btnPREV1.TabIndex = 0
        Me.btnPREV1.Text = "1"
        Me.btnPREV1.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(729, 613)
        Me.btnExit.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(132, 80)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "EXIT"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnTestAll
        '
        Me.btnTestAll.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTestAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnTestAll.Location = New System.Drawing.Point(19, 528)
        Me.btnTestAll.Margin = New System.Windows.Forms.Padding(4)
        Me.btnTestAll.Name = "btnTestAll"
        Me.btnTestAll.Size = New System.Drawing.Size(309, 52)
        Me.btnTestAll.TabIndex = 10
        Me.btnTestAll.Text = "Test All"
        Me.btnTestAll.UseVisualStyleBackColor = True
        '
        'btnOFf
        '
        Me.btnOFf.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnOFf.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOFf.Location = New System.Drawing.Point(19, 587)
        Me.btnOFf.Margin = New System.Windows.Forms.Padding(4)
        Me.btnOFf.Name = "btnOFf"
        Me.btnOFf.Size = New System.Drawing.Size(311, 52)
        Me.btnOFf.TabIndex = 11
        Me.btnOFf.Text = "Turn All Lights off"
        Me.btnOFf.UseVisualStyleBackColor = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(887, 706)
        Me.Controls.Add(Me.btnOFf)
        Me.Controls.Add(Me.btnTestAll)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "Form1"
        Me.Text = "USB Tally Controller Test Application"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnPGM1 As System.Windows.Forms.Button
    Friend WithEvents btnPGM8 As System.Windows.Forms.Button
    Friend WithEvents btnPGM7 As System.Windows.Forms.Button
    Friend WithEvents btnPGM6 As System.Windows.Forms.Button
    Friend WithEvents btnPgm5 As System.Windows.Forms.Button
    Friend WithEvents btnPGM4 As System.Windows.Forms.Button
    Friend WithEvents btnPgm3 As System.Windows.Forms.Button
    Friend WithEvents btnPGM2 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPREV2 As System.Windows.Forms.Button
    Friend WithEvents btnPREV3 As System.Windows.Forms.Button
    Friend WithEvents btnPREV4 As System.Windows.Forms.Button
    Friend WithEvents btnPREV5 As System.Windows.Forms.Button
    Friend WithEvents btnPREV6 As System.Windows.Forms.Button
    Friend WithEvents btnPREV7 As System.Windows.Forms.Button
    Friend WithEvents btnPREV8 As System.Windows.Forms.Button
    Friend WithEvents btnPREV1 As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnTestAll As System.Windows.Forms.Button
    Friend WithEvents btnOFf As System.Windows.Forms.Button
    Friend WithEvents btnPGM10 As System.Windows.Forms.Button
    Friend WithEvents btnPGM11 As System.Windows.Forms.Button
    Friend WithEvents btnPGM12 As System.Windows.Forms.Button
    Friend WithEvents btnPGM13 As System.Windows.Forms.Button
    Friend WithEvents btnPGM14 As System.Windows.Forms.Button
    Friend WithEvents btnPGM15 As System.Windows.Forms.Button
    Friend WithEvents btnPGM16 As System.Windows.Forms.Button
    Friend WithEvents btnPGM9 As System.Windows.Forms.Button
    Friend WithEvents btnPREV10 As System.Windows.Forms.Button
    Friend WithEvents btnPREV11 As System.Windows.Forms.Button
    Friend WithEvents btnPREV12 As System.Windows.Forms.Button
    Friend WithEvents btnPREV13 As System.Windows.Forms.Button
    Friend WithEvents btnPREV14 As System.Windows.Forms.Button
    Friend WithEvents btnPREV15 As System.Windows.Forms.Button
    Friend WithEvents btnPREV16 As System.Windows.Forms.Button
    Friend WithEvents btnPREV9 As System.Windows.Forms.Button

End Class
