<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DeltaForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DeltaForm))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NFreq = New System.Windows.Forms.NumericUpDown()
        Me.NSudut = New System.Windows.Forms.NumericUpDown()
        Me.NCos = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.NTotal = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NSide = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.NTop = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NPanjangHitung = New System.Windows.Forms.NumericUpDown()
        Me.LblPerintahSisi = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.BtnRecalc = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.NTinggi = New System.Windows.Forms.NumericUpDown()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        CType(Me.NFreq, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NSudut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NCos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTotal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NSide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NPanjangHitung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NTinggi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(36, 156)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 25)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Sudut"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(36, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 25)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Frekuensi"
        '
        'NFreq
        '
        Me.NFreq.DecimalPlaces = 3
        Me.NFreq.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NFreq.Location = New System.Drawing.Point(192, 54)
        Me.NFreq.Maximum = New Decimal(New Integer() {900, 0, 0, 0})
        Me.NFreq.Name = "NFreq"
        Me.NFreq.Size = New System.Drawing.Size(92, 26)
        Me.NFreq.TabIndex = 2
        Me.NFreq.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NSudut
        '
        Me.NSudut.DecimalPlaces = 1
        Me.NSudut.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSudut.Location = New System.Drawing.Point(192, 158)
        Me.NSudut.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.NSudut.Name = "NSudut"
        Me.NSudut.Size = New System.Drawing.Size(92, 26)
        Me.NSudut.TabIndex = 3
        Me.NSudut.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NSudut.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'NCos
        '
        Me.NCos.DecimalPlaces = 4
        Me.NCos.Enabled = False
        Me.NCos.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NCos.Location = New System.Drawing.Point(451, 158)
        Me.NCos.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.NCos.Name = "NCos"
        Me.NCos.Size = New System.Drawing.Size(82, 26)
        Me.NCos.TabIndex = 5
        Me.NCos.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NCos.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(370, 160)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 20)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Nilai Cos"
        Me.Label3.Visible = False
        '
        'NTotal
        '
        Me.NTotal.DecimalPlaces = 3
        Me.NTotal.Enabled = False
        Me.NTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTotal.Location = New System.Drawing.Point(192, 106)
        Me.NTotal.Maximum = New Decimal(New Integer() {105, 0, 0, 0})
        Me.NTotal.Name = "NTotal"
        Me.NTotal.Size = New System.Drawing.Size(92, 26)
        Me.NTotal.TabIndex = 8
        Me.NTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(36, 104)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 25)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Panjang elemen"
        '
        'NSide
        '
        Me.NSide.DecimalPlaces = 3
        Me.NSide.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSide.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NSide.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NSide.Location = New System.Drawing.Point(192, 210)
        Me.NSide.Maximum = New Decimal(New Integer() {105, 0, 0, 0})
        Me.NSide.Name = "NSide"
        Me.NSide.Size = New System.Drawing.Size(92, 26)
        Me.NSide.TabIndex = 10
        Me.NSide.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(36, 208)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(124, 25)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Sisi Samping"
        '
        'NTop
        '
        Me.NTop.DecimalPlaces = 3
        Me.NTop.Enabled = False
        Me.NTop.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTop.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.NTop.Increment = New Decimal(New Integer() {1, 0, 0, 196608})
        Me.NTop.Location = New System.Drawing.Point(192, 262)
        Me.NTop.Maximum = New Decimal(New Integer() {105, 0, 0, 0})
        Me.NTop.Name = "NTop"
        Me.NTop.Size = New System.Drawing.Size(92, 26)
        Me.NTop.TabIndex = 12
        Me.NTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(36, 260)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(87, 25)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Sisi Atas"
        '
        'NPanjangHitung
        '
        Me.NPanjangHitung.DecimalPlaces = 3
        Me.NPanjangHitung.Enabled = False
        Me.NPanjangHitung.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPanjangHitung.Location = New System.Drawing.Point(374, 106)
        Me.NPanjangHitung.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NPanjangHitung.Name = "NPanjangHitung"
        Me.NPanjangHitung.Size = New System.Drawing.Size(82, 26)
        Me.NPanjangHitung.TabIndex = 16
        Me.NPanjangHitung.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LblPerintahSisi
        '
        Me.LblPerintahSisi.AutoSize = True
        Me.LblPerintahSisi.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPerintahSisi.Location = New System.Drawing.Point(360, 207)
        Me.LblPerintahSisi.Name = "LblPerintahSisi"
        Me.LblPerintahSisi.Size = New System.Drawing.Size(101, 16)
        Me.LblPerintahSisi.TabIndex = 17
        Me.LblPerintahSisi.Text = "Naikkan Nilai"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(290, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 25)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "MHz"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(290, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(61, 25)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Meter"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(290, 260)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(61, 25)
        Me.Label9.TabIndex = 20
        Me.Label9.Text = "Meter"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(290, 208)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(61, 25)
        Me.Label10.TabIndex = 21
        Me.Label10.Text = "Meter"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(472, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(61, 25)
        Me.Label11.TabIndex = 22
        Me.Label11.Text = "Meter"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(290, 147)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(23, 25)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "o"
        '
        'BtnRecalc
        '
        Me.BtnRecalc.Location = New System.Drawing.Point(533, 204)
        Me.BtnRecalc.Name = "BtnRecalc"
        Me.BtnRecalc.Size = New System.Drawing.Size(75, 23)
        Me.BtnRecalc.TabIndex = 25
        Me.BtnRecalc.Text = "Sesuaikan"
        Me.BtnRecalc.UseVisualStyleBackColor = True
        Me.BtnRecalc.Visible = False
        '
        'BtnSave
        '
        Me.BtnSave.Location = New System.Drawing.Point(477, 412)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(75, 23)
        Me.BtnSave.TabIndex = 26
        Me.BtnSave.Text = "Rekam"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(36, 312)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(139, 25)
        Me.Label13.TabIndex = 27
        Me.Label13.Text = "Tinggi Antenna"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(290, 312)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 25)
        Me.Label14.TabIndex = 29
        Me.Label14.Text = "Meter"
        '
        'NTinggi
        '
        Me.NTinggi.DecimalPlaces = 3
        Me.NTinggi.Enabled = False
        Me.NTinggi.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NTinggi.Location = New System.Drawing.Point(192, 314)
        Me.NTinggi.Maximum = New Decimal(New Integer() {110, 0, 0, 0})
        Me.NTinggi.Name = "NTinggi"
        Me.NTinggi.Size = New System.Drawing.Size(92, 26)
        Me.NTinggi.TabIndex = 28
        Me.NTinggi.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(630, 15)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(339, 437)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Font = New System.Drawing.Font("Arial Unicode MS", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(36, 427)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(175, 25)
        Me.Label15.TabIndex = 31
        Me.Label15.Text = "operator@mail.example"
        '
        'DeltaForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(989, 469)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.NTinggi)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.BtnSave)
        Me.Controls.Add(Me.BtnRecalc)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LblPerintahSisi)
        Me.Controls.Add(Me.NPanjangHitung)
        Me.Controls.Add(Me.NTop)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.NSide)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.NTotal)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.NCos)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.NSudut)
        Me.Controls.Add(Me.NFreq)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DeltaForm"
        Me.Text = "Delta Loop Calculator"
        CType(Me.NFreq, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NSudut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NCos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTotal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NSide, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NPanjangHitung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NTinggi, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NFreq As System.Windows.Forms.NumericUpDown
    Friend WithEvents NSudut As System.Windows.Forms.NumericUpDown
    Friend WithEvents NCos As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents NTotal As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents NSide As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents NTop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NPanjangHitung As System.Windows.Forms.NumericUpDown
    Friend WithEvents LblPerintahSisi As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents BtnRecalc As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents NTinggi As System.Windows.Forms.NumericUpDown
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label15 As System.Windows.Forms.Label

End Class
