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
        Me.Back = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Back
        '
        Me.Back.Font = New System.Drawing.Font("B Yekan", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(178, Byte))
        Me.Back.Location = New System.Drawing.Point(16, 490)
        Me.Back.Margin = New System.Windows.Forms.Padding(7)
        Me.Back.Name = "Back"
        Me.Back.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Back.Size = New System.Drawing.Size(163, 41)
        Me.Back.TabIndex = 1
        Me.Back.Text = "بازگشت"
        Me.Back.UseVisualStyleBackColor = True
        '
        'Frmhelp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(761, 710)
        Me.Controls.Add(Me.Back)
        Me.DoubleBuffered = True
        Me.Name = "Frmhelp"
        Me.ShowInTaskbar = False
        Me.Text = "راهنمای نرم افزار"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Back As System.Windows.Forms.Button
End Class
