<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PZG_Tarcza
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PZG_Tarcza))
        Me.Picture1 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Text1 = New System.Windows.Forms.TextBox()
        Me.Text2 = New System.Windows.Forms.TextBox()
        Me.Text4 = New System.Windows.Forms.TextBox()
        Me.Label1_0 = New System.Windows.Forms.Label()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.frmFalda = New System.Windows.Forms.GroupBox()
        Me.optFalda_1 = New System.Windows.Forms.RadioButton()
        Me.optFalda_0 = New System.Windows.Forms.RadioButton()
        Me.lblMinSztyw = New System.Windows.Forms.Label()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.cmdOblicz = New System.Windows.Forms.Button()
        Me.cmdDopisz = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.lblWynik = New System.Windows.Forms.Label()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.frmFalda.SuspendLayout()
        Me.SuspendLayout()
        '
        'Picture1
        '
        Me.Picture1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Location = New System.Drawing.Point(27, 22)
        Me.Picture1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1.Name = "Picture1"
        Me.Picture1.Size = New System.Drawing.Size(243, 234)
        Me.Picture1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1.TabIndex = 0
        Me.Picture1.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(344, 23)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 20)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Grubość blachy"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(344, 44)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(83, 20)
        Me.Label20.TabIndex = 1
        Me.Label20.Text = "poszycia"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(344, 83)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Wysokość fałdy"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(344, 105)
        Me.Label30.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 20)
        Me.Label30.TabIndex = 1
        Me.Label30.Text = "poszycia"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(340, 150)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(153, 20)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "Szerokość dachu"
        '
        'Text1
        '
        Me.Text1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text1.Location = New System.Drawing.Point(527, 29)
        Me.Text1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1.Name = "Text1"
        Me.Text1.Size = New System.Drawing.Size(105, 26)
        Me.Text1.TabIndex = 2
        '
        'Text2
        '
        Me.Text2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2.Location = New System.Drawing.Point(527, 89)
        Me.Text2.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2.Name = "Text2"
        Me.Text2.Size = New System.Drawing.Size(105, 26)
        Me.Text2.TabIndex = 2
        '
        'Text4
        '
        Me.Text4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4.ForeColor = System.Drawing.Color.Blue
        Me.Text4.Location = New System.Drawing.Point(523, 156)
        Me.Text4.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4.Name = "Text4"
        Me.Text4.Size = New System.Drawing.Size(105, 26)
        Me.Text4.TabIndex = 2
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_0.Location = New System.Drawing.Point(642, 33)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(39, 20)
        Me.Label1_0.TabIndex = 1
        Me.Label1_0.Text = "mm"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_1.Location = New System.Drawing.Point(642, 90)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(39, 20)
        Me.Label1_1.TabIndex = 1
        Me.Label1_1.Text = "mm"
        '
        'Label1_2
        '
        Me.Label1_2.AutoSize = True
        Me.Label1_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1_2.Location = New System.Drawing.Point(638, 160)
        Me.Label1_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(39, 20)
        Me.Label1_2.TabIndex = 1
        Me.Label1_2.Text = "mm"
        '
        'frmFalda
        '
        Me.frmFalda.Controls.Add(Me.optFalda_1)
        Me.frmFalda.Controls.Add(Me.optFalda_0)
        Me.frmFalda.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.frmFalda.Location = New System.Drawing.Point(350, 208)
        Me.frmFalda.Margin = New System.Windows.Forms.Padding(4)
        Me.frmFalda.Name = "frmFalda"
        Me.frmFalda.Padding = New System.Windows.Forms.Padding(4)
        Me.frmFalda.Size = New System.Drawing.Size(331, 105)
        Me.frmFalda.TabIndex = 3
        Me.frmFalda.TabStop = False
        Me.frmFalda.Text = "Łączniki"
        '
        'optFalda_1
        '
        Me.optFalda_1.AutoSize = True
        Me.optFalda_1.Location = New System.Drawing.Point(39, 66)
        Me.optFalda_1.Margin = New System.Windows.Forms.Padding(4)
        Me.optFalda_1.Name = "optFalda_1"
        Me.optFalda_1.Size = New System.Drawing.Size(194, 24)
        Me.optFalda_1.TabIndex = 0
        Me.optFalda_1.TabStop = True
        Me.optFalda_1.Text = "w co drugiej fałdzie"
        Me.optFalda_1.UseVisualStyleBackColor = True
        '
        'optFalda_0
        '
        Me.optFalda_0.AutoSize = True
        Me.optFalda_0.Location = New System.Drawing.Point(39, 34)
        Me.optFalda_0.Margin = New System.Windows.Forms.Padding(4)
        Me.optFalda_0.Name = "optFalda_0"
        Me.optFalda_0.Size = New System.Drawing.Size(165, 24)
        Me.optFalda_0.TabIndex = 0
        Me.optFalda_0.TabStop = True
        Me.optFalda_0.Text = "w każdej fałdzie"
        Me.optFalda_0.UseVisualStyleBackColor = True
        '
        'lblMinSztyw
        '
        Me.lblMinSztyw.AutoSize = True
        Me.lblMinSztyw.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblMinSztyw.Location = New System.Drawing.Point(27, 326)
        Me.lblMinSztyw.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblMinSztyw.Name = "lblMinSztyw"
        Me.lblMinSztyw.Size = New System.Drawing.Size(100, 20)
        Me.lblMinSztyw.TabIndex = 1
        Me.lblMinSztyw.Text = "Wymagana"
        '
        'cmdExit
        '
        Me.cmdExit.BackColor = System.Drawing.Color.Silver
        Me.cmdExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdExit.Image = CType(resources.GetObject("cmdExit.Image"), System.Drawing.Image)
        Me.cmdExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdExit.Location = New System.Drawing.Point(27, 400)
        Me.cmdExit.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(140, 42)
        Me.cmdExit.TabIndex = 4
        Me.cmdExit.Text = "Wróć"
        Me.cmdExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdExit.UseVisualStyleBackColor = False
        '
        'cmdOblicz
        '
        Me.cmdOblicz.BackColor = System.Drawing.Color.Silver
        Me.cmdOblicz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOblicz.Location = New System.Drawing.Point(258, 399)
        Me.cmdOblicz.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdOblicz.Name = "cmdOblicz"
        Me.cmdOblicz.Size = New System.Drawing.Size(125, 42)
        Me.cmdOblicz.TabIndex = 4
        Me.cmdOblicz.Text = "Oblicz"
        Me.cmdOblicz.UseVisualStyleBackColor = False
        '
        'cmdDopisz
        '
        Me.cmdDopisz.BackColor = System.Drawing.Color.Silver
        Me.cmdDopisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdDopisz.Image = CType(resources.GetObject("cmdDopisz.Image"), System.Drawing.Image)
        Me.cmdDopisz.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDopisz.Location = New System.Drawing.Point(450, 400)
        Me.cmdDopisz.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdDopisz.Name = "cmdDopisz"
        Me.cmdDopisz.Size = New System.Drawing.Size(247, 42)
        Me.cmdDopisz.TabIndex = 4
        Me.cmdDopisz.Text = "Dopisz do wyników"
        Me.cmdDopisz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDopisz.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label50.Location = New System.Drawing.Point(344, 171)
        Me.Label50.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(83, 20)
        Me.Label50.TabIndex = 1
        Me.Label50.Text = "poszycia"
        '
        'lblWynik
        '
        Me.lblWynik.AutoSize = True
        Me.lblWynik.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.lblWynik.ForeColor = System.Drawing.Color.Blue
        Me.lblWynik.Location = New System.Drawing.Point(27, 363)
        Me.lblWynik.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblWynik.Name = "lblWynik"
        Me.lblWynik.Size = New System.Drawing.Size(100, 20)
        Me.lblWynik.TabIndex = 1
        Me.lblWynik.Text = "Wymagana"
        '
        'PZG_Tarcza
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(120.0!, 120.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(721, 500)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdDopisz)
        Me.Controls.Add(Me.cmdOblicz)
        Me.Controls.Add(Me.cmdExit)
        Me.Controls.Add(Me.frmFalda)
        Me.Controls.Add(Me.Text4)
        Me.Controls.Add(Me.Text2)
        Me.Controls.Add(Me.Text1)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label1_2)
        Me.Controls.Add(Me.Label1_1)
        Me.Controls.Add(Me.Label1_0)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lblWynik)
        Me.Controls.Add(Me.lblMinSztyw)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Picture1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "PZG_Tarcza"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "PZG_Tarcza"
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.frmFalda.ResumeLayout(False)
        Me.frmFalda.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Picture1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Text1 As System.Windows.Forms.TextBox
    Friend WithEvents Text2 As System.Windows.Forms.TextBox
    Friend WithEvents Text4 As System.Windows.Forms.TextBox
    Friend WithEvents Label1_0 As System.Windows.Forms.Label
    Friend WithEvents Label1_1 As System.Windows.Forms.Label
    Friend WithEvents Label1_2 As System.Windows.Forms.Label
    Friend WithEvents frmFalda As System.Windows.Forms.GroupBox
    Friend WithEvents optFalda_1 As System.Windows.Forms.RadioButton
    Friend WithEvents optFalda_0 As System.Windows.Forms.RadioButton
    Friend WithEvents lblMinSztyw As System.Windows.Forms.Label
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents cmdOblicz As System.Windows.Forms.Button
    Friend WithEvents cmdDopisz As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents lblWynik As System.Windows.Forms.Label
End Class
