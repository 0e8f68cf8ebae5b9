<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MATERIJALI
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MATERIJALI))
        Me.PBMAT = New System.Windows.Forms.PictureBox()
        Me.lblMATERIJAL = New System.Windows.Forms.Label()
        Me.PBPRODAJA = New System.Windows.Forms.PictureBox()
        Me.lblDUZINA = New System.Windows.Forms.Label()
        Me.lblSIRINA = New System.Windows.Forms.Label()
        Me.lblRASPOLOZIVO = New System.Windows.Forms.Label()
        Me.lblPRODAJA = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblDEBLJINE_IV = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.PBMAT, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PBPRODAJA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PBMAT
        '
        Me.PBMAT.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBMAT.Location = New System.Drawing.Point(12, 104)
        Me.PBMAT.Name = "PBMAT"
        Me.PBMAT.Size = New System.Drawing.Size(800, 600)
        Me.PBMAT.TabIndex = 0
        Me.PBMAT.TabStop = False
        '
        'lblMATERIJAL
        '
        Me.lblMATERIJAL.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblMATERIJAL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMATERIJAL.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMATERIJAL.Location = New System.Drawing.Point(209, 41)
        Me.lblMATERIJAL.Name = "lblMATERIJAL"
        Me.lblMATERIJAL.Size = New System.Drawing.Size(386, 20)
        Me.lblMATERIJAL.TabIndex = 1
        Me.lblMATERIJAL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PBPRODAJA
        '
        Me.PBPRODAJA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PBPRODAJA.Location = New System.Drawing.Point(952, 205)
        Me.PBPRODAJA.Name = "PBPRODAJA"
        Me.PBPRODAJA.Size = New System.Drawing.Size(246, 355)
        Me.PBPRODAJA.TabIndex = 2
        Me.PBPRODAJA.TabStop = False
        '
        'lblDUZINA
        '
        Me.lblDUZINA.BackColor = System.Drawing.Color.Silver
        Me.lblDUZINA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDUZINA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDUZINA.Location = New System.Drawing.Point(881, 380)
        Me.lblDUZINA.Name = "lblDUZINA"
        Me.lblDUZINA.Size = New System.Drawing.Size(65, 20)
        Me.lblDUZINA.TabIndex = 3
        Me.lblDUZINA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSIRINA
        '
        Me.lblSIRINA.BackColor = System.Drawing.Color.Silver
        Me.lblSIRINA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSIRINA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSIRINA.Location = New System.Drawing.Point(1043, 180)
        Me.lblSIRINA.Name = "lblSIRINA"
        Me.lblSIRINA.Size = New System.Drawing.Size(65, 20)
        Me.lblSIRINA.TabIndex = 4
        Me.lblSIRINA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRASPOLOZIVO
        '
        Me.lblRASPOLOZIVO.BackColor = System.Drawing.Color.White
        Me.lblRASPOLOZIVO.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblRASPOLOZIVO.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRASPOLOZIVO.Location = New System.Drawing.Point(952, 629)
        Me.lblRASPOLOZIVO.Name = "lblRASPOLOZIVO"
        Me.lblRASPOLOZIVO.Size = New System.Drawing.Size(246, 20)
        Me.lblRASPOLOZIVO.TabIndex = 5
        Me.lblRASPOLOZIVO.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPRODAJA
        '
        Me.lblPRODAJA.BackColor = System.Drawing.Color.White
        Me.lblPRODAJA.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblPRODAJA.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPRODAJA.Location = New System.Drawing.Point(952, 585)
        Me.lblPRODAJA.Name = "lblPRODAJA"
        Me.lblPRODAJA.Size = New System.Drawing.Size(246, 20)
        Me.lblPRODAJA.TabIndex = 6
        Me.lblPRODAJA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(833, 587)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 16)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "PRODAJA"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Red
        Me.Label3.Location = New System.Drawing.Point(833, 632)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "RASPOLOZIVO"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(857, 109)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 16)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "DEBLJINE:"
        '
        'lblDEBLJINE_IV
        '
        Me.lblDEBLJINE_IV.BackColor = System.Drawing.Color.White
        Me.lblDEBLJINE_IV.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDEBLJINE_IV.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDEBLJINE_IV.Location = New System.Drawing.Point(952, 104)
        Me.lblDEBLJINE_IV.Name = "lblDEBLJINE_IV"
        Me.lblDEBLJINE_IV.Size = New System.Drawing.Size(246, 24)
        Me.lblDEBLJINE_IV.TabIndex = 9
        Me.lblDEBLJINE_IV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(1077, 695)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 21)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "IZLAZ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'MATERIJALI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1250, 728)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblDEBLJINE_IV)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblPRODAJA)
        Me.Controls.Add(Me.lblRASPOLOZIVO)
        Me.Controls.Add(Me.lblSIRINA)
        Me.Controls.Add(Me.lblDUZINA)
        Me.Controls.Add(Me.PBPRODAJA)
        Me.Controls.Add(Me.lblMATERIJAL)
        Me.Controls.Add(Me.PBMAT)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "MATERIJALI"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MATERIJALI"
        CType(Me.PBMAT, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PBPRODAJA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PBMAT As System.Windows.Forms.PictureBox
    Friend WithEvents lblMATERIJAL As System.Windows.Forms.Label
    Friend WithEvents PBPRODAJA As System.Windows.Forms.PictureBox
    Friend WithEvents lblDUZINA As System.Windows.Forms.Label
    Friend WithEvents lblSIRINA As System.Windows.Forms.Label
    Friend WithEvents lblRASPOLOZIVO As System.Windows.Forms.Label
    Friend WithEvents lblPRODAJA As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblDEBLJINE_IV As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
