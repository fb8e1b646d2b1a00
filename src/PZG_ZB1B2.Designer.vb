<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PZG_ZB1B2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PZG_ZB1B2))
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.TextBox()
        Me.cmdWroc = New System.Windows.Forms.Button()
        Me.cmdDalej = New System.Windows.Forms.Button()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(21, 12)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(42, 45)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Info
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(79, 28)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4)
        Me.Label1.Multiline = True
        Me.Label1.Name = "Label1"
        Me.Label1.ReadOnly = True
        Me.Label1.Size = New System.Drawing.Size(341, 65)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Ten zetownik nie może byś użyty w układach zakładkowych, t+ lub ze wzmocnionym pr" & _
    "zęsłem skrajnym"
        '
        'cmdWroc
        '
        Me.cmdWroc.BackColor = System.Drawing.Color.Silver
        Me.cmdWroc.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdWroc.Image = CType(resources.GetObject("cmdWroc.Image"), System.Drawing.Image)
        Me.cmdWroc.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdWroc.Location = New System.Drawing.Point(21, 112)
        Me.cmdWroc.Name = "cmdWroc"
        Me.cmdWroc.Size = New System.Drawing.Size(131, 38)
        Me.cmdWroc.TabIndex = 3
        Me.cmdWroc.Text = "wroc"
        Me.cmdWroc.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdWroc.UseVisualStyleBackColor = False
        '
        'cmdDalej
        '
        Me.cmdDalej.BackColor = System.Drawing.Color.Silver
        Me.cmdDalej.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDalej.Image = CType(resources.GetObject("cmdDalej.Image"), System.Drawing.Image)
        Me.cmdDalej.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDalej.Location = New System.Drawing.Point(297, 112)
        Me.cmdDalej.Name = "cmdDalej"
        Me.cmdDalej.Size = New System.Drawing.Size(124, 38)
        Me.cmdDalej.TabIndex = 3
        Me.cmdDalej.Text = "Dalej"
        Me.cmdDalej.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDalej.UseVisualStyleBackColor = False
        '
        'PZG_ZB1B2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(433, 166)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdDalej)
        Me.Controls.Add(Me.cmdWroc)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Picture1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PZG_ZB1B2"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.TextBox
    Friend WithEvents cmdWroc As System.Windows.Forms.Button
    Friend WithEvents cmdDalej As System.Windows.Forms.Button
End Class
