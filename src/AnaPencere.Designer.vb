<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AnaPencere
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AnaPencere))
        Me.Virgül = New System.Windows.Forms.Button()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Sil = New System.Windows.Forms.Button()
        Me.Eşittir = New System.Windows.Forms.Button()
        Me.YardımDüğmesi = New System.Windows.Forms.Button()
        Me.TemalarDüğmesi = New System.Windows.Forms.Button()
        Me.Pi = New System.Windows.Forms.Button()
        Me.Bölü = New System.Windows.Forms.Button()
        Me.Çarpı = New System.Windows.Forms.Button()
        Me.Eksi = New System.Windows.Forms.Button()
        Me.Artı = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Yarı2 = New System.Windows.Forms.Button()
        Me.Sıfır = New System.Windows.Forms.Button()
        Me.Dokuz = New System.Windows.Forms.Button()
        Me.Yedi = New System.Windows.Forms.Button()
        Me.Sekiz = New System.Windows.Forms.Button()
        Me.Altı = New System.Windows.Forms.Button()
        Me.Beş = New System.Windows.Forms.Button()
        Me.Dört = New System.Windows.Forms.Button()
        Me.Üç = New System.Windows.Forms.Button()
        Me.İki = New System.Windows.Forms.Button()
        Me.Bir = New System.Windows.Forms.Button()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Virgül
        '
        Me.Virgül.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Virgül.ForeColor = System.Drawing.Color.Black
        Me.Virgül.Location = New System.Drawing.Point(25, 417)
        Me.Virgül.Name = "Virgül"
        Me.Virgül.Size = New System.Drawing.Size(93, 80)
        Me.Virgül.TabIndex = 48
        Me.Virgül.Text = ","
        Me.Virgül.UseVisualStyleBackColor = True
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = My.Resources.Resources.BaslikCubugu
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(762, 25)
        Me.ToolStrip1.TabIndex = 47
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.MergeAction = System.Windows.Forms.MergeAction.Replace
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Kapat"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Küçült"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(22, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(15, 21)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "."
        '
        'Sil
        '
        Me.Sil.AutoSize = True
        Me.Sil.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sil.ForeColor = System.Drawing.Color.Black
        Me.Sil.Location = New System.Drawing.Point(35, 538)
        Me.Sil.Name = "Sil"
        Me.Sil.Size = New System.Drawing.Size(265, 65)
        Me.Sil.TabIndex = 45
        Me.Sil.Text = "Sil"
        Me.Sil.UseVisualStyleBackColor = True
        '
        'Eşittir
        '
        Me.Eşittir.AutoSize = True
        Me.Eşittir.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Eşittir.ForeColor = System.Drawing.Color.Black
        Me.Eşittir.Location = New System.Drawing.Point(452, 397)
        Me.Eşittir.Name = "Eşittir"
        Me.Eşittir.Size = New System.Drawing.Size(93, 71)
        Me.Eşittir.TabIndex = 44
        Me.Eşittir.Text = "="
        Me.Eşittir.UseVisualStyleBackColor = True
        '
        'YardımDüğmesi
        '
        Me.YardımDüğmesi.Font = New System.Drawing.Font("Ubuntu", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.YardımDüğmesi.ForeColor = System.Drawing.Color.Black
        Me.YardımDüğmesi.Location = New System.Drawing.Point(560, 55)
        Me.YardımDüğmesi.Name = "YardımDüğmesi"
        Me.YardımDüğmesi.Size = New System.Drawing.Size(111, 43)
        Me.YardımDüğmesi.TabIndex = 43
        Me.YardımDüğmesi.Text = "Yardım"
        Me.YardımDüğmesi.UseVisualStyleBackColor = True
        '
        'TemalarDüğmesi
        '
        Me.TemalarDüğmesi.BackColor = System.Drawing.Color.White
        Me.TemalarDüğmesi.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TemalarDüğmesi.ForeColor = System.Drawing.Color.Black
        Me.TemalarDüğmesi.Location = New System.Drawing.Point(434, 55)
        Me.TemalarDüğmesi.Name = "TemalarDüğmesi"
        Me.TemalarDüğmesi.Size = New System.Drawing.Size(111, 43)
        Me.TemalarDüğmesi.TabIndex = 42
        Me.TemalarDüğmesi.Text = "Temalar"
        Me.TemalarDüğmesi.UseVisualStyleBackColor = False
        '
        'Pi
        '
        Me.Pi.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Pi.ForeColor = System.Drawing.Color.Black
        Me.Pi.Location = New System.Drawing.Point(560, 402)
        Me.Pi.Name = "Pi"
        Me.Pi.Size = New System.Drawing.Size(111, 66)
        Me.Pi.TabIndex = 41
        Me.Pi.Text = "π(Pi)"
        Me.Pi.UseVisualStyleBackColor = True
        '
        'Bölü
        '
        Me.Bölü.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bölü.ForeColor = System.Drawing.Color.Black
        Me.Bölü.Location = New System.Drawing.Point(560, 265)
        Me.Bölü.Name = "Bölü"
        Me.Bölü.Size = New System.Drawing.Size(111, 100)
        Me.Bölü.TabIndex = 40
        Me.Bölü.Text = "/"
        Me.Bölü.UseVisualStyleBackColor = True
        '
        'Çarpı
        '
        Me.Çarpı.Font = New System.Drawing.Font("Microsoft Sans Serif", 26.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Çarpı.ForeColor = System.Drawing.Color.Black
        Me.Çarpı.Location = New System.Drawing.Point(443, 265)
        Me.Çarpı.Name = "Çarpı"
        Me.Çarpı.Size = New System.Drawing.Size(111, 100)
        Me.Çarpı.TabIndex = 39
        Me.Çarpı.Text = "*"
        Me.Çarpı.UseVisualStyleBackColor = True
        '
        'Eksi
        '
        Me.Eksi.Font = New System.Drawing.Font("Microsoft Sans Serif", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Eksi.ForeColor = System.Drawing.Color.Black
        Me.Eksi.Location = New System.Drawing.Point(560, 159)
        Me.Eksi.Name = "Eksi"
        Me.Eksi.Size = New System.Drawing.Size(111, 100)
        Me.Eksi.TabIndex = 38
        Me.Eksi.Text = "-"
        Me.Eksi.UseVisualStyleBackColor = True
        '
        'Artı
        '
        Me.Artı.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Artı.ForeColor = System.Drawing.Color.Black
        Me.Artı.Location = New System.Drawing.Point(443, 159)
        Me.Artı.Name = "Artı"
        Me.Artı.Size = New System.Drawing.Size(111, 100)
        Me.Artı.TabIndex = 37
        Me.Artı.Text = "+"
        Me.Artı.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(25, 120)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(291, 20)
        Me.TextBox1.TabIndex = 36
        '
        'Yarı2
        '
        Me.Yarı2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yarı2.ForeColor = System.Drawing.Color.Black
        Me.Yarı2.Location = New System.Drawing.Point(223, 417)
        Me.Yarı2.Name = "Yarı2"
        Me.Yarı2.Size = New System.Drawing.Size(93, 70)
        Me.Yarı2.TabIndex = 35
        Me.Yarı2.Text = "/2"
        Me.Yarı2.UseVisualStyleBackColor = True
        '
        'Sıfır
        '
        Me.Sıfır.AutoSize = True
        Me.Sıfır.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sıfır.ForeColor = System.Drawing.Color.Black
        Me.Sıfır.Location = New System.Drawing.Point(124, 417)
        Me.Sıfır.Name = "Sıfır"
        Me.Sıfır.Size = New System.Drawing.Size(93, 99)
        Me.Sıfır.TabIndex = 34
        Me.Sıfır.Text = "0"
        Me.Sıfır.UseVisualStyleBackColor = True
        '
        'Dokuz
        '
        Me.Dokuz.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Dokuz.ForeColor = System.Drawing.Color.Black
        Me.Dokuz.Location = New System.Drawing.Point(223, 331)
        Me.Dokuz.Name = "Dokuz"
        Me.Dokuz.Size = New System.Drawing.Size(93, 80)
        Me.Dokuz.TabIndex = 33
        Me.Dokuz.Text = "9"
        Me.Dokuz.UseVisualStyleBackColor = True
        '
        'Yedi
        '
        Me.Yedi.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Yedi.ForeColor = System.Drawing.Color.Black
        Me.Yedi.Location = New System.Drawing.Point(25, 331)
        Me.Yedi.Name = "Yedi"
        Me.Yedi.Size = New System.Drawing.Size(93, 80)
        Me.Yedi.TabIndex = 32
        Me.Yedi.Text = "7"
        Me.Yedi.UseVisualStyleBackColor = True
        '
        'Sekiz
        '
        Me.Sekiz.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Sekiz.ForeColor = System.Drawing.Color.Black
        Me.Sekiz.Location = New System.Drawing.Point(124, 331)
        Me.Sekiz.Name = "Sekiz"
        Me.Sekiz.Size = New System.Drawing.Size(93, 80)
        Me.Sekiz.TabIndex = 31
        Me.Sekiz.Text = "8"
        Me.Sekiz.UseVisualStyleBackColor = True
        '
        'Altı
        '
        Me.Altı.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Altı.ForeColor = System.Drawing.Color.Black
        Me.Altı.Location = New System.Drawing.Point(223, 245)
        Me.Altı.Name = "Altı"
        Me.Altı.Size = New System.Drawing.Size(93, 80)
        Me.Altı.TabIndex = 30
        Me.Altı.Text = "6"
        Me.Altı.UseVisualStyleBackColor = True
        '
        'Beş
        '
        Me.Beş.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Beş.ForeColor = System.Drawing.Color.Black
        Me.Beş.Location = New System.Drawing.Point(124, 245)
        Me.Beş.Name = "Beş"
        Me.Beş.Size = New System.Drawing.Size(93, 80)
        Me.Beş.TabIndex = 29
        Me.Beş.Text = "5"
        Me.Beş.UseVisualStyleBackColor = True
        '
        'Dört
        '
        Me.Dört.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Dört.ForeColor = System.Drawing.Color.Black
        Me.Dört.Location = New System.Drawing.Point(25, 245)
        Me.Dört.Name = "Dört"
        Me.Dört.Size = New System.Drawing.Size(93, 80)
        Me.Dört.TabIndex = 28
        Me.Dört.Text = "4"
        Me.Dört.UseVisualStyleBackColor = True
        '
        'Üç
        '
        Me.Üç.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Üç.ForeColor = System.Drawing.Color.Black
        Me.Üç.Location = New System.Drawing.Point(223, 159)
        Me.Üç.Name = "Üç"
        Me.Üç.Size = New System.Drawing.Size(93, 80)
        Me.Üç.TabIndex = 27
        Me.Üç.Text = "3"
        Me.Üç.UseVisualStyleBackColor = True
        '
        'İki
        '
        Me.İki.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.İki.ForeColor = System.Drawing.Color.Black
        Me.İki.Location = New System.Drawing.Point(124, 159)
        Me.İki.Name = "İki"
        Me.İki.Size = New System.Drawing.Size(93, 80)
        Me.İki.TabIndex = 26
        Me.İki.Text = "2"
        Me.İki.UseVisualStyleBackColor = True
        '
        'Bir
        '
        Me.Bir.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Bir.ForeColor = System.Drawing.Color.Black
        Me.Bir.Location = New System.Drawing.Point(25, 159)
        Me.Bir.Name = "Bir"
        Me.Bir.Size = New System.Drawing.Size(93, 80)
        Me.Bir.TabIndex = 25
        Me.Bir.Text = "1"
        Me.Bir.UseVisualStyleBackColor = True
        '
        'AnaPencere
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Teal
        Me.BackgroundImage = My.Resources.Resources.Screenshot_1
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(762, 689)
        Me.Controls.Add(Me.Virgül)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Sil)
        Me.Controls.Add(Me.Eşittir)
        Me.Controls.Add(Me.YardımDüğmesi)
        Me.Controls.Add(Me.TemalarDüğmesi)
        Me.Controls.Add(Me.Pi)
        Me.Controls.Add(Me.Bölü)
        Me.Controls.Add(Me.Çarpı)
        Me.Controls.Add(Me.Eksi)
        Me.Controls.Add(Me.Artı)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Yarı2)
        Me.Controls.Add(Me.Sıfır)
        Me.Controls.Add(Me.Dokuz)
        Me.Controls.Add(Me.Yedi)
        Me.Controls.Add(Me.Sekiz)
        Me.Controls.Add(Me.Altı)
        Me.Controls.Add(Me.Beş)
        Me.Controls.Add(Me.Dört)
        Me.Controls.Add(Me.Üç)
        Me.Controls.Add(Me.İki)
        Me.Controls.Add(Me.Bir)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "AnaPencere"
        Me.Opacity = 0.77R
        Me.Text = "Fly Hesap Makinesi"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Virgül As Button
    Friend WithEvents ToolStripButton2 As ToolStripButton
    Friend WithEvents ToolStrip1 As ToolStrip
    Friend WithEvents ToolStripButton1 As ToolStripButton
    Friend WithEvents Label1 As Label
    Friend WithEvents Sil As Button
    Friend WithEvents Eşittir As Button
    Friend WithEvents YardımDüğmesi As Button
    Friend WithEvents TemalarDüğmesi As Button
    Friend WithEvents Pi As Button
    Friend WithEvents Bölü As Button
    Friend WithEvents Çarpı As Button
    Friend WithEvents Eksi As Button
    Friend WithEvents Artı As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Yarı2 As Button
    Friend WithEvents Sıfır As Button
    Friend WithEvents Dokuz As Button
    Friend WithEvents Yedi As Button
    Friend WithEvents Sekiz As Button
    Friend WithEvents Altı As Button
    Friend WithEvents Beş As Button
    Friend WithEvents Dört As Button
    Friend WithEvents Üç As Button
    Friend WithEvents İki As Button
    Friend WithEvents Bir As Button
End Class
