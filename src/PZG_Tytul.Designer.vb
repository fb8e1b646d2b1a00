<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PZG_Tytul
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PZG_Tytul))
        Me.Label1_0 = New System.Windows.Forms.Label()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.Text1_0 = New System.Windows.Forms.TextBox()
        Me.Text1_1 = New System.Windows.Forms.TextBox()
        Me.Command2 = New System.Windows.Forms.PictureBox()
        Me.Command3 = New System.Windows.Forms.PictureBox()
        Me.cmdDalej = New System.Windows.Forms.Button()
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_0.Location = New System.Drawing.Point(77, 22)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(42, 36)
        Me.Label1_0.TabIndex = 0
        Me.Label1_0.Text = "1:"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_1.Location = New System.Drawing.Point(77, 175)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(42, 36)
        Me.Label1_1.TabIndex = 0
        Me.Label1_1.Text = "2:"
        '
        'Text1_0
        '
        Me.Text1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text1_0.Location = New System.Drawing.Point(114, 27)
        Me.Text1_0.Name = "Text1_0"
        Me.Text1_0.Size = New System.Drawing.Size(295, 23)
        Me.Text1_0.TabIndex = 1
        '
        'Text1_1
        '
        Me.Text1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text1_1.Location = New System.Drawing.Point(114, 179)
        Me.Text1_1.Name = "Text1_1"
        Me.Text1_1.Size = New System.Drawing.Size(295, 23)
        Me.Text1_1.TabIndex = 1
        '
        'Command2
        '
        Me.Command2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Command2.Image = CType(resources.GetObject("Command2.Image"), System.Drawing.Image)
        Me.Command2.Location = New System.Drawing.Point(23, 64)
        Me.Command2.Name = "Command2"
        Me.Command2.Size = New System.Drawing.Size(132, 55)
        Me.Command2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Command2.TabIndex = 2
        Me.Command2.TabStop = False
        '
        'Command3
        '
        Me.Command3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Command3.Image = CType(resources.GetObject("Command3.Image"), System.Drawing.Image)
        Me.Command3.Location = New System.Drawing.Point(23, 225)
        Me.Command3.Name = "Command3"
        Me.Command3.Size = New System.Drawing.Size(132, 55)
        Me.Command3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Command3.TabIndex = 2
        Me.Command3.TabStop = False
        '
        'cmdDalej
        '
        Me.cmdDalej.BackColor = System.Drawing.Color.Silver
        Me.cmdDalej.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDalej.Image = CType(resources.GetObject("cmdDalej.Image"), System.Drawing.Image)
        Me.cmdDalej.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDalej.Location = New System.Drawing.Point(301, 244)
        Me.cmdDalej.Name = "cmdDalej"
        Me.cmdDalej.Size = New System.Drawing.Size(108, 36)
        Me.cmdDalej.TabIndex = 3
        Me.cmdDalej.Text = "OK"
        Me.cmdDalej.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDalej.UseVisualStyleBackColor = False
        '
        'PZG_Tytul
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(9.0!, 20.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(448, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdDalej)
        Me.Controls.Add(Me.Command3)
        Me.Controls.Add(Me.Command2)
        Me.Controls.Add(Me.Text1_1)
        Me.Controls.Add(Me.Text1_0)
        Me.Controls.Add(Me.Label1_1)
        Me.Controls.Add(Me.Label1_0)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PZG_Tytul"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PZG_Tytul"
        CType(Me.Command2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Command3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1_0 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents Text1_0 As System.Windows.Forms.TextBox
    Friend WithEvents Text1_1 As System.Windows.Forms.TextBox
    Friend WithEvents Command2 As System.Windows.Forms.PictureBox
    Friend WithEvents Command3 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdDalej As System.Windows.Forms.Button
End Class
