Partial Class PZG_Dane
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PZG_Dane))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.SSTab1 = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Text4_0 = New System.Windows.Forms.TextBox
        Me.Picture8_1 = New System.Windows.Forms.Label
        Me.Text3_0 = New System.Windows.Forms.TextBox
        Me.Picture8_0 = New System.Windows.Forms.Label
        Me.frmJezyk = New System.Windows.Forms.GroupBox
        Me.Picture2_2 = New System.Windows.Forms.PictureBox
        Me.Picture2_1 = New System.Windows.Forms.PictureBox
        Me.Picture2_0 = New System.Windows.Forms.PictureBox
        Me.SSTab2 = New System.Windows.Forms.TabPage
        Me.frmStal = New System.Windows.Forms.GroupBox
        Me.Option1_4 = New System.Windows.Forms.RadioButton
        Me.Option1_3 = New System.Windows.Forms.RadioButton
        Me.Option1_2 = New System.Windows.Forms.RadioButton
        Me.Option1_1 = New System.Windows.Forms.RadioButton
        Me.Option1_0 = New System.Windows.Forms.RadioButton
        Me.SSTab3 = New System.Windows.Forms.TabPage
        Me.frmPos_Skr = New System.Windows.Forms.GroupBox
        Me.Option2_1 = New System.Windows.Forms.RadioButton
        Me.Option2_0 = New System.Windows.Forms.RadioButton
        Me.Picture1_4 = New System.Windows.Forms.PictureBox
        Me.Picture1_5 = New System.Windows.Forms.PictureBox
        Me.Picture1_2 = New System.Windows.Forms.PictureBox
        Me.Picture1_6 = New System.Windows.Forms.PictureBox
        Me.Picture1_7 = New System.Windows.Forms.PictureBox
        Me.Picture1_1 = New System.Windows.Forms.PictureBox
        Me.Picture1_0 = New System.Windows.Forms.PictureBox
        Me.Picture1_3 = New System.Windows.Forms.PictureBox
        Me.SSTab4 = New System.Windows.Forms.TabPage
        Me.Label4_2 = New System.Windows.Forms.Label
        Me.Label4_1 = New System.Windows.Forms.Label
        Me.Label2_11 = New System.Windows.Forms.Label
        Me.Picture9_1_2 = New System.Windows.Forms.PictureBox
        Me.Picture9_1_5 = New System.Windows.Forms.PictureBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Picture9_1_7 = New System.Windows.Forms.PictureBox
        Me.Label2_10 = New System.Windows.Forms.Label
        Me.Picture9_1_6 = New System.Windows.Forms.PictureBox
        Me.Picture9_1_1 = New System.Windows.Forms.PictureBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label4_6 = New System.Windows.Forms.Label
        Me.Label4_5 = New System.Windows.Forms.Label
        Me.Label4_4 = New System.Windows.Forms.Label
        Me.Label4_3 = New System.Windows.Forms.Label
        Me.Label4_0 = New System.Windows.Forms.Label
        Me.Text3_5 = New System.Windows.Forms.TextBox
        Me.Label3_14 = New System.Windows.Forms.Label
        Me.Text3_4 = New System.Windows.Forms.TextBox
        Me.Label3_13 = New System.Windows.Forms.Label
        Me.Text3_3 = New System.Windows.Forms.TextBox
        Me.Label3_12 = New System.Windows.Forms.Label
        Me.Label2_6 = New System.Windows.Forms.Label
        Me.Text3_2 = New System.Windows.Forms.TextBox
        Me.Label2_5 = New System.Windows.Forms.Label
        Me.Label3_11 = New System.Windows.Forms.Label
        Me.Label2_7 = New System.Windows.Forms.Label
        Me.Text4_3 = New System.Windows.Forms.TextBox
        Me.Text4_2 = New System.Windows.Forms.TextBox
        Me.Text2_5 = New System.Windows.Forms.TextBox
        Me.Text14 = New System.Windows.Forms.TextBox
        Me.Text3_6 = New System.Windows.Forms.TextBox
        Me.Text4_7 = New System.Windows.Forms.TextBox
        Me.Text4_6 = New System.Windows.Forms.TextBox
        Me.Text4_5 = New System.Windows.Forms.TextBox
        Me.Text4_4 = New System.Windows.Forms.TextBox
        Me.Label3_8 = New System.Windows.Forms.Label
        Me.Label3_9 = New System.Windows.Forms.Label
        Me.Text4_1 = New System.Windows.Forms.TextBox
        Me.Label3_7 = New System.Windows.Forms.Label
        Me.Label3_21 = New System.Windows.Forms.Label
        Me.Label3_17 = New System.Windows.Forms.Label
        Me.Label3_20 = New System.Windows.Forms.Label
        Me.Text3_1 = New System.Windows.Forms.TextBox
        Me.Label3_19 = New System.Windows.Forms.Label
        Me.Label3_16 = New System.Windows.Forms.Label
        Me.Label3_18 = New System.Windows.Forms.Label
        Me.Label2_8 = New System.Windows.Forms.Label
        Me.Label3_15 = New System.Windows.Forms.Label
        Me.Label3_10 = New System.Windows.Forms.Label
        Me.Label2_9 = New System.Windows.Forms.Label
        Me.Picture9_1_0 = New System.Windows.Forms.PictureBox
        Me.Picture9_1_4 = New System.Windows.Forms.PictureBox
        Me.Picture9_1_3 = New System.Windows.Forms.PictureBox
        Me.SSTab5 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Picture5_90 = New System.Windows.Forms.PictureBox
        Me.optUklad_10 = New System.Windows.Forms.RadioButton
        Me.optUklad_8 = New System.Windows.Forms.RadioButton
        Me.optUklad_7 = New System.Windows.Forms.RadioButton
        Me.optUklad_4 = New System.Windows.Forms.RadioButton
        Me.Picture5_40 = New System.Windows.Forms.PictureBox
        Me.optUklad_6 = New System.Windows.Forms.RadioButton
        Me.Picture5_30 = New System.Windows.Forms.PictureBox
        Me.optUklad_3 = New System.Windows.Forms.RadioButton
        Me.optUklad_5 = New System.Windows.Forms.RadioButton
        Me.optUklad_2 = New System.Windows.Forms.RadioButton
        Me.optUklad_9 = New System.Windows.Forms.RadioButton
        Me.optUklad_1 = New System.Windows.Forms.RadioButton
        Me.optUklad_0 = New System.Windows.Forms.RadioButton
        Me.Picture5_7 = New System.Windows.Forms.PictureBox
        Me.Picture5_4 = New System.Windows.Forms.PictureBox
        Me.Picture5_6 = New System.Windows.Forms.PictureBox
        Me.Picture5_8 = New System.Windows.Forms.PictureBox
        Me.Picture5_3 = New System.Windows.Forms.PictureBox
        Me.Picture5_5 = New System.Windows.Forms.PictureBox
        Me.Picture5_20 = New System.Windows.Forms.PictureBox
        Me.Picture5_2 = New System.Windows.Forms.PictureBox
        Me.Picture5_9 = New System.Windows.Forms.PictureBox
        Me.Picture5_10 = New System.Windows.Forms.PictureBox
        Me.Picture5_1 = New System.Windows.Forms.PictureBox
        Me.Picture5_00 = New System.Windows.Forms.PictureBox
        Me.Picture5_0 = New System.Windows.Forms.PictureBox
        Me.SSTab6 = New System.Windows.Forms.TabPage
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1_1 = New System.Windows.Forms.Label
        Me.Label1_0 = New System.Windows.Forms.Label
        Me.Picture30 = New System.Windows.Forms.PictureBox
        Me.Picture3 = New System.Windows.Forms.PictureBox
        Me.Text1_1 = New System.Windows.Forms.TextBox
        Me.Text1_0 = New System.Windows.Forms.TextBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Text2_2 = New System.Windows.Forms.TextBox
        Me.Text2_4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Text2_3 = New System.Windows.Forms.TextBox
        Me.Text2_0 = New System.Windows.Forms.TextBox
        Me.Text2_1 = New System.Windows.Forms.TextBox
        Me.Label3_5 = New System.Windows.Forms.Label
        Me.Label3_1 = New System.Windows.Forms.Label
        Me.Label3_3 = New System.Windows.Forms.Label
        Me.Label2_2 = New System.Windows.Forms.Label
        Me.Label3_0 = New System.Windows.Forms.Label
        Me.Label3_4 = New System.Windows.Forms.Label
        Me.Label2_3 = New System.Windows.Forms.Label
        Me.Label2_1 = New System.Windows.Forms.Label
        Me.Label2_0 = New System.Windows.Forms.Label
        Me.Label3_6 = New System.Windows.Forms.Label
        Me.Label2_4 = New System.Windows.Forms.Label
        Me.Picture4_1 = New System.Windows.Forms.PictureBox
        Me.Picture4_2 = New System.Windows.Forms.PictureBox
        Me.Picture4_0 = New System.Windows.Forms.PictureBox
        Me.cmdOblicz = New System.Windows.Forms.Button
        Me.cmdKoniec = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.SSTab1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.frmJezyk.SuspendLayout()
        CType(Me.Picture2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture2_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab2.SuspendLayout()
        Me.frmStal.SuspendLayout()
        Me.SSTab3.SuspendLayout()
        Me.frmPos_Skr.SuspendLayout()
        CType(Me.Picture1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab4.SuspendLayout()
        CType(Me.Picture9_1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture9_1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Picture5_90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_00, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture5_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SSTab6.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.Picture30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        CType(Me.Picture4_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture4_0, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.Buttons
        Me.TabControl1.Controls.Add(Me.SSTab1)
        Me.TabControl1.Controls.Add(Me.SSTab2)
        Me.TabControl1.Controls.Add(Me.SSTab3)
        Me.TabControl1.Controls.Add(Me.SSTab4)
        Me.TabControl1.Controls.Add(Me.SSTab5)
        Me.TabControl1.Controls.Add(Me.SSTab6)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.ItemSize = New System.Drawing.Size(120, 30)
        Me.TabControl1.Location = New System.Drawing.Point(2, 6)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Multiline = True
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(917, 673)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 0
        '
        'SSTab1
        '
        Me.SSTab1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab1.Controls.Add(Me.Panel1)
        Me.SSTab1.Controls.Add(Me.Text4_0)
        Me.SSTab1.Controls.Add(Me.Picture8_1)
        Me.SSTab1.Controls.Add(Me.Text3_0)
        Me.SSTab1.Controls.Add(Me.Picture8_0)
        Me.SSTab1.Controls.Add(Me.frmJezyk)
        Me.SSTab1.Location = New System.Drawing.Point(4, 34)
        Me.SSTab1.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab1.Name = "SSTab1"
        Me.SSTab1.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab1.Size = New System.Drawing.Size(919, 635)
        Me.SSTab1.TabIndex = 0
        Me.SSTab1.Text = "Konfiguracja"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(89, 37)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(685, 125)
        Me.Panel1.TabIndex = 5
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(31, 85)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 24)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Label4"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 23.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(335, 63)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(123, 45)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Label1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Narrow", 23.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(39, 20)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 45)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        '
        'Text4_0
        '
        Me.Text4_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_0.Location = New System.Drawing.Point(92, 458)
        Me.Text4_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_0.Name = "Text4_0"
        Me.Text4_0.Size = New System.Drawing.Size(685, 26)
        Me.Text4_0.TabIndex = 4
        '
        'Picture8_1
        '
        Me.Picture8_1.AutoSize = True
        Me.Picture8_1.Location = New System.Drawing.Point(112, 412)
        Me.Picture8_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Picture8_1.Name = "Picture8_1"
        Me.Picture8_1.Size = New System.Drawing.Size(58, 20)
        Me.Picture8_1.TabIndex = 2
        Me.Picture8_1.Text = "Opis2"
        '
        'Text3_0
        '
        Me.Text3_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_0.Location = New System.Drawing.Point(92, 353)
        Me.Text3_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_0.Name = "Text3_0"
        Me.Text3_0.Size = New System.Drawing.Size(685, 26)
        Me.Text3_0.TabIndex = 3
        '
        'Picture8_0
        '
        Me.Picture8_0.AutoSize = True
        Me.Picture8_0.Location = New System.Drawing.Point(112, 311)
        Me.Picture8_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Picture8_0.Name = "Picture8_0"
        Me.Picture8_0.Size = New System.Drawing.Size(58, 20)
        Me.Picture8_0.TabIndex = 2
        Me.Picture8_0.Text = "Opis1"
        '
        'frmJezyk
        '
        Me.frmJezyk.Controls.Add(Me.Picture2_2)
        Me.frmJezyk.Controls.Add(Me.Picture2_1)
        Me.frmJezyk.Controls.Add(Me.Picture2_0)
        Me.frmJezyk.Location = New System.Drawing.Point(92, 181)
        Me.frmJezyk.Margin = New System.Windows.Forms.Padding(4)
        Me.frmJezyk.Name = "frmJezyk"
        Me.frmJezyk.Padding = New System.Windows.Forms.Padding(4)
        Me.frmJezyk.Size = New System.Drawing.Size(687, 111)
        Me.frmJezyk.TabIndex = 1
        Me.frmJezyk.TabStop = False
        '
        'Picture2_2
        '
        Me.Picture2_2.Image = CType(resources.GetObject("Picture2_2.Image"), System.Drawing.Image)
        Me.Picture2_2.Location = New System.Drawing.Point(580, 33)
        Me.Picture2_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture2_2.Name = "Picture2_2"
        Me.Picture2_2.Size = New System.Drawing.Size(56, 39)
        Me.Picture2_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture2_2.TabIndex = 0
        Me.Picture2_2.TabStop = False
        '
        'Picture2_1
        '
        Me.Picture2_1.Image = CType(resources.GetObject("Picture2_1.Image"), System.Drawing.Image)
        Me.Picture2_1.Location = New System.Drawing.Point(311, 33)
        Me.Picture2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture2_1.Name = "Picture2_1"
        Me.Picture2_1.Size = New System.Drawing.Size(56, 39)
        Me.Picture2_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture2_1.TabIndex = 0
        Me.Picture2_1.TabStop = False
        '
        'Picture2_0
        '
        Me.Picture2_0.Image = CType(resources.GetObject("Picture2_0.Image"), System.Drawing.Image)
        Me.Picture2_0.Location = New System.Drawing.Point(35, 33)
        Me.Picture2_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture2_0.Name = "Picture2_0"
        Me.Picture2_0.Size = New System.Drawing.Size(56, 39)
        Me.Picture2_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture2_0.TabIndex = 0
        Me.Picture2_0.TabStop = False
        '
        'SSTab2
        '
        Me.SSTab2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab2.Controls.Add(Me.frmStal)
        Me.SSTab2.Location = New System.Drawing.Point(4, 34)
        Me.SSTab2.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab2.Name = "SSTab2"
        Me.SSTab2.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab2.Size = New System.Drawing.Size(919, 635)
        Me.SSTab2.TabIndex = 1
        Me.SSTab2.Text = "    Stal   "
        '
        'frmStal
        '
        Me.frmStal.Controls.Add(Me.Option1_4)
        Me.frmStal.Controls.Add(Me.Option1_3)
        Me.frmStal.Controls.Add(Me.Option1_2)
        Me.frmStal.Controls.Add(Me.Option1_1)
        Me.frmStal.Controls.Add(Me.Option1_0)
        Me.frmStal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.frmStal.Location = New System.Drawing.Point(297, 49)
        Me.frmStal.Margin = New System.Windows.Forms.Padding(4)
        Me.frmStal.Name = "frmStal"
        Me.frmStal.Padding = New System.Windows.Forms.Padding(4)
        Me.frmStal.Size = New System.Drawing.Size(297, 391)
        Me.frmStal.TabIndex = 3
        Me.frmStal.TabStop = False
        Me.frmStal.Text = "Wybierz stal"
        '
        'Option1_4
        '
        Me.Option1_4.AutoSize = True
        Me.Option1_4.Location = New System.Drawing.Point(40, 330)
        Me.Option1_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Option1_4.Name = "Option1_4"
        Me.Option1_4.Size = New System.Drawing.Size(80, 29)
        Me.Option1_4.TabIndex = 0
        Me.Option1_4.TabStop = True
        Me.Option1_4.Tag = "4"
        Me.Option1_4.Text = "S390"
        Me.Option1_4.UseVisualStyleBackColor = True
        '
        'Option1_3
        '
        Me.Option1_3.AutoSize = True
        Me.Option1_3.Location = New System.Drawing.Point(40, 258)
        Me.Option1_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Option1_3.Name = "Option1_3"
        Me.Option1_3.Size = New System.Drawing.Size(80, 29)
        Me.Option1_3.TabIndex = 0
        Me.Option1_3.TabStop = True
        Me.Option1_3.Tag = "3"
        Me.Option1_3.Text = "S350"
        Me.Option1_3.UseVisualStyleBackColor = True
        '
        'Option1_2
        '
        Me.Option1_2.AutoSize = True
        Me.Option1_2.Location = New System.Drawing.Point(40, 191)
        Me.Option1_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Option1_2.Name = "Option1_2"
        Me.Option1_2.Size = New System.Drawing.Size(80, 29)
        Me.Option1_2.TabIndex = 0
        Me.Option1_2.TabStop = True
        Me.Option1_2.Tag = "2"
        Me.Option1_2.Text = "S320"
        Me.Option1_2.UseVisualStyleBackColor = True
        '
        'Option1_1
        '
        Me.Option1_1.AutoSize = True
        Me.Option1_1.Location = New System.Drawing.Point(40, 123)
        Me.Option1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Option1_1.Name = "Option1_1"
        Me.Option1_1.Size = New System.Drawing.Size(80, 29)
        Me.Option1_1.TabIndex = 0
        Me.Option1_1.TabStop = True
        Me.Option1_1.Tag = "1"
        Me.Option1_1.Text = "S280"
        Me.Option1_1.UseVisualStyleBackColor = True
        '
        'Option1_0
        '
        Me.Option1_0.AutoSize = True
        Me.Option1_0.Location = New System.Drawing.Point(40, 55)
        Me.Option1_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Option1_0.Name = "Option1_0"
        Me.Option1_0.Size = New System.Drawing.Size(80, 29)
        Me.Option1_0.TabIndex = 0
        Me.Option1_0.TabStop = True
        Me.Option1_0.Tag = "0"
        Me.Option1_0.Text = "S250"
        Me.Option1_0.UseVisualStyleBackColor = True
        '
        'SSTab3
        '
        Me.SSTab3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab3.Controls.Add(Me.frmPos_Skr)
        Me.SSTab3.Controls.Add(Me.Picture1_4)
        Me.SSTab3.Controls.Add(Me.Picture1_5)
        Me.SSTab3.Controls.Add(Me.Picture1_2)
        Me.SSTab3.Controls.Add(Me.Picture1_6)
        Me.SSTab3.Controls.Add(Me.Picture1_7)
        Me.SSTab3.Controls.Add(Me.Picture1_1)
        Me.SSTab3.Controls.Add(Me.Picture1_0)
        Me.SSTab3.Controls.Add(Me.Picture1_3)
        Me.SSTab3.Location = New System.Drawing.Point(4, 34)
        Me.SSTab3.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab3.Name = "SSTab3"
        Me.SSTab3.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab3.Size = New System.Drawing.Size(919, 635)
        Me.SSTab3.TabIndex = 2
        Me.SSTab3.Text = "  Profil  "
        '
        'frmPos_Skr
        '
        Me.frmPos_Skr.Controls.Add(Me.Option2_1)
        Me.frmPos_Skr.Controls.Add(Me.Option2_0)
        Me.frmPos_Skr.Location = New System.Drawing.Point(92, 492)
        Me.frmPos_Skr.Margin = New System.Windows.Forms.Padding(4)
        Me.frmPos_Skr.Name = "frmPos_Skr"
        Me.frmPos_Skr.Padding = New System.Windows.Forms.Padding(4)
        Me.frmPos_Skr.Size = New System.Drawing.Size(649, 90)
        Me.frmPos_Skr.TabIndex = 1
        Me.frmPos_Skr.TabStop = False
        '
        'Option2_1
        '
        Me.Option2_1.AutoSize = True
        Me.Option2_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option2_1.Location = New System.Drawing.Point(365, 36)
        Me.Option2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Option2_1.Name = "Option2_1"
        Me.Option2_1.Size = New System.Drawing.Size(182, 29)
        Me.Option2_1.TabIndex = 4
        Me.Option2_1.TabStop = True
        Me.Option2_1.Text = "Płatew pośrednia"
        Me.Option2_1.UseVisualStyleBackColor = True
        '
        'Option2_0
        '
        Me.Option2_0.AutoSize = True
        Me.Option2_0.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Option2_0.Location = New System.Drawing.Point(45, 36)
        Me.Option2_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Option2_0.Name = "Option2_0"
        Me.Option2_0.Size = New System.Drawing.Size(159, 29)
        Me.Option2_0.TabIndex = 3
        Me.Option2_0.TabStop = True
        Me.Option2_0.Text = "Płatew skrajna"
        Me.Option2_0.UseVisualStyleBackColor = True
        '
        'Picture1_4
        '
        Me.Picture1_4.Image = CType(resources.GetObject("Picture1_4.Image"), System.Drawing.Image)
        Me.Picture1_4.Location = New System.Drawing.Point(348, 49)
        Me.Picture1_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_4.Name = "Picture1_4"
        Me.Picture1_4.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_4.TabIndex = 0
        Me.Picture1_4.TabStop = False
        Me.Picture1_4.Tag = "4"
        '
        'Picture1_5
        '
        Me.Picture1_5.Image = CType(resources.GetObject("Picture1_5.Image"), System.Drawing.Image)
        Me.Picture1_5.Location = New System.Drawing.Point(601, 336)
        Me.Picture1_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_5.Name = "Picture1_5"
        Me.Picture1_5.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_5.TabIndex = 0
        Me.Picture1_5.TabStop = False
        Me.Picture1_5.Tag = "5"
        '
        'Picture1_2
        '
        Me.Picture1_2.Image = CType(resources.GetObject("Picture1_2.Image"), System.Drawing.Image)
        Me.Picture1_2.Location = New System.Drawing.Point(601, 191)
        Me.Picture1_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_2.Name = "Picture1_2"
        Me.Picture1_2.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_2.TabIndex = 0
        Me.Picture1_2.TabStop = False
        Me.Picture1_2.Tag = "2"
        '
        'Picture1_6
        '
        Me.Picture1_6.Image = CType(resources.GetObject("Picture1_6.Image"), System.Drawing.Image)
        Me.Picture1_6.Location = New System.Drawing.Point(89, 336)
        Me.Picture1_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_6.Name = "Picture1_6"
        Me.Picture1_6.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_6.TabIndex = 0
        Me.Picture1_6.TabStop = False
        Me.Picture1_6.Tag = "6"
        '
        'Picture1_7
        '
        Me.Picture1_7.Image = CType(resources.GetObject("Picture1_7.Image"), System.Drawing.Image)
        Me.Picture1_7.Location = New System.Drawing.Point(348, 336)
        Me.Picture1_7.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_7.Name = "Picture1_7"
        Me.Picture1_7.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_7.TabIndex = 0
        Me.Picture1_7.TabStop = False
        Me.Picture1_7.Tag = "7"
        '
        'Picture1_1
        '
        Me.Picture1_1.Image = CType(resources.GetObject("Picture1_1.Image"), System.Drawing.Image)
        Me.Picture1_1.Location = New System.Drawing.Point(348, 191)
        Me.Picture1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_1.Name = "Picture1_1"
        Me.Picture1_1.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_1.TabIndex = 0
        Me.Picture1_1.TabStop = False
        Me.Picture1_1.Tag = "1"
        '
        'Picture1_0
        '
        Me.Picture1_0.Image = CType(resources.GetObject("Picture1_0.Image"), System.Drawing.Image)
        Me.Picture1_0.Location = New System.Drawing.Point(89, 191)
        Me.Picture1_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_0.Name = "Picture1_0"
        Me.Picture1_0.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_0.TabIndex = 0
        Me.Picture1_0.TabStop = False
        Me.Picture1_0.Tag = "0"
        '
        'Picture1_3
        '
        Me.Picture1_3.Image = CType(resources.GetObject("Picture1_3.Image"), System.Drawing.Image)
        Me.Picture1_3.Location = New System.Drawing.Point(89, 49)
        Me.Picture1_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture1_3.Name = "Picture1_3"
        Me.Picture1_3.Size = New System.Drawing.Size(72, 74)
        Me.Picture1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture1_3.TabIndex = 0
        Me.Picture1_3.TabStop = False
        Me.Picture1_3.Tag = "3"
        '
        'SSTab4
        '
        Me.SSTab4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab4.Controls.Add(Me.Label4_2)
        Me.SSTab4.Controls.Add(Me.Label4_1)
        Me.SSTab4.Controls.Add(Me.Label2_11)
        Me.SSTab4.Controls.Add(Me.Picture9_1_2)
        Me.SSTab4.Controls.Add(Me.Picture9_1_5)
        Me.SSTab4.Controls.Add(Me.Label18)
        Me.SSTab4.Controls.Add(Me.Picture9_1_7)
        Me.SSTab4.Controls.Add(Me.Label2_10)
        Me.SSTab4.Controls.Add(Me.Picture9_1_6)
        Me.SSTab4.Controls.Add(Me.Picture9_1_1)
        Me.SSTab4.Controls.Add(Me.Label19)
        Me.SSTab4.Controls.Add(Me.Label4_6)
        Me.SSTab4.Controls.Add(Me.Label4_5)
        Me.SSTab4.Controls.Add(Me.Label4_4)
        Me.SSTab4.Controls.Add(Me.Label4_3)
        Me.SSTab4.Controls.Add(Me.Label4_0)
        Me.SSTab4.Controls.Add(Me.Text3_5)
        Me.SSTab4.Controls.Add(Me.Label3_14)
        Me.SSTab4.Controls.Add(Me.Text3_4)
        Me.SSTab4.Controls.Add(Me.Label3_13)
        Me.SSTab4.Controls.Add(Me.Text3_3)
        Me.SSTab4.Controls.Add(Me.Label3_12)
        Me.SSTab4.Controls.Add(Me.Label2_6)
        Me.SSTab4.Controls.Add(Me.Text3_2)
        Me.SSTab4.Controls.Add(Me.Label2_5)
        Me.SSTab4.Controls.Add(Me.Label3_11)
        Me.SSTab4.Controls.Add(Me.Label2_7)
        Me.SSTab4.Controls.Add(Me.Text4_3)
        Me.SSTab4.Controls.Add(Me.Text4_2)
        Me.SSTab4.Controls.Add(Me.Text2_5)
        Me.SSTab4.Controls.Add(Me.Text14)
        Me.SSTab4.Controls.Add(Me.Text3_6)
        Me.SSTab4.Controls.Add(Me.Text4_7)
        Me.SSTab4.Controls.Add(Me.Text4_6)
        Me.SSTab4.Controls.Add(Me.Text4_5)
        Me.SSTab4.Controls.Add(Me.Text4_4)
        Me.SSTab4.Controls.Add(Me.Label3_8)
        Me.SSTab4.Controls.Add(Me.Label3_9)
        Me.SSTab4.Controls.Add(Me.Text4_1)
        Me.SSTab4.Controls.Add(Me.Label3_7)
        Me.SSTab4.Controls.Add(Me.Label3_21)
        Me.SSTab4.Controls.Add(Me.Label3_17)
        Me.SSTab4.Controls.Add(Me.Label3_20)
        Me.SSTab4.Controls.Add(Me.Text3_1)
        Me.SSTab4.Controls.Add(Me.Label3_19)
        Me.SSTab4.Controls.Add(Me.Label3_16)
        Me.SSTab4.Controls.Add(Me.Label3_18)
        Me.SSTab4.Controls.Add(Me.Label2_8)
        Me.SSTab4.Controls.Add(Me.Label3_15)
        Me.SSTab4.Controls.Add(Me.Label3_10)
        Me.SSTab4.Controls.Add(Me.Label2_9)
        Me.SSTab4.Controls.Add(Me.Picture9_1_0)
        Me.SSTab4.Controls.Add(Me.Picture9_1_4)
        Me.SSTab4.Controls.Add(Me.Picture9_1_3)
        Me.SSTab4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.SSTab4.Location = New System.Drawing.Point(4, 34)
        Me.SSTab4.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab4.Name = "SSTab4"
        Me.SSTab4.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab4.Size = New System.Drawing.Size(919, 635)
        Me.SSTab4.TabIndex = 3
        Me.SSTab4.Text = "Wymiary przekroju"
        '
        'Label4_2
        '
        Me.Label4_2.AutoSize = True
        Me.Label4_2.Location = New System.Drawing.Point(500, 133)
        Me.Label4_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_2.Name = "Label4_2"
        Me.Label4_2.Size = New System.Drawing.Size(32, 18)
        Me.Label4_2.TabIndex = 3
        Me.Label4_2.Text = "4 ="
        Me.Label4_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_1
        '
        Me.Label4_1.AutoSize = True
        Me.Label4_1.Location = New System.Drawing.Point(499, 90)
        Me.Label4_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_1.Name = "Label4_1"
        Me.Label4_1.Size = New System.Drawing.Size(32, 18)
        Me.Label4_1.TabIndex = 3
        Me.Label4_1.Text = "4 ="
        Me.Label4_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2_11
        '
        Me.Label2_11.AutoSize = True
        Me.Label2_11.Location = New System.Drawing.Point(357, 351)
        Me.Label2_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(151, 18)
        Me.Label2_11.TabIndex = 3
        Me.Label2_11.Text = "Grubość blachy t ="
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Picture9_1_2
        '
        Me.Picture9_1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_2.Image = CType(resources.GetObject("Picture9_1_2.Image"), System.Drawing.Image)
        Me.Picture9_1_2.Location = New System.Drawing.Point(32, 47)
        Me.Picture9_1_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_2.Name = "Picture9_1_2"
        Me.Picture9_1_2.Size = New System.Drawing.Size(160, 227)
        Me.Picture9_1_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_2.TabIndex = 0
        Me.Picture9_1_2.TabStop = False
        Me.Picture9_1_2.Tag = "2"
        '
        'Picture9_1_5
        '
        Me.Picture9_1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_5.Image = CType(resources.GetObject("Picture9_1_5.Image"), System.Drawing.Image)
        Me.Picture9_1_5.Location = New System.Drawing.Point(32, 47)
        Me.Picture9_1_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_5.Name = "Picture9_1_5"
        Me.Picture9_1_5.Size = New System.Drawing.Size(160, 227)
        Me.Picture9_1_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_5.TabIndex = 0
        Me.Picture9_1_5.TabStop = False
        Me.Picture9_1_5.Tag = "5"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(360, 438)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(101, 18)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "Kąt odgięcia"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Picture9_1_7
        '
        Me.Picture9_1_7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_7.Image = CType(resources.GetObject("Picture9_1_7.Image"), System.Drawing.Image)
        Me.Picture9_1_7.Location = New System.Drawing.Point(52, 48)
        Me.Picture9_1_7.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_7.Name = "Picture9_1_7"
        Me.Picture9_1_7.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_7.TabIndex = 0
        Me.Picture9_1_7.TabStop = False
        Me.Picture9_1_7.Tag = "7"
        '
        'Label2_10
        '
        Me.Label2_10.AutoSize = True
        Me.Label2_10.Location = New System.Drawing.Point(415, 308)
        Me.Label2_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(40, 18)
        Me.Label2_10.TabIndex = 3
        Me.Label2_10.Text = " R= "
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Picture9_1_6
        '
        Me.Picture9_1_6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_6.Image = CType(resources.GetObject("Picture9_1_6.Image"), System.Drawing.Image)
        Me.Picture9_1_6.Location = New System.Drawing.Point(32, 48)
        Me.Picture9_1_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_6.Name = "Picture9_1_6"
        Me.Picture9_1_6.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_6.TabIndex = 0
        Me.Picture9_1_6.TabStop = False
        Me.Picture9_1_6.Tag = "6"
        '
        'Picture9_1_1
        '
        Me.Picture9_1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_1.Image = CType(resources.GetObject("Picture9_1_1.Image"), System.Drawing.Image)
        Me.Picture9_1_1.Location = New System.Drawing.Point(52, 48)
        Me.Picture9_1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_1.Name = "Picture9_1_1"
        Me.Picture9_1_1.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_1.TabIndex = 0
        Me.Picture9_1_1.TabStop = False
        Me.Picture9_1_1.Tag = "1"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Symbol", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label19.Location = New System.Drawing.Point(501, 432)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(47, 30)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "a ="
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_6
        '
        Me.Label4_6.AutoSize = True
        Me.Label4_6.Location = New System.Drawing.Point(496, 395)
        Me.Label4_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_6.Name = "Label4_6"
        Me.Label4_6.Size = New System.Drawing.Size(32, 18)
        Me.Label4_6.TabIndex = 3
        Me.Label4_6.Text = "c ="
        Me.Label4_6.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_5
        '
        Me.Label4_5.AutoSize = True
        Me.Label4_5.Location = New System.Drawing.Point(496, 263)
        Me.Label4_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_5.Name = "Label4_5"
        Me.Label4_5.Size = New System.Drawing.Size(36, 18)
        Me.Label4_5.TabIndex = 3
        Me.Label4_5.Text = "G ="
        Me.Label4_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_4
        '
        Me.Label4_4.AutoSize = True
        Me.Label4_4.Location = New System.Drawing.Point(496, 219)
        Me.Label4_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_4.Name = "Label4_4"
        Me.Label4_4.Size = New System.Drawing.Size(33, 18)
        Me.Label4_4.TabIndex = 3
        Me.Label4_4.Text = "F ="
        Me.Label4_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_3
        '
        Me.Label4_3.AutoSize = True
        Me.Label4_3.Location = New System.Drawing.Point(496, 176)
        Me.Label4_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_3.Name = "Label4_3"
        Me.Label4_3.Size = New System.Drawing.Size(34, 18)
        Me.Label4_3.TabIndex = 3
        Me.Label4_3.Text = "E ="
        Me.Label4_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label4_0
        '
        Me.Label4_0.AutoSize = True
        Me.Label4_0.Location = New System.Drawing.Point(496, 48)
        Me.Label4_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4_0.Name = "Label4_0"
        Me.Label4_0.Size = New System.Drawing.Size(40, 18)
        Me.Label4_0.TabIndex = 3
        Me.Label4_0.Text = "H  ="
        Me.Label4_0.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Text3_5
        '
        Me.Text3_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_5.Location = New System.Drawing.Point(172, 505)
        Me.Text3_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_5.Name = "Text3_5"
        Me.Text3_5.Size = New System.Drawing.Size(72, 24)
        Me.Text3_5.TabIndex = 2
        Me.Text3_5.Visible = False
        '
        'Label3_14
        '
        Me.Label3_14.AutoSize = True
        Me.Label3_14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_14.Location = New System.Drawing.Point(253, 508)
        Me.Label3_14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_14.Name = "Label3_14"
        Me.Label3_14.Size = New System.Drawing.Size(34, 18)
        Me.Label3_14.TabIndex = 1
        Me.Label3_14.Text = "mm"
        Me.Label3_14.Visible = False
        '
        'Text3_4
        '
        Me.Text3_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_4.Location = New System.Drawing.Point(172, 459)
        Me.Text3_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_4.Name = "Text3_4"
        Me.Text3_4.Size = New System.Drawing.Size(72, 24)
        Me.Text3_4.TabIndex = 2
        Me.Text3_4.Visible = False
        '
        'Label3_13
        '
        Me.Label3_13.AutoSize = True
        Me.Label3_13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_13.Location = New System.Drawing.Point(253, 463)
        Me.Label3_13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_13.Name = "Label3_13"
        Me.Label3_13.Size = New System.Drawing.Size(34, 18)
        Me.Label3_13.TabIndex = 1
        Me.Label3_13.Text = "mm"
        Me.Label3_13.Visible = False
        '
        'Text3_3
        '
        Me.Text3_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_3.Location = New System.Drawing.Point(172, 415)
        Me.Text3_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_3.Name = "Text3_3"
        Me.Text3_3.Size = New System.Drawing.Size(72, 24)
        Me.Text3_3.TabIndex = 2
        Me.Text3_3.Visible = False
        '
        'Label3_12
        '
        Me.Label3_12.AutoSize = True
        Me.Label3_12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_12.Location = New System.Drawing.Point(253, 418)
        Me.Label3_12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_12.Name = "Label3_12"
        Me.Label3_12.Size = New System.Drawing.Size(34, 18)
        Me.Label3_12.TabIndex = 1
        Me.Label3_12.Text = "mm"
        Me.Label3_12.Visible = False
        '
        'Label2_6
        '
        Me.Label2_6.AutoSize = True
        Me.Label2_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_6.Location = New System.Drawing.Point(63, 507)
        Me.Label2_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(87, 18)
        Me.Label2_6.TabIndex = 1
        Me.Label2_6.Text = "Promień R5"
        Me.Label2_6.Visible = False
        '
        'Text3_2
        '
        Me.Text3_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_2.Location = New System.Drawing.Point(172, 373)
        Me.Text3_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_2.Name = "Text3_2"
        Me.Text3_2.Size = New System.Drawing.Size(72, 24)
        Me.Text3_2.TabIndex = 2
        Me.Text3_2.Visible = False
        '
        'Label2_5
        '
        Me.Label2_5.AutoSize = True
        Me.Label2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_5.Location = New System.Drawing.Point(63, 462)
        Me.Label2_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(87, 18)
        Me.Label2_5.TabIndex = 1
        Me.Label2_5.Text = "Promień R4"
        Me.Label2_5.Visible = False
        '
        'Label3_11
        '
        Me.Label3_11.AutoSize = True
        Me.Label3_11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_11.Location = New System.Drawing.Point(253, 377)
        Me.Label3_11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_11.Name = "Label3_11"
        Me.Label3_11.Size = New System.Drawing.Size(34, 18)
        Me.Label3_11.TabIndex = 1
        Me.Label3_11.Text = "mm"
        Me.Label3_11.Visible = False
        '
        'Label2_7
        '
        Me.Label2_7.AutoSize = True
        Me.Label2_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_7.Location = New System.Drawing.Point(63, 417)
        Me.Label2_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(87, 18)
        Me.Label2_7.TabIndex = 1
        Me.Label2_7.Text = "Promień R3"
        Me.Label2_7.Visible = False
        '
        'Text4_3
        '
        Me.Text4_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_3.Location = New System.Drawing.Point(559, 129)
        Me.Text4_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_3.Name = "Text4_3"
        Me.Text4_3.Size = New System.Drawing.Size(72, 24)
        Me.Text4_3.TabIndex = 5
        '
        'Text4_2
        '
        Me.Text4_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_2.Location = New System.Drawing.Point(559, 86)
        Me.Text4_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_2.Name = "Text4_2"
        Me.Text4_2.Size = New System.Drawing.Size(72, 24)
        Me.Text4_2.TabIndex = 4
        '
        'Text2_5
        '
        Me.Text2_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text2_5.Location = New System.Drawing.Point(559, 347)
        Me.Text2_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_5.Name = "Text2_5"
        Me.Text2_5.Size = New System.Drawing.Size(72, 24)
        Me.Text2_5.TabIndex = 10
        '
        'Text14
        '
        Me.Text14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text14.Location = New System.Drawing.Point(560, 434)
        Me.Text14.Margin = New System.Windows.Forms.Padding(4)
        Me.Text14.Name = "Text14"
        Me.Text14.Size = New System.Drawing.Size(72, 24)
        Me.Text14.TabIndex = 12
        '
        'Text3_6
        '
        Me.Text3_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_6.Location = New System.Drawing.Point(559, 304)
        Me.Text3_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_6.Name = "Text3_6"
        Me.Text3_6.Size = New System.Drawing.Size(72, 24)
        Me.Text3_6.TabIndex = 9
        '
        'Text4_7
        '
        Me.Text4_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_7.Location = New System.Drawing.Point(559, 391)
        Me.Text4_7.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_7.Name = "Text4_7"
        Me.Text4_7.Size = New System.Drawing.Size(72, 24)
        Me.Text4_7.TabIndex = 11
        '
        'Text4_6
        '
        Me.Text4_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_6.Location = New System.Drawing.Point(559, 260)
        Me.Text4_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_6.Name = "Text4_6"
        Me.Text4_6.Size = New System.Drawing.Size(72, 24)
        Me.Text4_6.TabIndex = 8
        '
        'Text4_5
        '
        Me.Text4_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_5.Location = New System.Drawing.Point(559, 215)
        Me.Text4_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_5.Name = "Text4_5"
        Me.Text4_5.Size = New System.Drawing.Size(72, 24)
        Me.Text4_5.TabIndex = 7
        '
        'Text4_4
        '
        Me.Text4_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_4.Location = New System.Drawing.Point(559, 172)
        Me.Text4_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_4.Name = "Text4_4"
        Me.Text4_4.Size = New System.Drawing.Size(72, 24)
        Me.Text4_4.TabIndex = 6
        '
        'Label3_8
        '
        Me.Label3_8.AutoSize = True
        Me.Label3_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_8.Location = New System.Drawing.Point(652, 351)
        Me.Label3_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_8.Name = "Label3_8"
        Me.Label3_8.Size = New System.Drawing.Size(39, 20)
        Me.Label3_8.TabIndex = 1
        Me.Label3_8.Text = "mm"
        '
        'Label3_9
        '
        Me.Label3_9.AutoSize = True
        Me.Label3_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_9.Location = New System.Drawing.Point(637, 426)
        Me.Label3_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_9.Name = "Label3_9"
        Me.Label3_9.Size = New System.Drawing.Size(19, 20)
        Me.Label3_9.TabIndex = 1
        Me.Label3_9.Text = "o"
        '
        'Text4_1
        '
        Me.Text4_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text4_1.Location = New System.Drawing.Point(559, 44)
        Me.Text4_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text4_1.Name = "Text4_1"
        Me.Text4_1.Size = New System.Drawing.Size(72, 24)
        Me.Text4_1.TabIndex = 3
        '
        'Label3_7
        '
        Me.Label3_7.AutoSize = True
        Me.Label3_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_7.Location = New System.Drawing.Point(652, 308)
        Me.Label3_7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_7.Name = "Label3_7"
        Me.Label3_7.Size = New System.Drawing.Size(39, 20)
        Me.Label3_7.TabIndex = 1
        Me.Label3_7.Text = "mm"
        '
        'Label3_21
        '
        Me.Label3_21.AutoSize = True
        Me.Label3_21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_21.Location = New System.Drawing.Point(652, 395)
        Me.Label3_21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_21.Name = "Label3_21"
        Me.Label3_21.Size = New System.Drawing.Size(39, 20)
        Me.Label3_21.TabIndex = 1
        Me.Label3_21.Text = "mm"
        '
        'Label3_17
        '
        Me.Label3_17.AutoSize = True
        Me.Label3_17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_17.Location = New System.Drawing.Point(652, 133)
        Me.Label3_17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_17.Name = "Label3_17"
        Me.Label3_17.Size = New System.Drawing.Size(39, 20)
        Me.Label3_17.TabIndex = 1
        Me.Label3_17.Text = "mm"
        '
        'Label3_20
        '
        Me.Label3_20.AutoSize = True
        Me.Label3_20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_20.Location = New System.Drawing.Point(652, 263)
        Me.Label3_20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_20.Name = "Label3_20"
        Me.Label3_20.Size = New System.Drawing.Size(39, 20)
        Me.Label3_20.TabIndex = 1
        Me.Label3_20.Text = "mm"
        '
        'Text3_1
        '
        Me.Text3_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Text3_1.Location = New System.Drawing.Point(172, 334)
        Me.Text3_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text3_1.Name = "Text3_1"
        Me.Text3_1.Size = New System.Drawing.Size(72, 24)
        Me.Text3_1.TabIndex = 2
        Me.Text3_1.Visible = False
        '
        'Label3_19
        '
        Me.Label3_19.AutoSize = True
        Me.Label3_19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_19.Location = New System.Drawing.Point(652, 219)
        Me.Label3_19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_19.Name = "Label3_19"
        Me.Label3_19.Size = New System.Drawing.Size(39, 20)
        Me.Label3_19.TabIndex = 1
        Me.Label3_19.Text = "mm"
        '
        'Label3_16
        '
        Me.Label3_16.AutoSize = True
        Me.Label3_16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_16.Location = New System.Drawing.Point(652, 90)
        Me.Label3_16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_16.Name = "Label3_16"
        Me.Label3_16.Size = New System.Drawing.Size(39, 20)
        Me.Label3_16.TabIndex = 1
        Me.Label3_16.Text = "mm"
        '
        'Label3_18
        '
        Me.Label3_18.AutoSize = True
        Me.Label3_18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_18.Location = New System.Drawing.Point(652, 176)
        Me.Label3_18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_18.Name = "Label3_18"
        Me.Label3_18.Size = New System.Drawing.Size(39, 20)
        Me.Label3_18.TabIndex = 1
        Me.Label3_18.Text = "mm"
        '
        'Label2_8
        '
        Me.Label2_8.AutoSize = True
        Me.Label2_8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_8.Location = New System.Drawing.Point(63, 375)
        Me.Label2_8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(87, 18)
        Me.Label2_8.TabIndex = 1
        Me.Label2_8.Text = "Promień R2"
        Me.Label2_8.Visible = False
        '
        'Label3_15
        '
        Me.Label3_15.AutoSize = True
        Me.Label3_15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_15.Location = New System.Drawing.Point(652, 48)
        Me.Label3_15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_15.Name = "Label3_15"
        Me.Label3_15.Size = New System.Drawing.Size(39, 20)
        Me.Label3_15.TabIndex = 1
        Me.Label3_15.Text = "mm"
        '
        'Label3_10
        '
        Me.Label3_10.AutoSize = True
        Me.Label3_10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3_10.Location = New System.Drawing.Point(253, 337)
        Me.Label3_10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_10.Name = "Label3_10"
        Me.Label3_10.Size = New System.Drawing.Size(34, 18)
        Me.Label3_10.TabIndex = 1
        Me.Label3_10.Text = "mm"
        Me.Label3_10.Visible = False
        '
        'Label2_9
        '
        Me.Label2_9.AutoSize = True
        Me.Label2_9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2_9.Location = New System.Drawing.Point(63, 336)
        Me.Label2_9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(87, 18)
        Me.Label2_9.TabIndex = 1
        Me.Label2_9.Text = "Promień R1"
        Me.Label2_9.Visible = False
        '
        'Picture9_1_0
        '
        Me.Picture9_1_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_0.Image = CType(resources.GetObject("Picture9_1_0.Image"), System.Drawing.Image)
        Me.Picture9_1_0.Location = New System.Drawing.Point(52, 48)
        Me.Picture9_1_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_0.Name = "Picture9_1_0"
        Me.Picture9_1_0.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_0.TabIndex = 0
        Me.Picture9_1_0.TabStop = False
        Me.Picture9_1_0.Tag = "0"
        '
        'Picture9_1_4
        '
        Me.Picture9_1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_4.Image = CType(resources.GetObject("Picture9_1_4.Image"), System.Drawing.Image)
        Me.Picture9_1_4.Location = New System.Drawing.Point(52, 47)
        Me.Picture9_1_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_4.Name = "Picture9_1_4"
        Me.Picture9_1_4.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_4.TabIndex = 0
        Me.Picture9_1_4.TabStop = False
        Me.Picture9_1_4.Tag = "4"
        '
        'Picture9_1_3
        '
        Me.Picture9_1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture9_1_3.Image = CType(resources.GetObject("Picture9_1_3.Image"), System.Drawing.Image)
        Me.Picture9_1_3.Location = New System.Drawing.Point(52, 48)
        Me.Picture9_1_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture9_1_3.Name = "Picture9_1_3"
        Me.Picture9_1_3.Size = New System.Drawing.Size(145, 205)
        Me.Picture9_1_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture9_1_3.TabIndex = 0
        Me.Picture9_1_3.TabStop = False
        Me.Picture9_1_3.Tag = "3"
        '
        'SSTab5
        '
        Me.SSTab5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab5.Controls.Add(Me.GroupBox1)
        Me.SSTab5.Location = New System.Drawing.Point(4, 34)
        Me.SSTab5.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab5.Name = "SSTab5"
        Me.SSTab5.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab5.Size = New System.Drawing.Size(909, 635)
        Me.SSTab5.TabIndex = 4
        Me.SSTab5.Text = "  Układ  "
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Picture5_90)
        Me.GroupBox1.Controls.Add(Me.optUklad_10)
        Me.GroupBox1.Controls.Add(Me.optUklad_8)
        Me.GroupBox1.Controls.Add(Me.optUklad_7)
        Me.GroupBox1.Controls.Add(Me.optUklad_4)
        Me.GroupBox1.Controls.Add(Me.Picture5_40)
        Me.GroupBox1.Controls.Add(Me.optUklad_6)
        Me.GroupBox1.Controls.Add(Me.Picture5_30)
        Me.GroupBox1.Controls.Add(Me.optUklad_3)
        Me.GroupBox1.Controls.Add(Me.optUklad_5)
        Me.GroupBox1.Controls.Add(Me.optUklad_2)
        Me.GroupBox1.Controls.Add(Me.optUklad_9)
        Me.GroupBox1.Controls.Add(Me.optUklad_1)
        Me.GroupBox1.Controls.Add(Me.optUklad_0)
        Me.GroupBox1.Controls.Add(Me.Picture5_7)
        Me.GroupBox1.Controls.Add(Me.Picture5_4)
        Me.GroupBox1.Controls.Add(Me.Picture5_6)
        Me.GroupBox1.Controls.Add(Me.Picture5_8)
        Me.GroupBox1.Controls.Add(Me.Picture5_3)
        Me.GroupBox1.Controls.Add(Me.Picture5_5)
        Me.GroupBox1.Controls.Add(Me.Picture5_20)
        Me.GroupBox1.Controls.Add(Me.Picture5_2)
        Me.GroupBox1.Controls.Add(Me.Picture5_9)
        Me.GroupBox1.Controls.Add(Me.Picture5_10)
        Me.GroupBox1.Controls.Add(Me.Picture5_1)
        Me.GroupBox1.Controls.Add(Me.Picture5_00)
        Me.GroupBox1.Controls.Add(Me.Picture5_0)
        Me.GroupBox1.Location = New System.Drawing.Point(11, 7)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox1.Size = New System.Drawing.Size(895, 565)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        '
        'Picture5_90
        '
        Me.Picture5_90.Image = CType(resources.GetObject("Picture5_90.Image"), System.Drawing.Image)
        Me.Picture5_90.Location = New System.Drawing.Point(487, 135)
        Me.Picture5_90.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_90.Name = "Picture5_90"
        Me.Picture5_90.Size = New System.Drawing.Size(292, 31)
        Me.Picture5_90.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_90.TabIndex = 3
        Me.Picture5_90.TabStop = False
        Me.Picture5_90.Tag = "10"
        '
        'optUklad_10
        '
        Me.optUklad_10.AutoSize = True
        Me.optUklad_10.Location = New System.Drawing.Point(459, 146)
        Me.optUklad_10.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_10.Name = "optUklad_10"
        Me.optUklad_10.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_10.TabIndex = 2
        Me.optUklad_10.TabStop = True
        Me.optUklad_10.Tag = "10"
        Me.optUklad_10.UseVisualStyleBackColor = True
        '
        'optUklad_8
        '
        Me.optUklad_8.AutoSize = True
        Me.optUklad_8.Location = New System.Drawing.Point(13, 527)
        Me.optUklad_8.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_8.Name = "optUklad_8"
        Me.optUklad_8.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_8.TabIndex = 1
        Me.optUklad_8.TabStop = True
        Me.optUklad_8.Tag = "8"
        Me.optUklad_8.UseVisualStyleBackColor = True
        '
        'optUklad_7
        '
        Me.optUklad_7.AutoSize = True
        Me.optUklad_7.Location = New System.Drawing.Point(13, 469)
        Me.optUklad_7.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_7.Name = "optUklad_7"
        Me.optUklad_7.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_7.TabIndex = 1
        Me.optUklad_7.TabStop = True
        Me.optUklad_7.Tag = "7"
        Me.optUklad_7.UseVisualStyleBackColor = True
        '
        'optUklad_4
        '
        Me.optUklad_4.AutoSize = True
        Me.optUklad_4.Location = New System.Drawing.Point(13, 401)
        Me.optUklad_4.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_4.Name = "optUklad_4"
        Me.optUklad_4.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_4.TabIndex = 1
        Me.optUklad_4.TabStop = True
        Me.optUklad_4.Tag = "4"
        Me.optUklad_4.UseVisualStyleBackColor = True
        '
        'Picture5_40
        '
        Me.Picture5_40.Image = CType(resources.GetObject("Picture5_40.Image"), System.Drawing.Image)
        Me.Picture5_40.Location = New System.Drawing.Point(41, 391)
        Me.Picture5_40.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_40.Name = "Picture5_40"
        Me.Picture5_40.Size = New System.Drawing.Size(467, 31)
        Me.Picture5_40.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_40.TabIndex = 0
        Me.Picture5_40.TabStop = False
        Me.Picture5_40.Tag = "4"
        '
        'optUklad_6
        '
        Me.optUklad_6.AutoSize = True
        Me.optUklad_6.Location = New System.Drawing.Point(13, 331)
        Me.optUklad_6.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_6.Name = "optUklad_6"
        Me.optUklad_6.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_6.TabIndex = 1
        Me.optUklad_6.TabStop = True
        Me.optUklad_6.Tag = "6"
        Me.optUklad_6.UseVisualStyleBackColor = True
        '
        'Picture5_30
        '
        Me.Picture5_30.Image = CType(resources.GetObject("Picture5_30.Image"), System.Drawing.Image)
        Me.Picture5_30.Location = New System.Drawing.Point(41, 258)
        Me.Picture5_30.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_30.Name = "Picture5_30"
        Me.Picture5_30.Size = New System.Drawing.Size(382, 31)
        Me.Picture5_30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_30.TabIndex = 0
        Me.Picture5_30.TabStop = False
        Me.Picture5_30.Tag = "3"
        '
        'optUklad_3
        '
        Me.optUklad_3.AutoSize = True
        Me.optUklad_3.Location = New System.Drawing.Point(13, 270)
        Me.optUklad_3.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_3.Name = "optUklad_3"
        Me.optUklad_3.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_3.TabIndex = 1
        Me.optUklad_3.TabStop = True
        Me.optUklad_3.Tag = "3"
        Me.optUklad_3.UseVisualStyleBackColor = True
        '
        'optUklad_5
        '
        Me.optUklad_5.AutoSize = True
        Me.optUklad_5.Location = New System.Drawing.Point(13, 204)
        Me.optUklad_5.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_5.Name = "optUklad_5"
        Me.optUklad_5.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_5.TabIndex = 1
        Me.optUklad_5.TabStop = True
        Me.optUklad_5.Tag = "5"
        Me.optUklad_5.UseVisualStyleBackColor = True
        '
        'optUklad_2
        '
        Me.optUklad_2.AutoSize = True
        Me.optUklad_2.Location = New System.Drawing.Point(13, 146)
        Me.optUklad_2.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_2.Name = "optUklad_2"
        Me.optUklad_2.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_2.TabIndex = 1
        Me.optUklad_2.TabStop = True
        Me.optUklad_2.Tag = "2"
        Me.optUklad_2.UseVisualStyleBackColor = True
        '
        'optUklad_9
        '
        Me.optUklad_9.AutoSize = True
        Me.optUklad_9.Location = New System.Drawing.Point(460, 89)
        Me.optUklad_9.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_9.Name = "optUklad_9"
        Me.optUklad_9.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_9.TabIndex = 1
        Me.optUklad_9.TabStop = True
        Me.optUklad_9.Tag = "9"
        Me.optUklad_9.UseVisualStyleBackColor = True
        '
        'optUklad_1
        '
        Me.optUklad_1.AutoSize = True
        Me.optUklad_1.Location = New System.Drawing.Point(13, 87)
        Me.optUklad_1.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_1.Name = "optUklad_1"
        Me.optUklad_1.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_1.TabIndex = 1
        Me.optUklad_1.TabStop = True
        Me.optUklad_1.Tag = "1"
        Me.optUklad_1.UseVisualStyleBackColor = True
        '
        'optUklad_0
        '
        Me.optUklad_0.AutoSize = True
        Me.optUklad_0.Location = New System.Drawing.Point(13, 32)
        Me.optUklad_0.Margin = New System.Windows.Forms.Padding(4)
        Me.optUklad_0.Name = "optUklad_0"
        Me.optUklad_0.Size = New System.Drawing.Size(17, 16)
        Me.optUklad_0.TabIndex = 1
        Me.optUklad_0.TabStop = True
        Me.optUklad_0.Tag = "0"
        Me.optUklad_0.UseVisualStyleBackColor = True
        '
        'Picture5_7
        '
        Me.Picture5_7.Image = CType(resources.GetObject("Picture5_7.Image"), System.Drawing.Image)
        Me.Picture5_7.Location = New System.Drawing.Point(41, 455)
        Me.Picture5_7.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_7.Name = "Picture5_7"
        Me.Picture5_7.Size = New System.Drawing.Size(467, 37)
        Me.Picture5_7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_7.TabIndex = 0
        Me.Picture5_7.TabStop = False
        Me.Picture5_7.Tag = "7"
        '
        'Picture5_4
        '
        Me.Picture5_4.Image = CType(resources.GetObject("Picture5_4.Image"), System.Drawing.Image)
        Me.Picture5_4.Location = New System.Drawing.Point(49, 391)
        Me.Picture5_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_4.Name = "Picture5_4"
        Me.Picture5_4.Size = New System.Drawing.Size(467, 33)
        Me.Picture5_4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_4.TabIndex = 0
        Me.Picture5_4.TabStop = False
        Me.Picture5_4.Tag = "4"
        '
        'Picture5_6
        '
        Me.Picture5_6.Image = CType(resources.GetObject("Picture5_6.Image"), System.Drawing.Image)
        Me.Picture5_6.Location = New System.Drawing.Point(41, 319)
        Me.Picture5_6.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_6.Name = "Picture5_6"
        Me.Picture5_6.Size = New System.Drawing.Size(379, 40)
        Me.Picture5_6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_6.TabIndex = 0
        Me.Picture5_6.TabStop = False
        Me.Picture5_6.Tag = "6"
        '
        'Picture5_8
        '
        Me.Picture5_8.Image = CType(resources.GetObject("Picture5_8.Image"), System.Drawing.Image)
        Me.Picture5_8.Location = New System.Drawing.Point(41, 522)
        Me.Picture5_8.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_8.Name = "Picture5_8"
        Me.Picture5_8.Size = New System.Drawing.Size(380, 29)
        Me.Picture5_8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_8.TabIndex = 0
        Me.Picture5_8.TabStop = False
        Me.Picture5_8.Tag = "8"
        '
        'Picture5_3
        '
        Me.Picture5_3.Image = CType(resources.GetObject("Picture5_3.Image"), System.Drawing.Image)
        Me.Picture5_3.Location = New System.Drawing.Point(49, 258)
        Me.Picture5_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_3.Name = "Picture5_3"
        Me.Picture5_3.Size = New System.Drawing.Size(382, 31)
        Me.Picture5_3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_3.TabIndex = 0
        Me.Picture5_3.TabStop = False
        Me.Picture5_3.Tag = "3"
        '
        'Picture5_5
        '
        Me.Picture5_5.Image = CType(resources.GetObject("Picture5_5.Image"), System.Drawing.Image)
        Me.Picture5_5.Location = New System.Drawing.Point(41, 193)
        Me.Picture5_5.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_5.Name = "Picture5_5"
        Me.Picture5_5.Size = New System.Drawing.Size(289, 34)
        Me.Picture5_5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_5.TabIndex = 0
        Me.Picture5_5.TabStop = False
        Me.Picture5_5.Tag = "5"
        '
        'Picture5_20
        '
        Me.Picture5_20.Image = CType(resources.GetObject("Picture5_20.Image"), System.Drawing.Image)
        Me.Picture5_20.Location = New System.Drawing.Point(41, 135)
        Me.Picture5_20.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_20.Name = "Picture5_20"
        Me.Picture5_20.Size = New System.Drawing.Size(292, 31)
        Me.Picture5_20.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_20.TabIndex = 0
        Me.Picture5_20.TabStop = False
        Me.Picture5_20.Tag = "2"
        '
        'Picture5_2
        '
        Me.Picture5_2.Image = CType(resources.GetObject("Picture5_2.Image"), System.Drawing.Image)
        Me.Picture5_2.Location = New System.Drawing.Point(49, 135)
        Me.Picture5_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_2.Name = "Picture5_2"
        Me.Picture5_2.Size = New System.Drawing.Size(289, 31)
        Me.Picture5_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_2.TabIndex = 0
        Me.Picture5_2.TabStop = False
        Me.Picture5_2.Tag = "2"
        '
        'Picture5_9
        '
        Me.Picture5_9.Image = CType(resources.GetObject("Picture5_9.Image"), System.Drawing.Image)
        Me.Picture5_9.Location = New System.Drawing.Point(487, 79)
        Me.Picture5_9.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_9.Name = "Picture5_9"
        Me.Picture5_9.Size = New System.Drawing.Size(200, 31)
        Me.Picture5_9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_9.TabIndex = 0
        Me.Picture5_9.TabStop = False
        Me.Picture5_9.Tag = "9"
        '
        'Picture5_10
        '
        Me.Picture5_10.Image = CType(resources.GetObject("Picture5_10.Image"), System.Drawing.Image)
        Me.Picture5_10.Location = New System.Drawing.Point(41, 79)
        Me.Picture5_10.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_10.Name = "Picture5_10"
        Me.Picture5_10.Size = New System.Drawing.Size(200, 31)
        Me.Picture5_10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_10.TabIndex = 0
        Me.Picture5_10.TabStop = False
        Me.Picture5_10.Tag = "1"
        '
        'Picture5_1
        '
        Me.Picture5_1.Image = CType(resources.GetObject("Picture5_1.Image"), System.Drawing.Image)
        Me.Picture5_1.Location = New System.Drawing.Point(49, 79)
        Me.Picture5_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_1.Name = "Picture5_1"
        Me.Picture5_1.Size = New System.Drawing.Size(201, 31)
        Me.Picture5_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_1.TabIndex = 0
        Me.Picture5_1.TabStop = False
        Me.Picture5_1.Tag = "1"
        '
        'Picture5_00
        '
        Me.Picture5_00.Image = CType(resources.GetObject("Picture5_00.Image"), System.Drawing.Image)
        Me.Picture5_00.Location = New System.Drawing.Point(41, 22)
        Me.Picture5_00.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_00.Name = "Picture5_00"
        Me.Picture5_00.Size = New System.Drawing.Size(109, 31)
        Me.Picture5_00.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_00.TabIndex = 0
        Me.Picture5_00.TabStop = False
        Me.Picture5_00.Tag = "0"
        '
        'Picture5_0
        '
        Me.Picture5_0.Image = CType(resources.GetObject("Picture5_0.Image"), System.Drawing.Image)
        Me.Picture5_0.Location = New System.Drawing.Point(49, 22)
        Me.Picture5_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture5_0.Name = "Picture5_0"
        Me.Picture5_0.Size = New System.Drawing.Size(109, 31)
        Me.Picture5_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture5_0.TabIndex = 0
        Me.Picture5_0.TabStop = False
        Me.Picture5_0.Tag = "0"
        '
        'SSTab6
        '
        Me.SSTab6.BackColor = System.Drawing.Color.WhiteSmoke
        Me.SSTab6.Controls.Add(Me.Frame1)
        Me.SSTab6.Controls.Add(Me.Frame2)
        Me.SSTab6.Location = New System.Drawing.Point(4, 34)
        Me.SSTab6.Margin = New System.Windows.Forms.Padding(4)
        Me.SSTab6.Name = "SSTab6"
        Me.SSTab6.Padding = New System.Windows.Forms.Padding(4)
        Me.SSTab6.Size = New System.Drawing.Size(919, 635)
        Me.SSTab6.TabIndex = 5
        Me.SSTab6.Text = "Szczegóły"
        '
        'Frame1
        '
        Me.Frame1.Controls.Add(Me.Label1_1)
        Me.Frame1.Controls.Add(Me.Label1_0)
        Me.Frame1.Controls.Add(Me.Picture30)
        Me.Frame1.Controls.Add(Me.Picture3)
        Me.Frame1.Controls.Add(Me.Text1_1)
        Me.Frame1.Controls.Add(Me.Text1_0)
        Me.Frame1.Location = New System.Drawing.Point(15, 415)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(4)
        Me.Frame1.Size = New System.Drawing.Size(677, 201)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "Wymiary"
        '
        'Label1_1
        '
        Me.Label1_1.AutoSize = True
        Me.Label1_1.Location = New System.Drawing.Point(432, 106)
        Me.Label1_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(81, 20)
        Me.Label1_1.TabIndex = 1
        Me.Label1_1.Text = "a  [m]  ="
        '
        'Label1_0
        '
        Me.Label1_0.AutoSize = True
        Me.Label1_0.Location = New System.Drawing.Point(432, 49)
        Me.Label1_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1_0.Name = "Label1_0"
        Me.Label1_0.Size = New System.Drawing.Size(82, 20)
        Me.Label1_0.TabIndex = 1
        Me.Label1_0.Text = "L  [m]  ="
        '
        'Picture30
        '
        Me.Picture30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture30.Image = CType(resources.GetObject("Picture30.Image"), System.Drawing.Image)
        Me.Picture30.Location = New System.Drawing.Point(23, 26)
        Me.Picture30.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture30.Name = "Picture30"
        Me.Picture30.Size = New System.Drawing.Size(248, 118)
        Me.Picture30.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture30.TabIndex = 0
        Me.Picture30.TabStop = False
        '
        'Picture3
        '
        Me.Picture3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Location = New System.Drawing.Point(23, 26)
        Me.Picture3.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture3.Name = "Picture3"
        Me.Picture3.Size = New System.Drawing.Size(248, 118)
        Me.Picture3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture3.TabIndex = 0
        Me.Picture3.TabStop = False
        '
        'Text1_1
        '
        Me.Text1_1.ForeColor = System.Drawing.Color.Black
        Me.Text1_1.Location = New System.Drawing.Point(520, 103)
        Me.Text1_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1_1.Name = "Text1_1"
        Me.Text1_1.Size = New System.Drawing.Size(101, 26)
        Me.Text1_1.TabIndex = 9
        Me.Text1_1.Text = "Text1_1"
        '
        'Text1_0
        '
        Me.Text1_0.ForeColor = System.Drawing.Color.Black
        Me.Text1_0.Location = New System.Drawing.Point(520, 47)
        Me.Text1_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Text1_0.Name = "Text1_0"
        Me.Text1_0.Size = New System.Drawing.Size(101, 26)
        Me.Text1_0.TabIndex = 8
        Me.Text1_0.Text = "Text1_0"
        '
        'Frame2
        '
        Me.Frame2.Controls.Add(Me.GroupBox5)
        Me.Frame2.Controls.Add(Me.GroupBox4)
        Me.Frame2.Controls.Add(Me.GroupBox3)
        Me.Frame2.Controls.Add(Me.GroupBox6)
        Me.Frame2.Controls.Add(Me.GroupBox2)
        Me.Frame2.Controls.Add(Me.Text2_2)
        Me.Frame2.Controls.Add(Me.Text2_4)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Text2_3)
        Me.Frame2.Controls.Add(Me.Text2_0)
        Me.Frame2.Controls.Add(Me.Text2_1)
        Me.Frame2.Controls.Add(Me.Label3_5)
        Me.Frame2.Controls.Add(Me.Label3_1)
        Me.Frame2.Controls.Add(Me.Label3_3)
        Me.Frame2.Controls.Add(Me.Label2_2)
        Me.Frame2.Controls.Add(Me.Label3_0)
        Me.Frame2.Controls.Add(Me.Label3_4)
        Me.Frame2.Controls.Add(Me.Label2_3)
        Me.Frame2.Controls.Add(Me.Label2_1)
        Me.Frame2.Controls.Add(Me.Label2_0)
        Me.Frame2.Controls.Add(Me.Label3_6)
        Me.Frame2.Controls.Add(Me.Label2_4)
        Me.Frame2.Controls.Add(Me.Picture4_1)
        Me.Frame2.Controls.Add(Me.Picture4_2)
        Me.Frame2.Controls.Add(Me.Picture4_0)
        Me.Frame2.Location = New System.Drawing.Point(16, 26)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(4)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(4)
        Me.Frame2.Size = New System.Drawing.Size(847, 377)
        Me.Frame2.TabIndex = 0
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "Przypadki"
        '
        'GroupBox5
        '
        Me.GroupBox5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox5.Location = New System.Drawing.Point(500, 364)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox5.Size = New System.Drawing.Size(279, 4)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox4.Location = New System.Drawing.Point(500, 244)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox4.Size = New System.Drawing.Size(279, 4)
        Me.GroupBox4.TabIndex = 2
        Me.GroupBox4.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox3.Location = New System.Drawing.Point(500, 154)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox3.Size = New System.Drawing.Size(279, 4)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.GroupBox6.Location = New System.Drawing.Point(500, 14)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(279, 4)
        Me.GroupBox6.TabIndex = 2
        Me.GroupBox6.TabStop = False
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.ControlDark
        Me.GroupBox2.Location = New System.Drawing.Point(500, 66)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(279, 4)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        '
        'Text2_2
        '
        Me.Text2_2.ForeColor = System.Drawing.Color.Red
        Me.Text2_2.Location = New System.Drawing.Point(676, 119)
        Me.Text2_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_2.Name = "Text2_2"
        Me.Text2_2.Size = New System.Drawing.Size(101, 26)
        Me.Text2_2.TabIndex = 5
        Me.Text2_2.Text = "Text2_2"
        '
        'Text2_4
        '
        Me.Text2_4.ForeColor = System.Drawing.Color.Red
        Me.Text2_4.Location = New System.Drawing.Point(676, 79)
        Me.Text2_4.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_4.Name = "Text2_4"
        Me.Text2_4.Size = New System.Drawing.Size(101, 26)
        Me.Text2_4.TabIndex = 4
        Me.Text2_4.Text = "Text2_4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(612, 69)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(19, 20)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "2"
        '
        'Text2_3
        '
        Me.Text2_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Text2_3.Location = New System.Drawing.Point(676, 294)
        Me.Text2_3.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_3.Name = "Text2_3"
        Me.Text2_3.Size = New System.Drawing.Size(101, 26)
        Me.Text2_3.TabIndex = 7
        Me.Text2_3.Text = "Text2_3"
        '
        'Text2_0
        '
        Me.Text2_0.ForeColor = System.Drawing.Color.Blue
        Me.Text2_0.Location = New System.Drawing.Point(676, 185)
        Me.Text2_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_0.Name = "Text2_0"
        Me.Text2_0.Size = New System.Drawing.Size(101, 26)
        Me.Text2_0.TabIndex = 6
        Me.Text2_0.Text = "Text2_0"
        '
        'Text2_1
        '
        Me.Text2_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Text2_1.Location = New System.Drawing.Point(676, 27)
        Me.Text2_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Text2_1.Name = "Text2_1"
        Me.Text2_1.Size = New System.Drawing.Size(101, 26)
        Me.Text2_1.TabIndex = 3
        Me.Text2_1.Text = "Text2_1"
        '
        'Label3_5
        '
        Me.Label3_5.AutoSize = True
        Me.Label3_5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_5.Location = New System.Drawing.Point(619, 284)
        Me.Label3_5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_5.Name = "Label3_5"
        Me.Label3_5.Size = New System.Drawing.Size(19, 20)
        Me.Label3_5.TabIndex = 1
        Me.Label3_5.Text = "2"
        '
        'Label3_1
        '
        Me.Label3_1.AutoSize = True
        Me.Label3_1.ForeColor = System.Drawing.Color.Red
        Me.Label3_1.Location = New System.Drawing.Point(527, 98)
        Me.Label3_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_1.Name = "Label3_1"
        Me.Label3_1.Size = New System.Drawing.Size(32, 20)
        Me.Label3_1.TabIndex = 1
        Me.Label3_1.Text = "dN"
        '
        'Label3_3
        '
        Me.Label3_3.AutoSize = True
        Me.Label3_3.ForeColor = System.Drawing.Color.Blue
        Me.Label3_3.Location = New System.Drawing.Point(603, 175)
        Me.Label3_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_3.Name = "Label3_3"
        Me.Label3_3.Size = New System.Drawing.Size(19, 20)
        Me.Label3_3.TabIndex = 1
        Me.Label3_3.Text = "2"
        '
        'Label2_2
        '
        Me.Label2_2.AutoSize = True
        Me.Label2_2.ForeColor = System.Drawing.Color.Red
        Me.Label2_2.Location = New System.Drawing.Point(515, 122)
        Me.Label2_2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(126, 20)
        Me.Label2_2.TabIndex = 1
        Me.Label2_2.Text = "  +  N  [kN]  ="
        '
        'Label3_0
        '
        Me.Label3_0.AutoSize = True
        Me.Label3_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Label3_0.Location = New System.Drawing.Point(528, 316)
        Me.Label3_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_0.Name = "Label3_0"
        Me.Label3_0.Size = New System.Drawing.Size(56, 20)
        Me.Label3_0.TabIndex = 1
        Me.Label3_0.Text = "L/200"
        '
        'Label3_4
        '
        Me.Label3_4.AutoSize = True
        Me.Label3_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_4.Location = New System.Drawing.Point(600, 17)
        Me.Label3_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_4.Name = "Label3_4"
        Me.Label3_4.Size = New System.Drawing.Size(19, 20)
        Me.Label3_4.TabIndex = 1
        Me.Label3_4.Text = "2"
        '
        'Label2_3
        '
        Me.Label2_3.AutoSize = True
        Me.Label2_3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(34, Byte), Integer), CType(CType(177, Byte), Integer), CType(CType(76, Byte), Integer))
        Me.Label2_3.Location = New System.Drawing.Point(515, 297)
        Me.Label2_3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(151, 20)
        Me.Label2_3.TabIndex = 1
        Me.Label2_3.Text = "q       [kN/m   ] ="
        '
        'Label2_1
        '
        Me.Label2_1.AutoSize = True
        Me.Label2_1.ForeColor = System.Drawing.Color.Red
        Me.Label2_1.Location = New System.Drawing.Point(515, 81)
        Me.Label2_1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(143, 20)
        Me.Label2_1.TabIndex = 1
        Me.Label2_1.Text = "Q     [kN/m   ] ="
        '
        'Label2_0
        '
        Me.Label2_0.AutoSize = True
        Me.Label2_0.ForeColor = System.Drawing.Color.Blue
        Me.Label2_0.Location = New System.Drawing.Point(515, 187)
        Me.Label2_0.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_0.Name = "Label2_0"
        Me.Label2_0.Size = New System.Drawing.Size(134, 20)
        Me.Label2_0.TabIndex = 1
        Me.Label2_0.Text = " W  [kN/m   ] ="
        '
        'Label3_6
        '
        Me.Label3_6.AutoSize = True
        Me.Label3_6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label3_6.Location = New System.Drawing.Point(528, 46)
        Me.Label3_6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3_6.Name = "Label3_6"
        Me.Label3_6.Size = New System.Drawing.Size(19, 20)
        Me.Label3_6.TabIndex = 1
        Me.Label3_6.Text = "d"
        '
        'Label2_4
        '
        Me.Label2_4.AutoSize = True
        Me.Label2_4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label2_4.Location = New System.Drawing.Point(515, 30)
        Me.Label2_4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(131, 20)
        Me.Label2_4.TabIndex = 1
        Me.Label2_4.Text = "Q   [kN/m   ] ="
        '
        'Picture4_1
        '
        Me.Picture4_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture4_1.Image = CType(resources.GetObject("Picture4_1.Image"), System.Drawing.Image)
        Me.Picture4_1.Location = New System.Drawing.Point(21, 167)
        Me.Picture4_1.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture4_1.Name = "Picture4_1"
        Me.Picture4_1.Size = New System.Drawing.Size(334, 55)
        Me.Picture4_1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture4_1.TabIndex = 0
        Me.Picture4_1.TabStop = False
        '
        'Picture4_2
        '
        Me.Picture4_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture4_2.Image = CType(resources.GetObject("Picture4_2.Image"), System.Drawing.Image)
        Me.Picture4_2.Location = New System.Drawing.Point(21, 263)
        Me.Picture4_2.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture4_2.Name = "Picture4_2"
        Me.Picture4_2.Size = New System.Drawing.Size(334, 85)
        Me.Picture4_2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture4_2.TabIndex = 0
        Me.Picture4_2.TabStop = False
        '
        'Picture4_0
        '
        Me.Picture4_0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Picture4_0.Image = CType(resources.GetObject("Picture4_0.Image"), System.Drawing.Image)
        Me.Picture4_0.Location = New System.Drawing.Point(21, 32)
        Me.Picture4_0.Margin = New System.Windows.Forms.Padding(4)
        Me.Picture4_0.Name = "Picture4_0"
        Me.Picture4_0.Size = New System.Drawing.Size(334, 88)
        Me.Picture4_0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Picture4_0.TabIndex = 0
        Me.Picture4_0.TabStop = False
        '
        'cmdOblicz
        '
        Me.cmdOblicz.BackColor = System.Drawing.Color.Silver
        Me.cmdOblicz.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdOblicz.Image = CType(resources.GetObject("cmdOblicz.Image"), System.Drawing.Image)
        Me.cmdOblicz.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOblicz.Location = New System.Drawing.Point(607, 682)
        Me.cmdOblicz.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdOblicz.Name = "cmdOblicz"
        Me.cmdOblicz.Size = New System.Drawing.Size(175, 53)
        Me.cmdOblicz.TabIndex = 1
        Me.cmdOblicz.Text = "Sprawdź"
        Me.cmdOblicz.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOblicz.UseVisualStyleBackColor = False
        '
        'cmdKoniec
        '
        Me.cmdKoniec.BackColor = System.Drawing.Color.Silver
        Me.cmdKoniec.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.cmdKoniec.Image = CType(resources.GetObject("cmdKoniec.Image"), System.Drawing.Image)
        Me.cmdKoniec.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdKoniec.Location = New System.Drawing.Point(97, 682)
        Me.cmdKoniec.Margin = New System.Windows.Forms.Padding(4)
        Me.cmdKoniec.Name = "cmdKoniec"
        Me.cmdKoniec.Size = New System.Drawing.Size(152, 53)
        Me.cmdKoniec.TabIndex = 2
        Me.cmdKoniec.Text = "Zakończ"
        Me.cmdKoniec.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdKoniec.UseVisualStyleBackColor = False
        '
        'PZG_Dane
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(915, 750)
        Me.Controls.Add(Me.cmdKoniec)
        Me.Controls.Add(Me.cmdOblicz)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PZG_Dane"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NosPla"
        Me.TabControl1.ResumeLayout(False)
        Me.SSTab1.ResumeLayout(False)
        Me.SSTab1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.frmJezyk.ResumeLayout(False)
        Me.frmJezyk.PerformLayout()
        CType(Me.Picture2_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture2_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab2.ResumeLayout(False)
        Me.frmStal.ResumeLayout(False)
        Me.frmStal.PerformLayout()
        Me.SSTab3.ResumeLayout(False)
        Me.SSTab3.PerformLayout()
        Me.frmPos_Skr.ResumeLayout(False)
        Me.frmPos_Skr.PerformLayout()
        CType(Me.Picture1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab4.ResumeLayout(False)
        Me.SSTab4.PerformLayout()
        CType(Me.Picture9_1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture9_1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.Picture5_90, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_00, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture5_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SSTab6.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.Picture30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.Picture4_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picture4_0, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
