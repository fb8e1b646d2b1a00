<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NosPla_Wyniki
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NosPla_Wyniki))
        Me.Picture2 = New System.Windows.Forms.PictureBox()
        Me.VScrollBar1 = New System.Windows.Forms.VScrollBar()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.Picture11 = New System.Windows.Forms.PictureBox()
        Me.Picture12 = New System.Windows.Forms.PictureBox()
        Me.Picture13 = New System.Windows.Forms.PictureBox()
        Me.Picture14 = New System.Windows.Forms.PictureBox()
        Me.Picture16 = New System.Windows.Forms.PictureBox()
        Me.Picture17 = New System.Windows.Forms.PictureBox()
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Picture2
        '
        Me.Picture2.BackColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Picture2.Location = New System.Drawing.Point(16, 36)
        Me.Picture2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture2.Name = "Picture2"
        Me.Picture2.Size = New System.Drawing.Size(1093, 601)
        Me.Picture2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.Picture2.TabIndex = 1
        Me.Picture2.TabStop = False
        '
        'VScrollBar1
        '
        Me.VScrollBar1.Location = New System.Drawing.Point(1126, 37)
        Me.VScrollBar1.Name = "VScrollBar1"
        Me.VScrollBar1.Size = New System.Drawing.Size(19, 650)
        Me.VScrollBar1.SmallChange = 10
        Me.VScrollBar1.TabIndex = 2
        '
        'ToolStrip1
        '
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(25, 30)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(1169, 37)
        Me.ToolStrip1.TabIndex = 3
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton1.Text = "ToolStripButton1"
        Me.ToolStripButton1.ToolTipText = "Drukuj"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        Me.ToolStripButton2.ToolTipText = "Drukuj z wyborem urządzenia"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        Me.ToolStripButton3.ToolTipText = "Zachowaj w formacie EMF"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton4.Text = "ToolStripButton4"
        Me.ToolStripButton4.ToolTipText = "Cofnij"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton5.Text = "ToolStripButton5"
        Me.ToolStripButton5.ToolTipText = "Tężnik dodaj"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton6.Text = "ToolStripButton6"
        Me.ToolStripButton6.ToolTipText = "Tężnik zdejm"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.Image = CType(resources.GetObject("ToolStripButton7.Image"), System.Drawing.Image)
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton7.Text = "ToolStripButton7"
        Me.ToolStripButton7.ToolTipText = "Zdefiniuj zakłady"
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton8.Image = CType(resources.GetObject("ToolStripButton8.Image"), System.Drawing.Image)
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton8.Text = "ToolStripButton8"
        Me.ToolStripButton8.ToolTipText = "Zdefiniuj tarczę"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton9.Image = CType(resources.GetObject("ToolStripButton9.Image"), System.Drawing.Image)
        Me.ToolStripButton9.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton9.Name = "ToolStripButton9"
        Me.ToolStripButton9.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton9.Text = "ToolStripButton9"
        Me.ToolStripButton9.ToolTipText = "Komentarz"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton10.Image = CType(resources.GetObject("ToolStripButton10.Image"), System.Drawing.Image)
        Me.ToolStripButton10.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton10.Name = "ToolStripButton10"
        Me.ToolStripButton10.Size = New System.Drawing.Size(29, 34)
        Me.ToolStripButton10.Text = "ToolStripButton10"
        Me.ToolStripButton10.ToolTipText = "Koniec"
        '
        'Picture11
        '
        Me.Picture11.Image = CType(resources.GetObject("Picture11.Image"), System.Drawing.Image)
        Me.Picture11.Location = New System.Drawing.Point(576, 58)
        Me.Picture11.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture11.Name = "Picture11"
        Me.Picture11.Size = New System.Drawing.Size(371, 67)
        Me.Picture11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture11.TabIndex = 4
        Me.Picture11.TabStop = False
        Me.Picture11.Visible = False
        '
        'Picture12
        '
        Me.Picture12.Image = CType(resources.GetObject("Picture12.Image"), System.Drawing.Image)
        Me.Picture12.Location = New System.Drawing.Point(397, 148)
        Me.Picture12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture12.Name = "Picture12"
        Me.Picture12.Size = New System.Drawing.Size(505, 67)
        Me.Picture12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture12.TabIndex = 4
        Me.Picture12.TabStop = False
        Me.Picture12.Visible = False
        '
        'Picture13
        '
        Me.Picture13.Image = CType(resources.GetObject("Picture13.Image"), System.Drawing.Image)
        Me.Picture13.Location = New System.Drawing.Point(397, 238)
        Me.Picture13.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture13.Name = "Picture13"
        Me.Picture13.Size = New System.Drawing.Size(505, 67)
        Me.Picture13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture13.TabIndex = 4
        Me.Picture13.TabStop = False
        Me.Picture13.Visible = False
        '
        'Picture14
        '
        Me.Picture14.Image = CType(resources.GetObject("Picture14.Image"), System.Drawing.Image)
        Me.Picture14.Location = New System.Drawing.Point(532, 327)
        Me.Picture14.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture14.Name = "Picture14"
        Me.Picture14.Size = New System.Drawing.Size(404, 90)
        Me.Picture14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture14.TabIndex = 4
        Me.Picture14.TabStop = False
        Me.Picture14.Visible = False
        '
        'Picture16
        '
        Me.Picture16.Image = CType(resources.GetObject("Picture16.Image"), System.Drawing.Image)
        Me.Picture16.Location = New System.Drawing.Point(532, 457)
        Me.Picture16.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture16.Name = "Picture16"
        Me.Picture16.Size = New System.Drawing.Size(404, 67)
        Me.Picture16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture16.TabIndex = 4
        Me.Picture16.TabStop = False
        Me.Picture16.Visible = False
        '
        'Picture17
        '
        Me.Picture17.Image = CType(resources.GetObject("Picture17.Image"), System.Drawing.Image)
        Me.Picture17.Location = New System.Drawing.Point(532, 546)
        Me.Picture17.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Picture17.Name = "Picture17"
        Me.Picture17.Size = New System.Drawing.Size(404, 67)
        Me.Picture17.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture17.TabIndex = 4
        Me.Picture17.TabStop = False
        Me.Picture17.Visible = False
        '
        'NosPla_Wyniki
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1169, 690)
        Me.ControlBox = False
        Me.Controls.Add(Me.Picture12)
        Me.Controls.Add(Me.Picture13)
        Me.Controls.Add(Me.Picture14)
        Me.Controls.Add(Me.Picture16)
        Me.Controls.Add(Me.Picture17)
        Me.Controls.Add(Me.Picture11)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.VScrollBar1)
        Me.Controls.Add(Me.Picture2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "NosPla_Wyniki"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NosPla_Wyniki"
        CType(Me.Picture2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        CType(Me.Picture11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture2 As System.Windows.Forms.PictureBox
    Friend WithEvents VScrollBar1 As System.Windows.Forms.VScrollBar
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Picture11 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture12 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture13 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture14 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture16 As System.Windows.Forms.PictureBox
    Friend WithEvents Picture17 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
End Class
