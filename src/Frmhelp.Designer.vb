<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frmhelp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frmhelp))
        Me.Calculate = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Calculate
        '
        Me.Calculate.Font = New System.Drawing.Font("B Yekan", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Calculate.Location = New System.Drawing.Point(16, 490)
        Me.Calculate.Margin = New System.Windows.Forms.Padding(7)
        Me.Calculate.Name = "Calculate"
        Me.Calculate.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Calculate.Size = New System.Drawing.Size(163, 41)
        Me.Calculate.TabIndex = 1
        Me.Calculate.Text = "بازگشت"
        Me.Calculate.UseVisualStyleBackColor = True
        '
        'Frmhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(761, 710)
        Me.Controls.Add(Me.Calculate)
        Me.DoubleBuffered = True
        Me.Name = "Frmhelp"
        Me.ShowInTaskbar = False
        Me.Text = "راهنمای نرم افزار"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Calculate As System.Windows.Forms.Button
End Class
