<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader10 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader11 = New System.Windows.Forms.ColumnHeader
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.tbDATETIME = New System.Windows.Forms.TextBox
        Me.tbKORISNIK = New System.Windows.Forms.TextBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnDEKOR = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnSNIMI = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.rtbKANTG = New System.Windows.Forms.RichTextBox
        Me.rtbKANTD = New System.Windows.Forms.RichTextBox
        Me.rtbKANTDO = New System.Windows.Forms.RichTextBox
        Me.rtbKANTL = New System.Windows.Forms.RichTextBox
        Me.cmbABS = New System.Windows.Forms.ComboBox
        Me.cmbMEL = New System.Windows.Forms.ComboBox
        Me.btnNOVO = New System.Windows.Forms.Button
        Me.btnOBRISI = New System.Windows.Forms.Button
        Me.btnAZURIRAJ = New System.Windows.Forms.Button
        Me.btnPRIHVATI = New System.Windows.Forms.Button
        Me.tbNAPOMENA = New System.Windows.Forms.TextBox
        Me.tbKOM = New System.Windows.Forms.TextBox
        Me.tb2MJERA = New System.Windows.Forms.TextBox
        Me.tb1MJERA = New System.Windows.Forms.TextBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.tbKUPAC = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.chb2GA = New System.Windows.Forms.CheckBox
        Me.chb1DA = New System.Windows.Forms.CheckBox
        Me.chb2DA = New System.Windows.Forms.CheckBox
        Me.chb1LA = New System.Windows.Forms.CheckBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.chb2GM = New System.Windows.Forms.CheckBox
        Me.chb1DM = New System.Windows.Forms.CheckBox
        Me.chb2DM = New System.Windows.Forms.CheckBox
        Me.chb1LM = New System.Windows.Forms.CheckBox
        Me.cmbMATERIJAL = New System.Windows.Forms.ComboBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.btnIZLAZ = New System.Windows.Forms.Button
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.Label15 = New System.Windows.Forms.Label
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.Label17 = New System.Windows.Forms.Label
        Me.Button4 = New System.Windows.Forms.Button
        Me.btnVODILICE = New System.Windows.Forms.Button
        Me.btnEMUCA = New System.Windows.Forms.Button
        Me.btnAVENTOS = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.ListView1)
        Me.Panel1.Location = New System.Drawing.Point(4, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(945, 728)
        Me.Panel1.TabIndex = 0
        '
        'ListView1
        '
        Me.ListView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ListView1.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader4, Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8, Me.ColumnHeader9, Me.ColumnHeader10, Me.ColumnHeader11})
        Me.ListView1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListView1.ForeColor = System.Drawing.Color.Black
        Me.ListView1.FullRowSelect = True
        Me.ListView1.HideSelection = False
        Me.ListView1.Location = New System.Drawing.Point(5, 3)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(930, 713)
        Me.ListView1.TabIndex = 0
        Me.ListView1.TabStop = False
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "RB."
        Me.ColumnHeader1.Width = 33
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "1.MJERA (GOD)"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 105
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = ""
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 25
        '
        'ColumnHeader4
        '
        Me.ColumnHeader4.Text = "2.MJERA"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 70
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = ""
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 30
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "KOM."
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 45
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "KANT 1L"
        Me.ColumnHeader7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader7.Width = 100
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "KANT 2DO"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 100
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.Text = "KAND 1D"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 100
        '
        'ColumnHeader10
        '
        Me.ColumnHeader10.Text = "KANT 2G"
        Me.ColumnHeader10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader10.Width = 100
        '
        'ColumnHeader11
        '
        Me.ColumnHeader11.Text = "NAPOMENA"
        Me.ColumnHeader11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader11.Width = 215
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.tbDATETIME)
        Me.Panel2.Controls.Add(Me.tbKORISNIK)
        Me.Panel2.Controls.Add(Me.Panel5)
        Me.Panel2.Controls.Add(Me.btnDEKOR)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button1)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.btnSNIMI)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.RichTextBox3)
        Me.Panel2.Controls.Add(Me.RichTextBox2)
        Me.Panel2.Controls.Add(Me.RichTextBox4)
        Me.Panel2.Controls.Add(Me.RichTextBox1)
        Me.Panel2.Controls.Add(Me.rtbKANTG)
        Me.Panel2.Controls.Add(Me.rtbKANTD)
        Me.Panel2.Controls.Add(Me.rtbKANTDO)
        Me.Panel2.Controls.Add(Me.rtbKANTL)
        Me.Panel2.Controls.Add(Me.cmbABS)
        Me.Panel2.Controls.Add(Me.cmbMEL)
        Me.Panel2.Controls.Add(Me.btnNOVO)
        Me.Panel2.Controls.Add(Me.btnOBRISI)
        Me.Panel2.Controls.Add(Me.btnAZURIRAJ)
        Me.Panel2.Controls.Add(Me.btnPRIHVATI)
        Me.Panel2.Controls.Add(Me.tbNAPOMENA)
        Me.Panel2.Controls.Add(Me.tbKOM)
        Me.Panel2.Controls.Add(Me.tb2MJERA)
        Me.Panel2.Controls.Add(Me.tb1MJERA)
        Me.Panel2.Controls.Add(Me.ComboBox1)
        Me.Panel2.Controls.Add(Me.tbKUPAC)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Panel4)
        Me.Panel2.Controls.Add(Me.Panel3)
        Me.Panel2.Controls.Add(Me.cmbMATERIJAL)
        Me.Panel2.Location = New System.Drawing.Point(955, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(392, 728)
        Me.Panel2.TabIndex = 1
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Red
        Me.Label16.Location = New System.Drawing.Point(104, 490)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(179, 12)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "MOZETE UPISATI NAZIV TRAKE*"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Red
        Me.Label18.Location = New System.Drawing.Point(13, 102)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(214, 12)
        Me.Label18.TabIndex = 45
        Me.Label18.Text = "MOZETE UPISATI NAZIV MATERIJALA*"
        '
        'tbDATETIME
        '
        Me.tbDATETIME.BackColor = System.Drawing.Color.White
        Me.tbDATETIME.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbDATETIME.Location = New System.Drawing.Point(104, 243)
        Me.tbDATETIME.Name = "tbDATETIME"
        Me.tbDATETIME.Size = New System.Drawing.Size(174, 22)
        Me.tbDATETIME.TabIndex = 44
        Me.tbDATETIME.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbDATETIME.Visible = False
        '
        'tbKORISNIK
        '
        Me.tbKORISNIK.BackColor = System.Drawing.Color.White
        Me.tbKORISNIK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbKORISNIK.Location = New System.Drawing.Point(137, 46)
        Me.tbKORISNIK.Name = "tbKORISNIK"
        Me.tbKORISNIK.Size = New System.Drawing.Size(141, 20)
        Me.tbKORISNIK.TabIndex = 43
        Me.tbKORISNIK.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.tbKORISNIK.Visible = False
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.Gray
        Me.Panel5.BackgroundImage = My.Resources.Resources.KREVET21
        Me.Panel5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(6, 307)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(373, 22)
        Me.Panel5.TabIndex = 41
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(144, 1)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "KANTIRANJE"
        '
        'btnDEKOR
        '
        Me.btnDEKOR.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDEKOR.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnDEKOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 5.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDEKOR.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnDEKOR.Location = New System.Drawing.Point(137, 466)
        Me.btnDEKOR.Name = "btnDEKOR"
        Me.btnDEKOR.Size = New System.Drawing.Size(110, 16)
        Me.btnDEKOR.TabIndex = 40
        Me.btnDEKOR.TabStop = False
        Me.btnDEKOR.Text = "MATERIJAL INFO"
        Me.btnDEKOR.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.BackColor = System.Drawing.Color.Gray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(160, 684)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 32)
        Me.Button3.TabIndex = 39
        Me.Button3.TabStop = False
        Me.Button3.Text = "UCITAJ"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(309, 633)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 26)
        Me.Button1.TabIndex = 36
        Me.Button1.TabStop = False
        Me.Button1.Text = "STATISTIKA"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Location = New System.Drawing.Point(137, 350)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(110, 110)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'btnSNIMI
        '
        Me.btnSNIMI.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSNIMI.BackColor = System.Drawing.Color.Gray
        Me.btnSNIMI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSNIMI.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSNIMI.ForeColor = System.Drawing.Color.Green
        Me.btnSNIMI.Location = New System.Drawing.Point(11, 684)
        Me.btnSNIMI.Name = "btnSNIMI"
        Me.btnSNIMI.Size = New System.Drawing.Size(75, 32)
        Me.btnSNIMI.TabIndex = 35
        Me.btnSNIMI.TabStop = False
        Me.btnSNIMI.Text = "SNIMI"
        Me.btnSNIMI.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(11, 636)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 37
        Me.Button2.TabStop = False
        Me.Button2.Text = "OKOV"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'RichTextBox3
        '
        Me.RichTextBox3.Location = New System.Drawing.Point(187, 549)
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.Size = New System.Drawing.Size(23, 18)
        Me.RichTextBox3.TabIndex = 34
        Me.RichTextBox3.TabStop = False
        Me.RichTextBox3.Text = ""
        Me.RichTextBox3.Visible = False
        '
        'RichTextBox2
        '
        Me.RichTextBox2.Location = New System.Drawing.Point(356, 582)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Size = New System.Drawing.Size(23, 18)
        Me.RichTextBox2.TabIndex = 33
        Me.RichTextBox2.TabStop = False
        Me.RichTextBox2.Text = ""
        Me.RichTextBox2.Visible = False
        '
        'RichTextBox4
        '
        Me.RichTextBox4.Location = New System.Drawing.Point(187, 617)
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.Size = New System.Drawing.Size(23, 18)
        Me.RichTextBox4.TabIndex = 32
        Me.RichTextBox4.TabStop = False
        Me.RichTextBox4.Text = ""
        Me.RichTextBox4.Visible = False
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(6, 582)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(23, 18)
        Me.RichTextBox1.TabIndex = 31
        Me.RichTextBox1.TabStop = False
        Me.RichTextBox1.Text = ""
        Me.RichTextBox1.Visible = False
        '
        'rtbKANTG
        '
        Me.rtbKANTG.Location = New System.Drawing.Point(155, 525)
        Me.rtbKANTG.Multiline = False
        Me.rtbKANTG.Name = "rtbKANTG"
        Me.rtbKANTG.ReadOnly = True
        Me.rtbKANTG.Size = New System.Drawing.Size(85, 18)
        Me.rtbKANTG.TabIndex = 30
        Me.rtbKANTG.TabStop = False
        Me.rtbKANTG.Text = ""
        '
        'rtbKANTD
        '
        Me.rtbKANTD.Location = New System.Drawing.Point(265, 582)
        Me.rtbKANTD.Multiline = False
        Me.rtbKANTD.Name = "rtbKANTD"
        Me.rtbKANTD.ReadOnly = True
        Me.rtbKANTD.Size = New System.Drawing.Size(85, 18)
        Me.rtbKANTD.TabIndex = 29
        Me.rtbKANTD.TabStop = False
        Me.rtbKANTD.Text = ""
        '
        'rtbKANTDO
        '
        Me.rtbKANTDO.Location = New System.Drawing.Point(155, 648)
        Me.rtbKANTDO.Multiline = False
        Me.rtbKANTDO.Name = "rtbKANTDO"
        Me.rtbKANTDO.ReadOnly = True
        Me.rtbKANTDO.Size = New System.Drawing.Size(85, 18)
        Me.rtbKANTDO.TabIndex = 28
        Me.rtbKANTDO.TabStop = False
        Me.rtbKANTDO.Text = ""
        '
        'rtbKANTL
        '
        Me.rtbKANTL.Location = New System.Drawing.Point(36, 582)
        Me.rtbKANTL.Multiline = False
        Me.rtbKANTL.Name = "rtbKANTL"
        Me.rtbKANTL.ReadOnly = True
        Me.rtbKANTL.Size = New System.Drawing.Size(85, 18)
        Me.rtbKANTL.TabIndex = 27
        Me.rtbKANTL.TabStop = False
        Me.rtbKANTL.Text = ""
        '
        'cmbABS
        '
        Me.cmbABS.BackColor = System.Drawing.Color.White
        Me.cmbABS.FormattingEnabled = True
        Me.cmbABS.Items.AddRange(New Object() {"ABS-ISTI", "ABS-DEKOR"})
        Me.cmbABS.Location = New System.Drawing.Point(255, 505)
        Me.cmbABS.Name = "cmbABS"
        Me.cmbABS.Size = New System.Drawing.Size(124, 21)
        Me.cmbABS.TabIndex = 26
        Me.cmbABS.TabStop = False
        '
        'cmbMEL
        '
        Me.cmbMEL.BackColor = System.Drawing.Color.White
        Me.cmbMEL.FormattingEnabled = True
        Me.cmbMEL.Items.AddRange(New Object() {"MEL-ISTI", "MEL-DEKOR"})
        Me.cmbMEL.Location = New System.Drawing.Point(6, 505)
        Me.cmbMEL.Name = "cmbMEL"
        Me.cmbMEL.Size = New System.Drawing.Size(124, 21)
        Me.cmbMEL.TabIndex = 25
        Me.cmbMEL.TabStop = False
        '
        'btnNOVO
        '
        Me.btnNOVO.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnNOVO.BackColor = System.Drawing.Color.Gray
        Me.btnNOVO.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnNOVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNOVO.Location = New System.Drawing.Point(309, 685)
        Me.btnNOVO.Name = "btnNOVO"
        Me.btnNOVO.Size = New System.Drawing.Size(75, 32)
        Me.btnNOVO.TabIndex = 24
        Me.btnNOVO.TabStop = False
        Me.btnNOVO.Text = "NOVO"
        Me.btnNOVO.UseVisualStyleBackColor = False
        '
        'btnOBRISI
        '
        Me.btnOBRISI.BackColor = System.Drawing.Color.Gray
        Me.btnOBRISI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOBRISI.Location = New System.Drawing.Point(304, 132)
        Me.btnOBRISI.Name = "btnOBRISI"
        Me.btnOBRISI.Size = New System.Drawing.Size(75, 32)
        Me.btnOBRISI.TabIndex = 12
        Me.btnOBRISI.Text = "OBRISI"
        Me.btnOBRISI.UseVisualStyleBackColor = False
        '
        'btnAZURIRAJ
        '
        Me.btnAZURIRAJ.BackColor = System.Drawing.Color.Gray
        Me.btnAZURIRAJ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAZURIRAJ.Location = New System.Drawing.Point(304, 200)
        Me.btnAZURIRAJ.Name = "btnAZURIRAJ"
        Me.btnAZURIRAJ.Size = New System.Drawing.Size(75, 32)
        Me.btnAZURIRAJ.TabIndex = 11
        Me.btnAZURIRAJ.Text = "AZURIRAJ"
        Me.btnAZURIRAJ.UseVisualStyleBackColor = False
        '
        'btnPRIHVATI
        '
        Me.btnPRIHVATI.BackColor = System.Drawing.Color.Gray
        Me.btnPRIHVATI.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPRIHVATI.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPRIHVATI.ForeColor = System.Drawing.Color.Green
        Me.btnPRIHVATI.Location = New System.Drawing.Point(304, 263)
        Me.btnPRIHVATI.Name = "btnPRIHVATI"
        Me.btnPRIHVATI.Size = New System.Drawing.Size(75, 32)
        Me.btnPRIHVATI.TabIndex = 10
        Me.btnPRIHVATI.Text = "PRIHVATI"
        Me.btnPRIHVATI.UseVisualStyleBackColor = False
        '
        'tbNAPOMENA
        '
        Me.tbNAPOMENA.BackColor = System.Drawing.Color.White
        Me.tbNAPOMENA.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbNAPOMENA.Location = New System.Drawing.Point(6, 275)
        Me.tbNAPOMENA.Name = "tbNAPOMENA"
        Me.tbNAPOMENA.Size = New System.Drawing.Size(246, 20)
        Me.tbNAPOMENA.TabIndex = 7
        '
        'tbKOM
        '
        Me.tbKOM.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbKOM.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbKOM.Location = New System.Drawing.Point(6, 205)
        Me.tbKOM.Name = "tbKOM"
        Me.tbKOM.Size = New System.Drawing.Size(52, 22)
        Me.tbKOM.TabIndex = 5
        Me.tbKOM.Text = "1"
        '
        'tb2MJERA
        '
        Me.tb2MJERA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb2MJERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb2MJERA.Location = New System.Drawing.Point(6, 165)
        Me.tb2MJERA.Name = "tb2MJERA"
        Me.tb2MJERA.Size = New System.Drawing.Size(100, 22)
        Me.tb2MJERA.TabIndex = 3
        Me.tb2MJERA.Text = "0"
        '
        'tb1MJERA
        '
        Me.tb1MJERA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tb1MJERA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tb1MJERA.Location = New System.Drawing.Point(6, 123)
        Me.tb1MJERA.Name = "tb1MJERA"
        Me.tb1MJERA.Size = New System.Drawing.Size(100, 22)
        Me.tb1MJERA.TabIndex = 1
        Me.tb1MJERA.Text = "0"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"4", "10", "16", "18", "19", "25", "38"})
        Me.ComboBox1.Location = New System.Drawing.Point(320, 75)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(59, 24)
        Me.ComboBox1.TabIndex = 15
        Me.ComboBox1.TabStop = False
        '
        'tbKUPAC
        '
        Me.tbKUPAC.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.tbKUPAC.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tbKUPAC.Location = New System.Drawing.Point(59, 18)
        Me.tbKUPAC.Name = "tbKUPAC"
        Me.tbKUPAC.Size = New System.Drawing.Size(219, 22)
        Me.tbKUPAC.TabIndex = 13
        Me.tbKUPAC.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(300, 332)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 15)
        Me.Label10.TabIndex = 12
        Me.Label10.Text = "ABS"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(39, 332)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(63, 15)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "MELAMIN"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 250)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 15)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "NAPOMENA"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(68, 210)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 15)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "KOM"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(122, 170)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(58, 15)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "2.MJERA"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(122, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 15)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "1.MJERA (GOD)"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(317, 57)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "DEBLJINA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 57)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "MATERIJAL"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 19)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "KUPAC"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel4.Controls.Add(Me.chb2GA)
        Me.Panel4.Controls.Add(Me.chb1DA)
        Me.Panel4.Controls.Add(Me.chb2DA)
        Me.Panel4.Controls.Add(Me.chb1LA)
        Me.Panel4.Location = New System.Drawing.Point(255, 350)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(124, 132)
        Me.Panel4.TabIndex = 9
        Me.Panel4.TabStop = True
        '
        'chb2GA
        '
        Me.chb2GA.AutoSize = True
        Me.chb2GA.Location = New System.Drawing.Point(51, 7)
        Me.chb2GA.Name = "chb2GA"
        Me.chb2GA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chb2GA.Size = New System.Drawing.Size(40, 17)
        Me.chb2GA.TabIndex = 3
        Me.chb2GA.Text = "2G"
        Me.chb2GA.UseVisualStyleBackColor = True
        '
        'chb1DA
        '
        Me.chb1DA.AutoSize = True
        Me.chb1DA.Location = New System.Drawing.Point(73, 59)
        Me.chb1DA.Name = "chb1DA"
        Me.chb1DA.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chb1DA.Size = New System.Drawing.Size(40, 17)
        Me.chb1DA.TabIndex = 2
        Me.chb1DA.Text = "1D"
        Me.chb1DA.UseVisualStyleBackColor = True
        '
        'chb2DA
        '
        Me.chb2DA.AutoSize = True
        Me.chb2DA.Location = New System.Drawing.Point(51, 103)
        Me.chb2DA.Name = "chb2DA"
        Me.chb2DA.Size = New System.Drawing.Size(40, 17)
        Me.chb2DA.TabIndex = 1
        Me.chb2DA.Text = "2D"
        Me.chb2DA.UseVisualStyleBackColor = True
        '
        'chb1LA
        '
        Me.chb1LA.AutoSize = True
        Me.chb1LA.Location = New System.Drawing.Point(8, 59)
        Me.chb1LA.Name = "chb1LA"
        Me.chb1LA.Size = New System.Drawing.Size(38, 17)
        Me.chb1LA.TabIndex = 0
        Me.chb1LA.Text = "1L"
        Me.chb1LA.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.Silver
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.chb2GM)
        Me.Panel3.Controls.Add(Me.chb1DM)
        Me.Panel3.Controls.Add(Me.chb2DM)
        Me.Panel3.Controls.Add(Me.chb1LM)
        Me.Panel3.Location = New System.Drawing.Point(6, 350)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(124, 132)
        Me.Panel3.TabIndex = 8
        Me.Panel3.TabStop = True
        '
        'chb2GM
        '
        Me.chb2GM.AutoSize = True
        Me.chb2GM.Location = New System.Drawing.Point(51, 6)
        Me.chb2GM.Name = "chb2GM"
        Me.chb2GM.Size = New System.Drawing.Size(40, 17)
        Me.chb2GM.TabIndex = 3
        Me.chb2GM.Text = "2G"
        Me.chb2GM.UseVisualStyleBackColor = True
        '
        'chb1DM
        '
        Me.chb1DM.AutoSize = True
        Me.chb1DM.Location = New System.Drawing.Point(73, 58)
        Me.chb1DM.Name = "chb1DM"
        Me.chb1DM.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chb1DM.Size = New System.Drawing.Size(40, 17)
        Me.chb1DM.TabIndex = 2
        Me.chb1DM.Text = "1D"
        Me.chb1DM.UseVisualStyleBackColor = True
        '
        'chb2DM
        '
        Me.chb2DM.AutoSize = True
        Me.chb2DM.Location = New System.Drawing.Point(51, 102)
        Me.chb2DM.Name = "chb2DM"
        Me.chb2DM.Size = New System.Drawing.Size(40, 17)
        Me.chb2DM.TabIndex = 1
        Me.chb2DM.Text = "2D"
        Me.chb2DM.UseVisualStyleBackColor = True
        '
        'chb1LM
        '
        Me.chb1LM.AutoSize = True
        Me.chb1LM.Location = New System.Drawing.Point(8, 58)
        Me.chb1LM.Name = "chb1LM"
        Me.chb1LM.Size = New System.Drawing.Size(38, 17)
        Me.chb1LM.TabIndex = 0
        Me.chb1LM.Text = "1L"
        Me.chb1LM.UseVisualStyleBackColor = True
        '
        'cmbMATERIJAL
        '
        Me.cmbMATERIJAL.AutoCompleteCustomSource.AddRange(New String() {"", "AK ANTHRACITE SJAJ VA-110 18MM", "", "AK BIJELI SJAJ VA-101 18MM", "", "AK BROWN SJAJ VA-108 18MM", "", "AK CAPUCCINO SJAJ VA-109 18MM", "", "AK CREAM SJAJ VA-103 18MM", "", "AK CRNI SJAJ VA-102 18MM", "", "AK DAMSON SJAJ VA-106 18MM", "", "AK MAROON SJAJ VA-105 18MM", "", "AK RED SJAJ VA-104 18MM", "", "IV ACAI 19MM", "", "IV ADOBE GREY 19MM", "", "IV AHAT SIVI OM 19MM", "", "IV ARISTO 18MM", "", "IV ATLANTIC STONE GRAFIT 19MM", "", "IV BASALT 19MM", "", "IV BASALT OM 19MM", "", "IV BETON ART BIJELI 19MM", "", "IV BETON ART OPAL GRAY 19MM", "", "IV BETON ART PEARL GRAY 19MM", "", "IV BIJELI DIJAMANT BS 18MM", "", "IV BIJELI DIJAMANT BS 25MM", "", "IV BIJELI DIJAMANT OM 19MM", "", "IV BIJELI GL 10MM", "", "IV BIJELI GL 18MM", "", "IV BIJELI GOD 19MM", "", "IV BIJELI NK 16MM", "", "IV BIJELI NK 18MM", "", "IV BIJELI NK 25MM", "", "IV BIJELI SJAJ ARCTIC 10MM", "", "IV BIJELI SJAJ ARCTIC 19MM", "", "IV BIJELI SJAJ ARCTIC 25MM", "", "IV BIJELI SJAJ HG 18MM", "", "IV BIJELI SJAJ SG 19MM", "", "IV BLACK BLUE OM 19MM", "", "IV BLACK GREEN 19MM", "", "IV BLACK SKY DARK 19MM", "", "IV BLUE AVIO 19MM", "", "IV BRIJEST SANGALLO SHELL 19MM", "", "IV BUKVA CORE 19MM", "", "IV BUKVA PARENA 18MM", "", "IV BUKVA PARENA 25MM", "", "IV BUKVA STADBERG KREMASTI 19MM", "", "IV CERAMIC RED 19MM", "", "IV CHAMPAGNE 19MM", "", "IV CHEPE 19MM", "", "IV CORTENSTEEL 19 MM", "", "IV CRNI NK 19MM", "", "IV CRNI NK 25MM", "", "IV CRNI GOD 19MM", "", "IV CROSS BRASS 19MM", "", "IV CROSS STEEL 19MM", "", "IV HEMLOCK LAVA 19MM", "", "IV HEMLOCK WETLAND 19MM", "", "IV HISTORIC CORNWALL 19MM", "", "IV HRAST ALPSKI SNJEZNI 19MM", "", "IV HRAST AMAZONA 10MM", "", "IV HRAST AMAZONA 19MM", "", "IV HRAST AMAZONA 25MM", "", "IV HRAST AMAZONA SV. 19MM", "", "IV HRAST ANTIQUE EXPRESSIVE 19MM", "", "IV HRAST CHALET 19MM", "", "IV HRAST CRNIKA 19MM", "", "IV HRAST CRNIKA 25MM", "", "IV HRAST DIVLJI 19MM", "", "IV HRAST DIVLJI 25MM", "", "IV HRAST ELEGANT 19MM", "", "IV HRAST ENDGRAIN CLASSIC 19MM", "", "IV HRAST ENDGRAIN COGNAC 19MM", "", "IV HRAST ENDGRAIN DELIGHT 19MM", "", "IV HRAST ENDGRAIN ELEGANCE 19MM", "", "IV HRAST ENDGRAIN PURE 19MM", "", "IV HRAST ENDGRAIN RAW 19MM", "", "IV HRAST EVOKE DELIGHT 19MM", "", "IV HRAST EVOKE FOSSIL 19MM", "", "IV HRAST EVOKE SUNSET 19MM", "", "IV HRAST EVOKE TREND 19MM", "", "IV HRAST MOCVARNI 19MM", "", "IV HRAST MOCVARNI 25MM", "", "IV HRAST NATUR ANTIQUE 19MM", "", "IV HRAST NATUR CLASSIC 19MM", "", "IV HRAST NATUR GRUBI 19MM", "", "IV HRAST NATUR SVIJETLI 19MM", "", "IV HRAST ONTARIO 19MM", "", "IV HRAST PAINTED EARTH 19MM", "", "IV HRAST PRIRODNI 19MM", "", "IV HRAST ROOSEVELT 19MM", "", "IV HRAST SALZBURG FRESH 19MM", "", "IV HRAST SALZBURG MODERN 19MM", "", "IV HRAST SANREMO BRONCA 19MM", "", "IV HRAST SANREMO CLASSIC 19MM", "", "IV HRAST SANREMO KRISTAL 8MM", "", "IV HRAST SANREMO KRISTAL 19MM", "", "IV HRAST SANREMO NATUR 19MM", "", "IV HRAST SANREMO PJESCANI 8MM", "", "IV HRAST SANREMO PJESCANI 19MM", "", "IV HRAST SANREMO TERRA 19MM", "", "IV HRAST SANREMO TOBACCO 19MM", "", "IV HRAST SONOMA 18MM", "", "IV HRAST SONOMA 25MM", "", "IV IVORY 19MM", "", "IV JASEN COIMBRA 19MM", "", "IV JASEN COIMBRA 25MM", "", "IV JAVOR MURNAU 19MM", "", "IV JAVOR MURNAU 25MM", "", "IV JELA 19MM", "", "IV LAVARE 10MM", "", "IV LAVARE 19MM", "", "IV LAVARE 25MM", "", "IV LEVI 18MM", "", "IV MAHAGONIJ SAPELI 19MM", "", "IV METALIC 19MM", "", "IV METALIC GT 19MM", "", "IV MONTE BOR 18MM", "", "IV MOSS GREEN 19MM", "", "IV NERO ASSOLUTO SCOTTISH 19MM", "", "IV OKSID 19MM", "", "IV OKSID TAMNO SMEDJI 19MM", "", "IV ORAH SICILIJA 19MM", "", "IV ORAH SICILIJA 25MM", "", "IV PATINA BRONZE 18MM", "", "IV PETROL 19MM", "", "IV PIETRA GREY 19MM", "", "IV PRADO AGATE GREY 18MM", "", "IV PRADO ALU GREY 18MM", "", "IV RUSTY IRON 19MM", "", "IV RUSTY IRON OCEAN 19MM", "", "IV SALOON 18MM", "", "IV SIVA SVIJETLA 18MM", "", "IV SIVA SVJETLA 25MM", "", "IV SIVA TAMNA 19MM", "", "IV SIVA TAMNA 25MM", "", "IV SLONOVA KOST 18MM", "", "IV SLONOVA KOST SJAJ 19MM", "", "IV STORM GREY 19MM", "", "IV SUNSET ORANGE 19MM", "", "IV TAUPE 19MM", "", "IV TAUPE GOD 19MM", "", "IV TEKSTIL ATLAS 19MM", "", "IV TEKSTIL GRAFIT 19MM", "", "IV TERRE 19MM", "", "IV TIKOVINA MAKALO 19MM", "", "IV TITAN 19MM", "", "IV TITAN ANTRACIT 19MM", "", "IV TREŠNJA ACCO 19MM", "", "IV TREŠNJA ACCO 25MM", "", "IV VERDE 19MM", "", "IV WENGE GONDOU 19MM", "", "IV WENGE GONDOU 25MM", "", "MDF BIJELI 3MM", "", "MDF CRNI 3MM", "", "PVC BIJELI MAT VSM-01 18MM", "", "PVC BIJELI SJAJ VHG-01 18MM", "", "PVC CRNI SJAJ VHG-02 18MM", "", "PVC GALAXY ANTRACIT VHG-12 18MM", "", "PVC GALAXY BIJELA VHG-10 18MM", "", "PVC GALAXY KREM VHG-11 18MM", "", "PVC KAŠMIR SJAJ  VHG-06 18MM", "", "PVC KAŠMIR VSM-06 18MM", "", "PVC STONE GREY VSM-05 18MM", "", "PVC STORM GREY VSM-04 18MM", "", "R.P. ANTRACIT", "", "R.P. ARABESCATO", "", "R.P. ARCTIS", "", "R.P. ARDESIA", "", "R.P. ATLANTIC STONE GRAPHITE", "", "R.P. ATLANTIC STONE STEEL", "", "R.P. BETON ART", "", "R.P. BETON ART OPAL GREY", "", "R.P. BETON ART PEARL GREY", "", "R.P. BIJELA MAT", "", "R.P. BIJELA SJAJ", "", "R.P. BLACK SKY DARK", "", "R.P. BLACK SKY LIGHT", "", "R.P. BOR ARIZONA", "", "R.P. BOR LARAMIE", "", "R.P. CHEPE", "", "R.P. CONCRETE ANTHRACITE", "", "R.P. CORTENSTEEL", "", "R.P. HEMLOCK LAVA", "", "R.P. HRAST ALPSKI SNJEZNI", "", "R.P. HRAST ANTIQUE EXPRESSIVE", "", "R.P. HRAST CHALET", "", "R.P. HRAST ENDGRAIN CLASSIC", "", "R.P. HRAST ENDGRAIN COGNAC", "", "R.P. HRAST ENDGRAIN RAW", "", "R.P. HRAST EVOKE CLASSIC", "", "R.P. HRAST EVOKE SUNSET", "", "R.P. HRAST NATUR SVIJETLI", "", "R.P. HRAST ROOSEVELT", "", "R.P. HRAST SANREMO PJEŠCANI", "", "R.P. HRAST SONOMA SVIJETLI", "", "R.P. MOCCA", "", "R.P. NERO ASSOLUTO SCOTTISH", "", "R.P. OKSID", "", "R.P. OKSID TAMNO SMEÐI", "", "R.P. OLDSTONE", "", "R.P. ORAH ALMOND EXPRESSIVE", "", "R.P. ORAH BUTCHERBLOCK", "", "R.P. PIETRA GREY MAT", "", "R.P. PIETRA GREY SJAJ", "", "R.P. PRIRODNI KAMEN", "", "R.P. RAVENA SIVA", "", "R.P. RUSTY IRON", "", "R.P. RUSTY IRON OCEAN", "", "R.P. SAHARA", "", "R.P. STEEL GREY COFFEE", "", "R.P. STEEL GREY OCEAN", "", "R.P. TABACCO", "", "R.P. TIBUR", "", "R.P. TITAN"})
        Me.cmbMATERIJAL.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbMATERIJAL.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbMATERIJAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbMATERIJAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbMATERIJAL.FormattingEnabled = True
        Me.cmbMATERIJAL.Items.AddRange(New Object() {"", "AK ANTHRACITE SJAJ VA-110 18MM", "", "AK BIJELI SJAJ VA-101 18MM", "", "AK BROWN SJAJ VA-108 18MM", "", "AK CAPUCCINO SJAJ VA-109 18MM", "", "AK CREAM SJAJ VA-103 18MM", "", "AK CRNI SJAJ VA-102 18MM", "", "AK DAMSON SJAJ VA-106 18MM", "", "AK MAROON SJAJ VA-105 18MM", "", "AK RED SJAJ VA-104 18MM", "", "IV ACAI 19MM", "", "IV ADOBE GREY 19MM", "", "IV AHAT SIVI OM 19MM", "", "IV ARISTO 18MM", "", "IV ATLANTIC STONE GRAFIT 19MM", "", "IV BASALT 19MM", "", "IV BASALT OM 19MM", "", "IV BETON ART BIJELI 19MM", "", "IV BETON ART OPAL GRAY 19MM", "", "IV BETON ART PEARL GRAY 19MM", "", "IV BIJELI DIJAMANT BS 18MM", "", "IV BIJELI DIJAMANT BS 25MM", "", "IV BIJELI DIJAMANT OM 19MM", "", "IV BIJELI GL 10MM", "", "IV BIJELI GL 18MM", "", "IV BIJELI GOD 19MM", "", "IV BIJELI NK 16MM", "", "IV BIJELI NK 18MM", "", "IV BIJELI NK 25MM", "", "IV BIJELI SJAJ ARCTIC 10MM", "", "IV BIJELI SJAJ ARCTIC 19MM", "", "IV BIJELI SJAJ ARCTIC 25MM", "", "IV BIJELI SJAJ HG 18MM", "", "IV BIJELI SJAJ SG 19MM", "", "IV BLACK BLUE OM 19MM", "", "IV BLACK GREEN 19MM", "", "IV BLACK SKY DARK 19MM", "", "IV BLUE AVIO 19MM", "", "IV BRIJEST SANGALLO SHELL 19MM", "", "IV BUKVA CORE 19MM", "", "IV BUKVA PARENA 18MM", "", "IV BUKVA PARENA 25MM", "", "IV BUKVA STADBERG KREMASTI 19MM", "", "IV CERAMIC RED 19MM", "", "IV CHAMPAGNE 19MM", "", "IV CHEPE 19MM", "", "IV CORTENSTEEL 19 MM", "", "IV CRNI NK 19MM", "", "IV CRNI NK 25MM", "", "IV CRNI GOD 19MM", "", "IV CROSS BRASS 19MM", "", "IV CROSS STEEL 19MM", "", "IV HEMLOCK LAVA 19MM", "", "IV HEMLOCK WETLAND 19MM", "", "IV HISTORIC CORNWALL 19MM", "", "IV HRAST ALPSKI SNJEZNI 19MM", "", "IV HRAST AMAZONA 10MM", "", "IV HRAST AMAZONA 19MM", "", "IV HRAST AMAZONA 25MM", "", "IV HRAST AMAZONA SV. 19MM", "", "IV HRAST ANTIQUE EXPRESSIVE 19MM", "", "IV HRAST CHALET 19MM", "", "IV HRAST CRNIKA 19MM", "", "IV HRAST CRNIKA 25MM", "", "IV HRAST DIVLJI 19MM", "", "IV HRAST DIVLJI 25MM", "", "IV HRAST ELEGANT 19MM", "", "IV HRAST ENDGRAIN CLASSIC 19MM", "", "IV HRAST ENDGRAIN COGNAC 19MM", "", "IV HRAST ENDGRAIN DELIGHT 19MM", "", "IV HRAST ENDGRAIN ELEGANCE 19MM", "", "IV HRAST ENDGRAIN PURE 19MM", "", "IV HRAST ENDGRAIN RAW 19MM", "", "IV HRAST EVOKE DELIGHT 19MM", "", "IV HRAST EVOKE FOSSIL 19MM", "", "IV HRAST EVOKE SUNSET 19MM", "", "IV HRAST EVOKE TREND 19MM", "", "IV HRAST MOCVARNI 19MM", "", "IV HRAST MOCVARNI 25MM", "", "IV HRAST NATUR ANTIQUE 19MM", "", "IV HRAST NATUR CLASSIC 19MM", "", "IV HRAST NATUR GRUBI 19MM", "", "IV HRAST NATUR SVIJETLI 19MM", "", "IV HRAST ONTARIO 19MM", "", "IV HRAST PAINTED EARTH 19MM", "", "IV HRAST PRIRODNI 19MM", "", "IV HRAST ROOSEVELT 19MM", "", "IV HRAST SALZBURG FRESH 19MM", "", "IV HRAST SALZBURG MODERN 19MM", "", "IV HRAST SANREMO BRONCA 19MM", "", "IV HRAST SANREMO CLASSIC 19MM", "", "IV HRAST SANREMO KRISTAL 8MM", "", "IV HRAST SANREMO KRISTAL 19MM", "", "IV HRAST SANREMO NATUR 19MM", "", "IV HRAST SANREMO PJESCANI 8MM", "", "IV HRAST SANREMO PJESCANI 19MM", "", "IV HRAST SANREMO TERRA 19MM", "", "IV HRAST SANREMO TOBACCO 19MM", "", "IV HRAST SONOMA 18MM", "", "IV HRAST SONOMA 25MM", "", "IV IVORY 19MM", "", "IV JASEN COIMBRA 19MM", "", "IV JASEN COIMBRA 25MM", "", "IV JAVOR MURNAU 19MM", "", "IV JAVOR MURNAU 25MM", "", "IV JELA 19MM", "", "IV LAVARE 10MM", "", "IV LAVARE 19MM", "", "IV LAVARE 25MM", "", "IV LEVI 18MM", "", "IV MAHAGONIJ SAPELI 19MM", "", "IV METALIC 19MM", "", "IV METALIC GT 19MM", "", "IV MONTE BOR 18MM", "", "IV MOSS GREEN 19MM", "", "IV NERO ASSOLUTO SCOTTISH 19MM", "", "IV OKSID 19MM", "", "IV OKSID TAMNO SMEDJI 19MM", "", "IV ORAH SICILIJA 19MM", "", "IV ORAH SICILIJA 25MM", "", "IV PATINA BRONZE 18MM", "", "IV PETROL 19MM", "", "IV PIETRA GREY 19MM", "", "IV PRADO AGATE GREY 18MM", "", "IV PRADO ALU GREY 18MM", "", "IV RUSTY IRON 19MM", "", "IV RUSTY IRON OCEAN 19MM", "", "IV SALOON 18MM", "", "IV SIVA SVIJETLA 18MM", "", "IV SIVA SVJETLA 25MM", "", "IV SIVA TAMNA 19MM", "", "IV SIVA TAMNA 25MM", "", "IV SLONOVA KOST 18MM", "", "IV SLONOVA KOST SJAJ 19MM", "", "IV STORM GREY 19MM", "", "IV SUNSET ORANGE 19MM", "", "IV TAUPE 19MM", "", "IV TAUPE GOD 19MM", "", "IV TEKSTIL ATLAS 19MM", "", "IV TEKSTIL GRAFIT 19MM", "", "IV TERRE 19MM", "", "IV TIKOVINA MAKALO 19MM", "", "IV TITAN 19MM", "", "IV TITAN ANTRACIT 19MM", "", "IV TREŠNJA ACCO 19MM", "", "IV TREŠNJA ACCO 25MM", "", "IV VERDE 19MM", "", "IV WENGE GONDOU 19MM", "", "IV WENGE GONDOU 25MM", "", "MDF BIJELI 3MM", "", "MDF CRNI 3MM", "", "PVC BIJELI MAT VSM-01 18MM", "", "PVC BIJELI SJAJ VHG-01 18MM", "", "PVC CRNI SJAJ VHG-02 18MM", "", "PVC GALAXY ANTRACIT VHG-12 18MM", "", "PVC GALAXY BIJELA VHG-10 18MM", "", "PVC GALAXY KREM VHG-11 18MM", "", "PVC KAŠMIR SJAJ  VHG-06 18MM", "", "PVC KAŠMIR VSM-06 18MM", "", "PVC STONE GREY VSM-05 18MM", "", "PVC STORM GREY VSM-04 18MM", "", "R.P. ANTRACIT", "", "R.P. ARABESCATO", "", "R.P. ARCTIS", "", "R.P. ARDESIA", "", "R.P. ATLANTIC STONE GRAPHITE", "", "R.P. ATLANTIC STONE STEEL", "", "R.P. BETON ART", "", "R.P. BETON ART OPAL GREY", "", "R.P. BETON ART PEARL GREY", "", "R.P. BIJELA MAT", "", "R.P. BIJELA SJAJ", "", "R.P. BLACK SKY DARK", "", "R.P. BLACK SKY LIGHT", "", "R.P. BOR ARIZONA", "", "R.P. BOR LARAMIE", "", "R.P. CHEPE", "", "R.P. CONCRETE ANTHRACITE", "", "R.P. CORTENSTEEL", "", "R.P. HEMLOCK LAVA", "", "R.P. HRAST ALPSKI SNJEZNI", "", "R.P. HRAST ANTIQUE EXPRESSIVE", "", "R.P. HRAST CHALET", "", "R.P. HRAST ENDGRAIN CLASSIC", "", "R.P. HRAST ENDGRAIN COGNAC", "", "R.P. HRAST ENDGRAIN RAW", "", "R.P. HRAST EVOKE CLASSIC", "", "R.P. HRAST EVOKE SUNSET", "", "R.P. HRAST NATUR SVIJETLI", "", "R.P. HRAST ROOSEVELT", "", "R.P. HRAST SANREMO PJEŠCANI", "", "R.P. HRAST SONOMA SVIJETLI", "", "R.P. MOCCA", "", "R.P. NERO ASSOLUTO SCOTTISH", "", "R.P. OKSID", "", "R.P. OKSID TAMNO SMEÐI", "", "R.P. OLDSTONE", "", "R.P. ORAH ALMOND EXPRESSIVE", "", "R.P. ORAH BUTCHERBLOCK", "", "R.P. PIETRA GREY MAT", "", "R.P. PIETRA GREY SJAJ", "", "R.P. PRIRODNI KAMEN", "", "R.P. RAVENA SIVA", "", "R.P. RUSTY IRON", "", "R.P. RUSTY IRON OCEAN", "", "R.P. SAHARA", "", "R.P. STEEL GREY COFFEE", "", "R.P. STEEL GREY OCEAN", "", "R.P. TABACCO", "", "R.P. TIBUR", "", "R.P. TITAN"})
        Me.cmbMATERIJAL.Location = New System.Drawing.Point(6, 75)
        Me.cmbMATERIJAL.Name = "cmbMATERIJAL"
        Me.cmbMATERIJAL.Size = New System.Drawing.Size(305, 24)
        Me.cmbMATERIJAL.TabIndex = 14
        Me.cmbMATERIJAL.TabStop = False
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.BackColor = System.Drawing.Color.Silver
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button5.Location = New System.Drawing.Point(1353, 122)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 21)
        Me.Button5.TabIndex = 42
        Me.Button5.TabStop = False
        Me.Button5.Text = "UPUTE"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'btnIZLAZ
        '
        Me.btnIZLAZ.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIZLAZ.BackColor = System.Drawing.Color.Gray
        Me.btnIZLAZ.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnIZLAZ.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnIZLAZ.ForeColor = System.Drawing.Color.Red
        Me.btnIZLAZ.Location = New System.Drawing.Point(8, 547)
        Me.btnIZLAZ.Name = "btnIZLAZ"
        Me.btnIZLAZ.Size = New System.Drawing.Size(75, 33)
        Me.btnIZLAZ.TabIndex = 23
        Me.btnIZLAZ.TabStop = False
        Me.btnIZLAZ.Text = "IZLAZ"
        Me.btnIZLAZ.UseVisualStyleBackColor = False
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.InitialDirectory = "C:\PPLISTE\"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(19, 1)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(43, 15)
        Me.Label11.TabIndex = 41
        Me.Label11.Text = "ALATI"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(1, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 9)
        Me.Label12.TabIndex = 45
        Me.Label12.Text = "VODILICE LADICA"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Green
        Me.Label13.Location = New System.Drawing.Point(19, 131)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 9)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "AVENTOS"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Green
        Me.Label14.Location = New System.Drawing.Point(24, 230)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 9)
        Me.Label14.TabIndex = 49
        Me.Label14.Text = "EMUCA"
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel6.Controls.Add(Me.Label15)
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Location = New System.Drawing.Point(3, 3)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(84, 21)
        Me.Panel6.TabIndex = 42
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(144, 1)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(90, 15)
        Me.Label15.TabIndex = 10
        Me.Label15.Text = "KANTIRANJE"
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.Transparent
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel7.Controls.Add(Me.Label17)
        Me.Panel7.Controls.Add(Me.Panel6)
        Me.Panel7.Controls.Add(Me.Button4)
        Me.Panel7.Controls.Add(Me.Label14)
        Me.Panel7.Controls.Add(Me.btnVODILICE)
        Me.Panel7.Controls.Add(Me.btnIZLAZ)
        Me.Panel7.Controls.Add(Me.Label12)
        Me.Panel7.Controls.Add(Me.btnEMUCA)
        Me.Panel7.Controls.Add(Me.btnAVENTOS)
        Me.Panel7.Controls.Add(Me.Label13)
        Me.Panel7.Location = New System.Drawing.Point(1354, 149)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(94, 591)
        Me.Panel7.TabIndex = 43
        '
        'Label17
        '
        Me.Label17.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Green
        Me.Label17.Location = New System.Drawing.Point(20, 440)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 9)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "BUSENJE"
        '
        'Button4
        '
        Me.Button4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.BackColor = System.Drawing.Color.Transparent
        Me.Button4.BackgroundImage = My.Resources.Resources.BUSENJE3
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(3, 458)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(84, 71)
        Me.Button4.TabIndex = 50
        Me.Button4.TabStop = False
        Me.Button4.UseVisualStyleBackColor = False
        '
        'btnVODILICE
        '
        Me.btnVODILICE.BackColor = System.Drawing.Color.Transparent
        Me.btnVODILICE.BackgroundImage = My.Resources.Resources.btnVODILICE_SLIKA
        Me.btnVODILICE.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVODILICE.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnVODILICE.Location = New System.Drawing.Point(3, 49)
        Me.btnVODILICE.Name = "btnVODILICE"
        Me.btnVODILICE.Size = New System.Drawing.Size(84, 71)
        Me.btnVODILICE.TabIndex = 41
        Me.btnVODILICE.TabStop = False
        Me.btnVODILICE.UseVisualStyleBackColor = False
        '
        'btnEMUCA
        '
        Me.btnEMUCA.BackColor = System.Drawing.Color.Transparent
        Me.btnEMUCA.BackgroundImage = My.Resources.Resources.btnEMUCA_SLIKA
        Me.btnEMUCA.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEMUCA.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEMUCA.Location = New System.Drawing.Point(3, 248)
        Me.btnEMUCA.Name = "btnEMUCA"
        Me.btnEMUCA.Size = New System.Drawing.Size(84, 71)
        Me.btnEMUCA.TabIndex = 48
        Me.btnEMUCA.TabStop = False
        Me.btnEMUCA.UseVisualStyleBackColor = False
        '
        'btnAVENTOS
        '
        Me.btnAVENTOS.BackColor = System.Drawing.Color.Transparent
        Me.btnAVENTOS.BackgroundImage = My.Resources.Resources.btnAVENTOS_SLIKA
        Me.btnAVENTOS.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnAVENTOS.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnAVENTOS.Location = New System.Drawing.Point(3, 149)
        Me.btnAVENTOS.Name = "btnAVENTOS"
        Me.btnAVENTOS.Size = New System.Drawing.Size(84, 71)
        Me.btnAVENTOS.TabIndex = 46
        Me.btnAVENTOS.TabStop = False
        Me.btnAVENTOS.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button6.BackColor = System.Drawing.Color.Silver
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(1353, 12)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(95, 21)
        Me.Button6.TabIndex = 44
        Me.Button6.TabStop = False
        Me.Button6.Text = "KORISNIK"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.LOGO2
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox2.Location = New System.Drawing.Point(1353, 40)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(93, 74)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 42
        Me.PictureBox2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightGray
        Me.ClientSize = New System.Drawing.Size(1454, 747)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PANELI PROJEKT"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
