<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmcalculation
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmcalculation))
        Me.Calculate = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.x1 = New System.Windows.Forms.TextBox()
        Me.box2 = New System.Windows.Forms.TextBox()
        Me.box1 = New System.Windows.Forms.TextBox()
        Me.box3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.x2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.l1 = New System.Windows.Forms.Label()
        Me.l5 = New System.Windows.Forms.Label()
        Me.l7 = New System.Windows.Forms.Label()
        Me.l2 = New System.Windows.Forms.Label()
        Me.l9 = New System.Windows.Forms.Label()
        Me.l10 = New System.Windows.Forms.Label()
        Me.l3 = New System.Windows.Forms.Label()
        Me.l4 = New System.Windows.Forms.Label()
        Me.l11 = New System.Windows.Forms.Label()
        Me.l12 = New System.Windows.Forms.Label()
        Me.l8 = New System.Windows.Forms.Label()
        Me.l6 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Calculate
        '
        Me.Calculate.Location = New System.Drawing.Point(16, 16)
        Me.Calculate.Margin = New System.Windows.Forms.Padding(7)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Calculate.Size = New System.Drawing.Size(243, 41)
        Me.Calculate.TabIndex = 0
        Me.Calculate.Text = "محاسبه ریشه ها"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(16, 71)
        Me.Button2.Margin = New System.Windows.Forms.Padding(7)
        Me.Button2.Name = "Button2"
        Me.Button2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button2.Size = New System.Drawing.Size(118, 41)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "صفحه اصلی"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(16, 126)
        Me.Button3.Margin = New System.Windows.Forms.Padding(7)
        Me.Button3.Name = "Button3"
        Me.Button3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button3.Size = New System.Drawing.Size(243, 41)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "مشاهد پاسخ تشریحی"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(493, 78)
        Me.Label1.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "X "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(514, 61)
        Me.Label2.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(27, 32)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(590, 79)
        Me.Label3.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 32)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "X"
        '
        'x1
        '
        Me.x1.Location = New System.Drawing.Point(869, 56)
        Me.x1.Margin = New System.Windows.Forms.Padding(7)
        Me.x1.MaxLength = 3
        Me.x1.Name = "x1"
        Me.x1.ReadOnly = True
        Me.x1.Size = New System.Drawing.Size(117, 39)
        Me.x1.TabIndex = 6
        '
        'box2
        '
        Me.box2.Location = New System.Drawing.Point(536, 73)
        Me.box2.Margin = New System.Windows.Forms.Padding(7)
        Me.box2.MaxLength = 3
        Me.box2.Name = "box2"
        Me.box2.Size = New System.Drawing.Size(53, 39)
        Me.box2.TabIndex = 7
        '
        'box1
        '
        Me.box1.Location = New System.Drawing.Point(441, 73)
        Me.box1.Margin = New System.Windows.Forms.Padding(7)
        Me.box1.MaxLength = 3
        Me.box1.Name = "box1"
        Me.box1.Size = New System.Drawing.Size(53, 39)
        Me.box1.TabIndex = 8
        '
        'box3
        '
        Me.box3.Location = New System.Drawing.Point(621, 74)
        Me.box3.Margin = New System.Windows.Forms.Padding(7)
        Me.box3.MaxLength = 3
        Me.box3.Name = "box3"
        Me.box3.Size = New System.Drawing.Size(53, 39)
        Me.box3.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(1000, 61)
        Me.Label4.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(103, 32)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "ریشه اول :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(678, 78)
        Me.Label5.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 32)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "=0"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(1000, 109)
        Me.Label6.Margin = New System.Windows.Forms.Padding(7, 0, 7, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(105, 32)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "ریشه دوم :"
        '
        'x2
        '
        Me.x2.Location = New System.Drawing.Point(869, 108)
        Me.x2.Margin = New System.Windows.Forms.Padding(7)
        Me.x2.MaxLength = 3
        Me.x2.Name = "x2"
        Me.x2.ReadOnly = True
        Me.x2.Size = New System.Drawing.Size(117, 39)
        Me.x2.TabIndex = 13
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(141, 71)
        Me.Button1.Margin = New System.Windows.Forms.Padding(7)
        Me.Button1.Name = "Button1"
        Me.Button1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Button1.Size = New System.Drawing.Size(118, 41)
        Me.Button1.TabIndex = 14
        Me.Button1.Text = "از نو"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(7, 177)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1136, 441)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 15
        Me.PictureBox1.TabStop = False
        '
        'l1
        '
        Me.l1.AutoSize = True
        Me.l1.BackColor = System.Drawing.Color.White
        Me.l1.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l1.ForeColor = System.Drawing.Color.Red
        Me.l1.Location = New System.Drawing.Point(197, 365)
        Me.l1.Name = "l1"
        Me.l1.Size = New System.Drawing.Size(20, 24)
        Me.l1.TabIndex = 17
        Me.l1.Text = "b"
        '
        'l5
        '
        Me.l5.AutoSize = True
        Me.l5.BackColor = System.Drawing.Color.White
        Me.l5.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l5.ForeColor = System.Drawing.Color.Red
        Me.l5.Location = New System.Drawing.Point(221, 479)
        Me.l5.Name = "l5"
        Me.l5.Size = New System.Drawing.Size(20, 24)
        Me.l5.TabIndex = 17
        Me.l5.Text = "b"
        '
        'l7
        '
        Me.l7.AutoSize = True
        Me.l7.BackColor = System.Drawing.Color.White
        Me.l7.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l7.ForeColor = System.Drawing.Color.Red
        Me.l7.Location = New System.Drawing.Point(763, 480)
        Me.l7.Name = "l7"
        Me.l7.Size = New System.Drawing.Size(20, 24)
        Me.l7.TabIndex = 17
        Me.l7.Text = "b"
        '
        'l2
        '
        Me.l2.AutoSize = True
        Me.l2.BackColor = System.Drawing.Color.White
        Me.l2.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l2.ForeColor = System.Drawing.Color.Red
        Me.l2.Location = New System.Drawing.Point(336, 364)
        Me.l2.Name = "l2"
        Me.l2.Size = New System.Drawing.Size(20, 24)
        Me.l2.TabIndex = 18
        Me.l2.Text = "a"
        '
        'l9
        '
        Me.l9.AutoSize = True
        Me.l9.BackColor = System.Drawing.Color.White
        Me.l9.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l9.ForeColor = System.Drawing.Color.Red
        Me.l9.Location = New System.Drawing.Point(299, 552)
        Me.l9.Name = "l9"
        Me.l9.Size = New System.Drawing.Size(20, 24)
        Me.l9.TabIndex = 18
        Me.l9.Text = "a"
        '
        'l10
        '
        Me.l10.AutoSize = True
        Me.l10.BackColor = System.Drawing.Color.White
        Me.l10.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l10.ForeColor = System.Drawing.Color.Red
        Me.l10.Location = New System.Drawing.Point(839, 553)
        Me.l10.Name = "l10"
        Me.l10.Size = New System.Drawing.Size(20, 24)
        Me.l10.TabIndex = 18
        Me.l10.Text = "a"
        '
        'l3
        '
        Me.l3.AutoSize = True
        Me.l3.BackColor = System.Drawing.Color.White
        Me.l3.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l3.ForeColor = System.Drawing.Color.Red
        Me.l3.Location = New System.Drawing.Point(410, 364)
        Me.l3.Name = "l3"
        Me.l3.Size = New System.Drawing.Size(20, 24)
        Me.l3.TabIndex = 19
        Me.l3.Text = "c"
        '
        'l4
        '
        Me.l4.AutoSize = True
        Me.l4.BackColor = System.Drawing.Color.White
        Me.l4.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l4.ForeColor = System.Drawing.Color.Red
        Me.l4.Location = New System.Drawing.Point(495, 373)
        Me.l4.Name = "l4"
        Me.l4.Size = New System.Drawing.Size(51, 24)
        Me.l4.TabIndex = 20
        Me.l4.Text = "delta"
        '
        'l11
        '
        Me.l11.AutoSize = True
        Me.l11.BackColor = System.Drawing.Color.White
        Me.l11.Font = New System.Drawing.Font("B Yekan", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l11.ForeColor = System.Drawing.Color.Blue
        Me.l11.Location = New System.Drawing.Point(451, 505)
        Me.l11.Name = "l11"
        Me.l11.Size = New System.Drawing.Size(55, 41)
        Me.l11.TabIndex = 20
        Me.l11.Text = "X1"
        '
        'l12
        '
        Me.l12.AutoSize = True
        Me.l12.BackColor = System.Drawing.Color.White
        Me.l12.Font = New System.Drawing.Font("B Yekan", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l12.ForeColor = System.Drawing.Color.Blue
        Me.l12.Location = New System.Drawing.Point(991, 506)
        Me.l12.Name = "l12"
        Me.l12.Size = New System.Drawing.Size(55, 41)
        Me.l12.TabIndex = 20
        Me.l12.Text = "X2"
        '
        'l8
        '
        Me.l8.AutoSize = True
        Me.l8.BackColor = System.Drawing.Color.White
        Me.l8.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l8.ForeColor = System.Drawing.Color.Red
        Me.l8.Location = New System.Drawing.Point(888, 487)
        Me.l8.Name = "l8"
        Me.l8.Size = New System.Drawing.Size(51, 24)
        Me.l8.TabIndex = 20
        Me.l8.Text = "delta"
        '
        'l6
        '
        Me.l6.AutoSize = True
        Me.l6.BackColor = System.Drawing.Color.White
        Me.l6.Font = New System.Drawing.Font("B Yekan", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.l6.ForeColor = System.Drawing.Color.Red
        Me.l6.Location = New System.Drawing.Point(346, 487)
        Me.l6.Name = "l6"
        Me.l6.Size = New System.Drawing.Size(51, 24)
        Me.l6.TabIndex = 20
        Me.l6.Text = "delta"
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.White
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(248, 248)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(121, 41)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 21
        Me.PictureBox2.TabStop = False
        '
        'Frmcalculation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(14.0!, 32.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1155, 630)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.l6)
        Me.Controls.Add(Me.l8)
        Me.Controls.Add(Me.l12)
        Me.Controls.Add(Me.l11)
        Me.Controls.Add(Me.l4)
        Me.Controls.Add(Me.l3)
        Me.Controls.Add(Me.l10)
        Me.Controls.Add(Me.l9)
        Me.Controls.Add(Me.l2)
        Me.Controls.Add(Me.l7)
        Me.Controls.Add(Me.l5)
        Me.Controls.Add(Me.l1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.x2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.box3)
        Me.Controls.Add(Me.box1)
        Me.Controls.Add(Me.box2)
        Me.Controls.Add(Me.x1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Calculate)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("B Yekan", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Margin = New System.Windows.Forms.Padding(7)
        Me.Name = "Frmcalculation"
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "فرم محاسبه ریشه های معادله درجه دوم"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Calculate As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents x1 As System.Windows.Forms.TextBox
    Friend WithEvents box2 As System.Windows.Forms.TextBox
    Friend WithEvents box1 As System.Windows.Forms.TextBox
    Friend WithEvents box3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents x2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents l1 As System.Windows.Forms.Label
    Friend WithEvents l5 As System.Windows.Forms.Label
    Friend WithEvents l7 As System.Windows.Forms.Label
    Friend WithEvents l2 As System.Windows.Forms.Label
    Friend WithEvents l9 As System.Windows.Forms.Label
    Friend WithEvents l10 As System.Windows.Forms.Label
    Friend WithEvents l3 As System.Windows.Forms.Label
    Friend WithEvents l4 As System.Windows.Forms.Label
    Friend WithEvents l11 As System.Windows.Forms.Label
    Friend WithEvents l12 As System.Windows.Forms.Label
    Friend WithEvents l8 As System.Windows.Forms.Label
    Friend WithEvents l6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
End Class
