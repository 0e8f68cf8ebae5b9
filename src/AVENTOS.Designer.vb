<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AVENTOS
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AVENTOS))
        Me.ptbAVENTOS = New System.Windows.Forms.PictureBox()
        Me.chbHKS = New System.Windows.Forms.CheckBox()
        Me.chbHK = New System.Windows.Forms.CheckBox()
        Me.chbHF = New System.Windows.Forms.CheckBox()
        Me.chbHL = New System.Windows.Forms.CheckBox()
        Me.txtAVENTOS = New System.Windows.Forms.TextBox()
        Me.txtNAPOMENAVISINA = New System.Windows.Forms.TextBox()
        Me.txtNAPOMENASIRINA = New System.Windows.Forms.TextBox()
        Me.txtSIRINAKORPUSA = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtVISINAKORPUSA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFAKTORSNAGE = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSIFRAFS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSIFRADP = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        CType(Me.ptbAVENTOS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ptbAVENTOS
        '
        Me.ptbAVENTOS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ptbAVENTOS.Location = New System.Drawing.Point(451, 12)
        Me.ptbAVENTOS.Name = "ptbAVENTOS"
        Me.ptbAVENTOS.Size = New System.Drawing.Size(239, 204)
        Me.ptbAVENTOS.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ptbAVENTOS.TabIndex = 1
        Me.ptbAVENTOS.TabStop = False
        '
        'chbHKS
        '
        Me.chbHKS.AutoSize = True
        Me.chbHKS.BackColor = System.Drawing.Color.Transparent
        Me.chbHKS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbHKS.Location = New System.Drawing.Point(543, 320)
        Me.chbHKS.Name = "chbHKS"
        Me.chbHKS.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbHKS.Size = New System.Drawing.Size(147, 20)
        Me.chbHKS.TabIndex = 2
        Me.chbHKS.Text = "HKS/HKS TIP-ON"
        Me.chbHKS.UseVisualStyleBackColor = False
        '
        'chbHK
        '
        Me.chbHK.AutoSize = True
        Me.chbHK.BackColor = System.Drawing.Color.Transparent
        Me.chbHK.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbHK.Location = New System.Drawing.Point(563, 357)
        Me.chbHK.Name = "chbHK"
        Me.chbHK.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbHK.Size = New System.Drawing.Size(127, 20)
        Me.chbHK.TabIndex = 4
        Me.chbHK.Text = "HK/HK TIP-ON"
        Me.chbHK.UseVisualStyleBackColor = False
        '
        'chbHF
        '
        Me.chbHF.AutoSize = True
        Me.chbHF.BackColor = System.Drawing.Color.Transparent
        Me.chbHF.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbHF.Location = New System.Drawing.Point(643, 397)
        Me.chbHF.Name = "chbHF"
        Me.chbHF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbHF.Size = New System.Drawing.Size(47, 20)
        Me.chbHF.TabIndex = 6
        Me.chbHF.Text = "HF"
        Me.chbHF.UseVisualStyleBackColor = False
        '
        'chbHL
        '
        Me.chbHL.AutoSize = True
        Me.chbHL.BackColor = System.Drawing.Color.Transparent
        Me.chbHL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chbHL.Location = New System.Drawing.Point(643, 438)
        Me.chbHL.Name = "chbHL"
        Me.chbHL.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.chbHL.Size = New System.Drawing.Size(46, 20)
        Me.chbHL.TabIndex = 7
        Me.chbHL.Text = "HL"
        Me.chbHL.UseVisualStyleBackColor = False
        '
        'txtAVENTOS
        '
        Me.txtAVENTOS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtAVENTOS.Location = New System.Drawing.Point(70, 12)
        Me.txtAVENTOS.Name = "txtAVENTOS"
        Me.txtAVENTOS.Size = New System.Drawing.Size(313, 22)
        Me.txtAVENTOS.TabIndex = 8
        Me.txtAVENTOS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNAPOMENAVISINA
        '
        Me.txtNAPOMENAVISINA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNAPOMENAVISINA.ForeColor = System.Drawing.Color.Red
        Me.txtNAPOMENAVISINA.Location = New System.Drawing.Point(166, 397)
        Me.txtNAPOMENAVISINA.Name = "txtNAPOMENAVISINA"
        Me.txtNAPOMENAVISINA.Size = New System.Drawing.Size(340, 22)
        Me.txtNAPOMENAVISINA.TabIndex = 9
        Me.txtNAPOMENAVISINA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNAPOMENASIRINA
        '
        Me.txtNAPOMENASIRINA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtNAPOMENASIRINA.ForeColor = System.Drawing.Color.Red
        Me.txtNAPOMENASIRINA.Location = New System.Drawing.Point(166, 435)
        Me.txtNAPOMENASIRINA.Name = "txtNAPOMENASIRINA"
        Me.txtNAPOMENASIRINA.Size = New System.Drawing.Size(340, 22)
        Me.txtNAPOMENASIRINA.TabIndex = 10
        Me.txtNAPOMENASIRINA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSIRINAKORPUSA
        '
        Me.txtSIRINAKORPUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIRINAKORPUSA.Location = New System.Drawing.Point(112, 75)
        Me.txtSIRINAKORPUSA.Name = "txtSIRINAKORPUSA"
        Me.txtSIRINAKORPUSA.Size = New System.Drawing.Size(110, 22)
        Me.txtSIRINAKORPUSA.TabIndex = 11
        Me.txtSIRINAKORPUSA.Text = "0"
        Me.txtSIRINAKORPUSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(35, 78)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(58, 16)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "SIRINA"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(35, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 16)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "VISINA"
        '
        'txtVISINAKORPUSA
        '
        Me.txtVISINAKORPUSA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVISINAKORPUSA.Location = New System.Drawing.Point(112, 129)
        Me.txtVISINAKORPUSA.Name = "txtVISINAKORPUSA"
        Me.txtVISINAKORPUSA.Size = New System.Drawing.Size(110, 22)
        Me.txtVISINAKORPUSA.TabIndex = 13
        Me.txtVISINAKORPUSA.Text = "0"
        Me.txtVISINAKORPUSA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(242, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 15
        Me.Label3.Text = "mm"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(242, 133)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(32, 16)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "mm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(242, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 16)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "(FAKTOR SNAGE)"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(35, 218)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 16)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "LF ="
        '
        'txtFAKTORSNAGE
        '
        Me.txtFAKTORSNAGE.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFAKTORSNAGE.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtFAKTORSNAGE.Location = New System.Drawing.Point(78, 215)
        Me.txtFAKTORSNAGE.Name = "txtFAKTORSNAGE"
        Me.txtFAKTORSNAGE.Size = New System.Drawing.Size(144, 22)
        Me.txtFAKTORSNAGE.TabIndex = 17
        Me.txtFAKTORSNAGE.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(242, 257)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(178, 16)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "(SPREMNIK ENERGIJE )"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(15, 256)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 16)
        Me.Label8.TabIndex = 21
        Me.Label8.Text = "SIFRA"
        '
        'txtSIFRAFS
        '
        Me.txtSIFRAFS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIFRAFS.Location = New System.Drawing.Point(78, 253)
        Me.txtSIFRAFS.Name = "txtSIFRAFS"
        Me.txtSIFRAFS.Size = New System.Drawing.Size(144, 22)
        Me.txtSIFRAFS.TabIndex = 20
        Me.txtSIFRAFS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Red
        Me.Label9.Location = New System.Drawing.Point(104, 466)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(457, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "*Ukoliko je faktor snage na granicnoj vrijednosti naruciti jaci spremnik energije." & _
            ""
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(217, 509)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(233, 23)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "IZRACUNAJ"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(242, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(178, 16)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "(DUZINA PRIHVATNIKA)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(15, 297)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 16)
        Me.Label11.TabIndex = 26
        Me.Label11.Text = "SIFRA"
        '
        'txtSIFRADP
        '
        Me.txtSIFRADP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIFRADP.Location = New System.Drawing.Point(78, 294)
        Me.txtSIFRADP.Name = "txtSIFRADP"
        Me.txtSIFRADP.Size = New System.Drawing.Size(144, 22)
        Me.txtSIFRADP.TabIndex = 25
        Me.txtSIFRADP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(35, 106)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(223, 13)
        Me.Label12.TabIndex = 28
        Me.Label12.Text = "     *Ne podrzava.Pogledaj napomene!"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Red
        Me.Label13.Location = New System.Drawing.Point(35, 162)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(223, 13)
        Me.Label13.TabIndex = 29
        Me.Label13.Text = "     *Ne podrzava.Pogledaj napomene!"
        '
        'AVENTOS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.AVENTOS_POCETNA
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(702, 544)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSIFRADP)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtSIFRAFS)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtFAKTORSNAGE)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtVISINAKORPUSA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSIRINAKORPUSA)
        Me.Controls.Add(Me.txtNAPOMENASIRINA)
        Me.Controls.Add(Me.txtNAPOMENAVISINA)
        Me.Controls.Add(Me.txtAVENTOS)
        Me.Controls.Add(Me.chbHL)
        Me.Controls.Add(Me.chbHF)
        Me.Controls.Add(Me.chbHK)
        Me.Controls.Add(Me.chbHKS)
        Me.Controls.Add(Me.ptbAVENTOS)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "AVENTOS"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AVENTOS"
        CType(Me.ptbAVENTOS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ptbAVENTOS As System.Windows.Forms.PictureBox
    Friend WithEvents chbHKS As System.Windows.Forms.CheckBox
    Friend WithEvents chbHK As System.Windows.Forms.CheckBox
    Friend WithEvents chbHF As System.Windows.Forms.CheckBox
    Friend WithEvents chbHL As System.Windows.Forms.CheckBox
    Friend WithEvents txtAVENTOS As System.Windows.Forms.TextBox
    Friend WithEvents txtNAPOMENAVISINA As System.Windows.Forms.TextBox
    Friend WithEvents txtNAPOMENASIRINA As System.Windows.Forms.TextBox
    Friend WithEvents txtSIRINAKORPUSA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtVISINAKORPUSA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtFAKTORSNAGE As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSIFRAFS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSIFRADP As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
