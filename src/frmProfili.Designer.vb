<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmProfili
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
        Me.lblEmer = New System.Windows.Forms.Label
        Me.txtEmer = New System.Windows.Forms.TextBox
        Me.lblMbiemer = New System.Windows.Forms.Label
        Me.txtMbiemer = New System.Windows.Forms.TextBox
        Me.lblRegjistruar = New System.Windows.Forms.Label
        Me.dtpRegjistruar = New System.Windows.Forms.DateTimePicker
        Me.lblPaguar = New System.Windows.Forms.Label
        Me.dtpPaguar = New System.Windows.Forms.DateTimePicker
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.btnRuaj = New System.Windows.Forms.Button
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblEmer
        '
        Me.lblEmer.AutoSize = True
        Me.lblEmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmer.Location = New System.Drawing.Point(47, 65)
        Me.lblEmer.Name = "lblEmer"
        Me.lblEmer.Size = New System.Drawing.Size(40, 17)
        Me.lblEmer.TabIndex = 0
        Me.lblEmer.Text = "Emer"
        '
        'txtEmer
        '
        Me.txtEmer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtEmer.Location = New System.Drawing.Point(200, 62)
        Me.txtEmer.Name = "txtEmer"
        Me.txtEmer.Size = New System.Drawing.Size(200, 26)
        Me.txtEmer.TabIndex = 1
        '
        'lblMbiemer
        '
        Me.lblMbiemer.AutoSize = True
        Me.lblMbiemer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMbiemer.Location = New System.Drawing.Point(47, 105)
        Me.lblMbiemer.Name = "lblMbiemer"
        Me.lblMbiemer.Size = New System.Drawing.Size(61, 17)
        Me.lblMbiemer.TabIndex = 2
        Me.lblMbiemer.Text = "Mbiemer"
        '
        'txtMbiemer
        '
        Me.txtMbiemer.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMbiemer.Location = New System.Drawing.Point(200, 102)
        Me.txtMbiemer.Name = "txtMbiemer"
        Me.txtMbiemer.Size = New System.Drawing.Size(200, 26)
        Me.txtMbiemer.TabIndex = 3
        '
        'lblRegjistruar
        '
        Me.lblRegjistruar.AutoSize = True
        Me.lblRegjistruar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRegjistruar.Location = New System.Drawing.Point(47, 145)
        Me.lblRegjistruar.Name = "lblRegjistruar"
        Me.lblRegjistruar.Size = New System.Drawing.Size(79, 17)
        Me.lblRegjistruar.TabIndex = 4
        Me.lblRegjistruar.Text = "Regjistruar"
        '
        'dtpRegjistruar
        '
        Me.dtpRegjistruar.Location = New System.Drawing.Point(200, 142)
        Me.dtpRegjistruar.Name = "dtpRegjistruar"
        Me.dtpRegjistruar.Size = New System.Drawing.Size(200, 20)
        Me.dtpRegjistruar.TabIndex = 5
        '
        'lblPaguar
        '
        Me.lblPaguar.AutoSize = True
        Me.lblPaguar.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaguar.Location = New System.Drawing.Point(47, 185)
        Me.lblPaguar.Name = "lblPaguar"
        Me.lblPaguar.Size = New System.Drawing.Size(53, 17)
        Me.lblPaguar.TabIndex = 6
        Me.lblPaguar.Text = "Paguar"
        '
        'dtpPaguar
        '
        Me.dtpPaguar.Location = New System.Drawing.Point(200, 182)
        Me.dtpPaguar.Name = "dtpPaguar"
        Me.dtpPaguar.Size = New System.Drawing.Size(200, 20)
        Me.dtpPaguar.TabIndex = 7
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(450, 62)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(150, 180)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        '
        'btnRuaj
        '
        Me.btnRuaj.Location = New System.Drawing.Point(200, 225)
        Me.btnRuaj.Name = "btnRuaj"
        Me.btnRuaj.Size = New System.Drawing.Size(100, 28)
        Me.btnRuaj.TabIndex = 9
        Me.btnRuaj.Text = "RUAJ"
        Me.btnRuaj.UseVisualStyleBackColor = True
        '
        'frmProfili
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1028, 679)
        Me.Controls.Add(Me.lblEmer)
        Me.Controls.Add(Me.txtEmer)
        Me.Controls.Add(Me.lblMbiemer)
        Me.Controls.Add(Me.txtMbiemer)
        Me.Controls.Add(Me.lblRegjistruar)
        Me.Controls.Add(Me.dtpRegjistruar)
        Me.Controls.Add(Me.lblPaguar)
        Me.Controls.Add(Me.dtpPaguar)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.btnRuaj)
        Me.Name = "frmProfili"
        Me.Text = "Profili"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblEmer As System.Windows.Forms.Label
    Friend WithEvents txtEmer As System.Windows.Forms.TextBox
    Friend WithEvents lblMbiemer As System.Windows.Forms.Label
    Friend WithEvents txtMbiemer As System.Windows.Forms.TextBox
    Friend WithEvents lblRegjistruar As System.Windows.Forms.Label
    Friend WithEvents dtpRegjistruar As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblPaguar As System.Windows.Forms.Label
    Friend WithEvents dtpPaguar As System.Windows.Forms.DateTimePicker
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRuaj As System.Windows.Forms.Button

End Class
