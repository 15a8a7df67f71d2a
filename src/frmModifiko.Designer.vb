<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmModifiko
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
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.lblShenim = New System.Windows.Forms.Label
        Me.lblModifikoKlient = New System.Windows.Forms.Label
        Me.btnAfishojiTeGjithe = New System.Windows.Forms.Button
        Me.lblEmerOseMbiemer = New System.Windows.Forms.Label
        Me.btnKerko = New System.Windows.Forms.Button
        Me.txtKerkoF = New System.Windows.Forms.TextBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.gboxFreeLimited = New System.Windows.Forms.GroupBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.LinkFreeLimited = New System.Windows.Forms.LinkLabel
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gboxFreeLimited.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblShenim
        '
        Me.lblShenim.AutoSize = True
        Me.lblShenim.Font = New System.Drawing.Font("Microsoft Sans Serif", 13.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShenim.ForeColor = System.Drawing.Color.Red
        Me.lblShenim.Location = New System.Drawing.Point(31, 563)
        Me.lblShenim.Name = "lblShenim"
        Me.lblShenim.Size = New System.Drawing.Size(567, 22)
        Me.lblShenim.TabIndex = 51
        Me.lblShenim.Text = "( KLIKO DY HERE TEK KLIENTI QE DESHIRON TE MODIFIKOSH ! )"
        '
        'lblModifikoKlient
        '
        Me.lblModifikoKlient.AutoSize = True
        Me.lblModifikoKlient.Font = New System.Drawing.Font("Microsoft Sans Serif", 17.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifikoKlient.ForeColor = System.Drawing.Color.Blue
        Me.lblModifikoKlient.Location = New System.Drawing.Point(556, 9)
        Me.lblModifikoKlient.Name = "lblModifikoKlient"
        Me.lblModifikoKlient.Size = New System.Drawing.Size(244, 29)
        Me.lblModifikoKlient.TabIndex = 50
        Me.lblModifikoKlient.Text = "MODIFIKO  KLIENT"
        '
        'btnAfishojiTeGjithe
        '
        Me.btnAfishojiTeGjithe.Location = New System.Drawing.Point(1076, 84)
        Me.btnAfishojiTeGjithe.Name = "btnAfishojiTeGjithe"
        Me.btnAfishojiTeGjithe.Size = New System.Drawing.Size(134, 28)
        Me.btnAfishojiTeGjithe.TabIndex = 49
        Me.btnAfishojiTeGjithe.Text = "AFISHOJI TE GJITHE"
        Me.btnAfishojiTeGjithe.UseVisualStyleBackColor = True
        '
        'lblEmerOseMbiemer
        '
        Me.lblEmerOseMbiemer.AutoSize = True
        Me.lblEmerOseMbiemer.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEmerOseMbiemer.Location = New System.Drawing.Point(47, 65)
        Me.lblEmerOseMbiemer.Name = "lblEmerOseMbiemer"
        Me.lblEmerOseMbiemer.Size = New System.Drawing.Size(126, 17)
        Me.lblEmerOseMbiemer.TabIndex = 48
        Me.lblEmerOseMbiemer.Text = "Emer ose Mbiemer"
        '
        'btnKerko
        '
        Me.btnKerko.Location = New System.Drawing.Point(213, 84)
        Me.btnKerko.Name = "btnKerko"
        Me.btnKerko.Size = New System.Drawing.Size(75, 28)
        Me.btnKerko.TabIndex = 47
        Me.btnKerko.Text = "KERKO"
        Me.btnKerko.UseVisualStyleBackColor = True
        '
        'txtKerkoF
        '
        Me.txtKerkoF.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtKerkoF.Location = New System.Drawing.Point(35, 85)
        Me.txtKerkoF.Name = "txtKerkoF"
        Me.txtKerkoF.Size = New System.Drawing.Size(150, 26)
        Me.txtKerkoF.TabIndex = 46
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToDeleteRows = False
        Me.DataGridView1.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(35, 124)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersWidth = 61
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(1175, 436)
        Me.DataGridView1.TabIndex = 43
        '
        'gboxFreeLimited
        '
        Me.gboxFreeLimited.Controls.Add(Me.Label2)
        Me.gboxFreeLimited.Controls.Add(Me.Label1)
        Me.gboxFreeLimited.Controls.Add(Me.LinkFreeLimited)
        Me.gboxFreeLimited.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gboxFreeLimited.ForeColor = System.Drawing.Color.Red
        Me.gboxFreeLimited.Location = New System.Drawing.Point(326, 295)
        Me.gboxFreeLimited.Name = "gboxFreeLimited"
        Me.gboxFreeLimited.Size = New System.Drawing.Size(407, 125)
        Me.gboxFreeLimited.TabIndex = 69
        Me.gboxFreeLimited.TabStop = False
        Me.gboxFreeLimited.Text = "FREE Version Limited!!!"
        Me.gboxFreeLimited.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(18, 70)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(237, 17)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "You need to get FULL PRO Version:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(18, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(370, 17)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "You can not add more than 3 customers in Free Version!!!"
        '
        'LinkFreeLimited
        '
        Me.LinkFreeLimited.AutoSize = True
        Me.LinkFreeLimited.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkFreeLimited.Location = New System.Drawing.Point(98, 97)
        Me.LinkFreeLimited.Name = "LinkFreeLimited"
        Me.LinkFreeLimited.Size = New System.Drawing.Size(201, 17)
        Me.LinkFreeLimited.TabIndex = 13
        Me.LinkFreeLimited.TabStop = True
        Me.LinkFreeLimited.Text = "http://www.vendor.example/"
        '
        'frmModifiko
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1028, 679)
        Me.Controls.Add(Me.gboxFreeLimited)
        Me.Controls.Add(Me.lblShenim)
        Me.Controls.Add(Me.lblModifikoKlient)
        Me.Controls.Add(Me.btnAfishojiTeGjithe)
        Me.Controls.Add(Me.lblEmerOseMbiemer)
        Me.Controls.Add(Me.btnKerko)
        Me.Controls.Add(Me.txtKerkoF)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "frmModifiko"
        Me.Text = "Modifiko"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gboxFreeLimited.ResumeLayout(False)
        Me.gboxFreeLimited.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblShenim As System.Windows.Forms.Label
    Friend WithEvents lblModifikoKlient As System.Windows.Forms.Label
    Friend WithEvents btnAfishojiTeGjithe As System.Windows.Forms.Button
    Friend WithEvents lblEmerOseMbiemer As System.Windows.Forms.Label
    Friend WithEvents btnKerko As System.Windows.Forms.Button
    Friend WithEvents txtKerkoF As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents gboxFreeLimited As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LinkFreeLimited As System.Windows.Forms.LinkLabel

End Class
