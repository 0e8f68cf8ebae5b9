<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VODILICE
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VODILICE))
        Me.cmbVODILICA = New System.Windows.Forms.ComboBox()
        Me.txtSIRINAVOD = New System.Windows.Forms.TextBox()
        Me.txtDUBINAVOD = New System.Windows.Forms.TextBox()
        Me.txtVISINAL = New System.Windows.Forms.TextBox()
        Me.txtSIRINAL = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtSVJETLIOTVOR = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtVODILICA = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.ptbVODILICE = New System.Windows.Forms.PictureBox()
        CType(Me.ptbVODILICE, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbVODILICA
        '
        Me.cmbVODILICA.AutoCompleteCustomSource.AddRange(New String() {"METABOX FDS 54x500", "", "METABOX FDS 86x300", "", "METABOX FDS 86x350", "", "METABOX FDS 86x400", "", "METABOX FDS 86x450", "", "METABOX FDS 86x500", "", "METABOX FDS 118x300", "", "METABOX FDS 118x350", "", "METABOX FDS 118x400", "", "METABOX FDS 118x450", "", "METABOX FDS 118x500", "", "METABOX FDS 150x300", "", "METABOX FDS 150x350", "", "METABOX FDS 150x400", "", "METABOX FDS 150x450", "", "METABOX FDS 150x500", "", "TANDEMBOX BLUM ANTARO C 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO C 500MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 500MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 500MM - KOMPLET", "", "TANDEMBOX FDS 300", "", "TANDEMBOX FDS 300 PUSH-OPEN", "", "TANDEMBOX FDS 350", "", "TANDEMBOX FDS 350B", "", "TANDEMBOX FDS 350D", "", "TANDEMBOX FDS 350 B PUSH OPEN", "", "TANDEMBOX FDS 350 D PUSH OPEN", "", "TANDEMBOX FDS 400A", "", "TANDEMBOX FDS 400B", "", "TANDEMBOX FDS 400D", "", "TANDEMBOX FDS 400 PUSH OPEN", "", "TANDEMBOX FDS 400B PUSH OPEN", "", "TANDEMBOX FDS 400D PUSH OPEN", "", "TANDEMBOX FDS 450", "", "TANDEMBOX FDS 450B", "", "TANDEMBOX FDS 450D", "", "TANDEMBOX FDS 450A PUSH OPEN", "", "TANDEMBOX FDS 450B  PUSH OPEN", "", "TANDEMBOX FDS 450 D PUSH OPEN", "", "TANDEMBOX FDS 500A", "", "TANDEMBOX FDS 500B", "", "TANDEMBOX FDS 500D", "", "TANDEMBOX FDS 500A PUSH-OPEN", "", "TANDEMBOX FDS 500B PUSH-OPEN", "", "TANDEMBOX FDS 500D PUSH-OPEN", "", "VODILICA LADICA 250", "", "VODILICA LADICA 300", "", "VODILICA LADICA 350", "", "VODILICA LADICA 400", "", "VODILICA LADICA 450", "", "VODILICA LADICA 500", "", "VODILICA SMART SLIDE 250", "", "VODILICA SMART SLIDE 300", "", "VODILICA SMART SLIDE 350", "", "VODILICA SMART SLIDE 400", "", "VODILICA SMART SLIDE 450", "", "VODILICA SMART SLIDE 500"})
        Me.cmbVODILICA.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.cmbVODILICA.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        Me.cmbVODILICA.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmbVODILICA.FormattingEnabled = True
        Me.cmbVODILICA.Items.AddRange(New Object() {"METABOX FDS 54x500", "", "METABOX FDS 86x300", "", "METABOX FDS 86x350", "", "METABOX FDS 86x400", "", "METABOX FDS 86x450", "", "METABOX FDS 86x500", "", "METABOX FDS 118x300", "", "METABOX FDS 118x350", "", "METABOX FDS 118x400", "", "METABOX FDS 118x450", "", "METABOX FDS 118x500", "", "METABOX FDS 150x300", "", "METABOX FDS 150x350", "", "METABOX FDS 150x400", "", "METABOX FDS 150x450", "", "METABOX FDS 150x500", "", "TANDEMBOX BLUM ANTARO C 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO C 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO C 500MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO D 500MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 400MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 450MM - KOMPLET", "", "TANDEMBOX BLUM ANTARO M 500MM - KOMPLET", "", "TANDEMBOX FDS 300", "", "TANDEMBOX FDS 300 PUSH-OPEN", "", "TANDEMBOX FDS 350", "", "TANDEMBOX FDS 350B", "", "TANDEMBOX FDS 350D", "", "TANDEMBOX FDS 350 B PUSH OPEN", "", "TANDEMBOX FDS 350 D PUSH OPEN", "", "TANDEMBOX FDS 400A", "", "TANDEMBOX FDS 400B", "", "TANDEMBOX FDS 400D", "", "TANDEMBOX FDS 400 PUSH OPEN", "", "TANDEMBOX FDS 400B PUSH OPEN", "", "TANDEMBOX FDS 400D PUSH OPEN", "", "TANDEMBOX FDS 450", "", "TANDEMBOX FDS 450B", "", "TANDEMBOX FDS 450D", "", "TANDEMBOX FDS 450A PUSH OPEN", "", "TANDEMBOX FDS 450B  PUSH OPEN", "", "TANDEMBOX FDS 450 D PUSH OPEN", "", "TANDEMBOX FDS 500A", "", "TANDEMBOX FDS 500B", "", "TANDEMBOX FDS 500D", "", "TANDEMBOX FDS 500A PUSH-OPEN", "", "TANDEMBOX FDS 500B PUSH-OPEN", "", "TANDEMBOX FDS 500D PUSH-OPEN", "", "VODILICA LADICA 250", "", "VODILICA LADICA 300", "", "VODILICA LADICA 350", "", "VODILICA LADICA 400", "", "VODILICA LADICA 450", "", "VODILICA LADICA 500", "", "VODILICA SMART SLIDE 250", "", "VODILICA SMART SLIDE 300", "", "VODILICA SMART SLIDE 350", "", "VODILICA SMART SLIDE 400", "", "VODILICA SMART SLIDE 450", "", "VODILICA SMART SLIDE 500"})
        Me.cmbVODILICA.Location = New System.Drawing.Point(121, 10)
        Me.cmbVODILICA.Name = "cmbVODILICA"
        Me.cmbVODILICA.Size = New System.Drawing.Size(478, 21)
        Me.cmbVODILICA.TabIndex = 0
        '
        'txtSIRINAVOD
        '
        Me.txtSIRINAVOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIRINAVOD.Location = New System.Drawing.Point(210, 421)
        Me.txtSIRINAVOD.Name = "txtSIRINAVOD"
        Me.txtSIRINAVOD.ReadOnly = True
        Me.txtSIRINAVOD.Size = New System.Drawing.Size(87, 22)
        Me.txtSIRINAVOD.TabIndex = 2
        Me.txtSIRINAVOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDUBINAVOD
        '
        Me.txtDUBINAVOD.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDUBINAVOD.Location = New System.Drawing.Point(394, 421)
        Me.txtDUBINAVOD.Name = "txtDUBINAVOD"
        Me.txtDUBINAVOD.ReadOnly = True
        Me.txtDUBINAVOD.Size = New System.Drawing.Size(87, 22)
        Me.txtDUBINAVOD.TabIndex = 3
        Me.txtDUBINAVOD.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtVISINAL
        '
        Me.txtVISINAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVISINAL.Location = New System.Drawing.Point(394, 461)
        Me.txtVISINAL.Name = "txtVISINAL"
        Me.txtVISINAL.ReadOnly = True
        Me.txtVISINAL.Size = New System.Drawing.Size(87, 22)
        Me.txtVISINAL.TabIndex = 6
        Me.txtVISINAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSIRINAL
        '
        Me.txtSIRINAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSIRINAL.Location = New System.Drawing.Point(210, 461)
        Me.txtSIRINAL.Name = "txtSIRINAL"
        Me.txtSIRINAL.ReadOnly = True
        Me.txtSIRINAL.Size = New System.Drawing.Size(87, 22)
        Me.txtSIRINAL.TabIndex = 5
        Me.txtSIRINAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(81, 425)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 16)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "POD LADICE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(81, 465)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 16)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "LEDJA LADICE"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(183, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(337, 25)
        Me.Button1.TabIndex = 10
        Me.Button1.Text = "IZRACUNAJ"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(289, 324)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(129, 16)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "SVIJETLI OTVOR"
        '
        'txtSVJETLIOTVOR
        '
        Me.txtSVJETLIOTVOR.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.txtSVJETLIOTVOR.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSVJETLIOTVOR.Location = New System.Drawing.Point(302, 375)
        Me.txtSVJETLIOTVOR.Name = "txtSVJETLIOTVOR"
        Me.txtSVJETLIOTVOR.Size = New System.Drawing.Size(87, 22)
        Me.txtSVJETLIOTVOR.TabIndex = 11
        Me.txtSVJETLIOTVOR.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(336, 422)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 20)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "X"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(336, 461)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(21, 20)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "X"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(508, 422)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(37, 20)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "mm"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(508, 461)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 20)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "mm"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(409, 377)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(37, 20)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Gray
        Me.Label9.Location = New System.Drawing.Point(171, 340)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(385, 16)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "(Sirina elementa umanjena za debljinu bocnih stranica)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(36, 50)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "VODILICA:"
        '
        'txtVODILICA
        '
        Me.txtVODILICA.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVODILICA.Location = New System.Drawing.Point(122, 46)
        Me.txtVODILICA.Name = "txtVODILICA"
        Me.txtVODILICA.ReadOnly = True
        Me.txtVODILICA.Size = New System.Drawing.Size(477, 22)
        Me.txtVODILICA.TabIndex = 19
        Me.txtVODILICA.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(198, 489)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 16)
        Me.Label11.TabIndex = 21
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptbVODILICE
        '
        Me.ptbVODILICE.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ptbVODILICE.Location = New System.Drawing.Point(213, 88)
        Me.ptbVODILICE.Name = "ptbVODILICE"
        Me.ptbVODILICE.Size = New System.Drawing.Size(271, 227)
        Me.ptbVODILICE.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.ptbVODILICE.TabIndex = 1
        Me.ptbVODILICE.TabStop = False
        '
        'VODILICE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImage = My.Resources.Resources.VODILICE_POCETNA
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(702, 544)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtVODILICA)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtSVJETLIOTVOR)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtVISINAL)
        Me.Controls.Add(Me.txtSIRINAL)
        Me.Controls.Add(Me.txtDUBINAVOD)
        Me.Controls.Add(Me.txtSIRINAVOD)
        Me.Controls.Add(Me.ptbVODILICE)
        Me.Controls.Add(Me.cmbVODILICA)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "VODILICE"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "VODILICE"
        CType(Me.ptbVODILICE, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbVODILICA As System.Windows.Forms.ComboBox
    Friend WithEvents ptbVODILICE As System.Windows.Forms.PictureBox
    Friend WithEvents txtSIRINAVOD As System.Windows.Forms.TextBox
    Friend WithEvents txtDUBINAVOD As System.Windows.Forms.TextBox
    Friend WithEvents txtVISINAL As System.Windows.Forms.TextBox
    Friend WithEvents txtSIRINAL As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtSVJETLIOTVOR As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtVODILICA As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
End Class
