<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PZG_Blad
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PZG_Blad))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.cmdWroc = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.TextBox1.Location = New System.Drawing.Point(13, 49)
        Me.TextBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(472, 26)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Rozstaw płatwi a poza dopuszczalnym zakresem 0.5 .. 3.5m"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cmdWroc
        '
        Me.cmdWroc.BackColor = System.Drawing.Color.Silver
        Me.cmdWroc.Image = CType(resources.GetObject("cmdWroc.Image"), System.Drawing.Image)
        Me.cmdWroc.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdWroc.Location = New System.Drawing.Point(13, 124)
        Me.cmdWroc.Name = "cmdWroc"
        Me.cmdWroc.Size = New System.Drawing.Size(118, 46)
        Me.cmdWroc.TabIndex = 1
        Me.cmdWroc.Text = "Button1"
        Me.cmdWroc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWroc.UseVisualStyleBackColor = False
        '
        'PZG_Blad
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(499, 182)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdWroc)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PZG_Blad"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PZG_Blad"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdWroc As System.Windows.Forms.Button
End Class
