<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.kapat = New System.Windows.Forms.Button()
        Me.BtnGuncelle = New System.Windows.Forms.Button()
        Me.txtyorum = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Comboil = New System.Windows.Forms.ComboBox()
        Me.ComboBolge = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioSisli = New System.Windows.Forms.RadioButton()
        Me.RadioYeryerYagmurlu = New System.Windows.Forms.RadioButton()
        Me.RadioSaganakYagıs = New System.Windows.Forms.RadioButton()
        Me.RadioParcalıBulutlu = New System.Windows.Forms.RadioButton()
        Me.RadioKarYagışlı = New System.Windows.Forms.RadioButton()
        Me.RadioKarlaKarısık = New System.Windows.Forms.RadioButton()
        Me.RadioGokgurultulu = New System.Windows.Forms.RadioButton()
        Me.RadioBulutlu = New System.Windows.Forms.RadioButton()
        Me.RadioAzbulutlu = New System.Windows.Forms.RadioButton()
        Me.RadioGünesli = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnSil = New System.Windows.Forms.Button()
        Me.BtnAra = New System.Windows.Forms.Button()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'kapat
        '
        Me.kapat.Location = New System.Drawing.Point(379, 394)
        Me.kapat.Name = "kapat"
        Me.kapat.Size = New System.Drawing.Size(75, 23)
        Me.kapat.TabIndex = 21
        Me.kapat.Text = "Kapat"
        Me.kapat.UseVisualStyleBackColor = True
        '
        'BtnGuncelle
        '
        Me.BtnGuncelle.Location = New System.Drawing.Point(165, 394)
        Me.BtnGuncelle.Name = "BtnGuncelle"
        Me.BtnGuncelle.Size = New System.Drawing.Size(127, 23)
        Me.BtnGuncelle.TabIndex = 20
        Me.BtnGuncelle.Text = "Bilgilerimi Güncelle"
        Me.BtnGuncelle.UseVisualStyleBackColor = True
        '
        'txtyorum
        '
        Me.txtyorum.Location = New System.Drawing.Point(61, 263)
        Me.txtyorum.Multiline = True
        Me.txtyorum.Name = "txtyorum"
        Me.txtyorum.Size = New System.Drawing.Size(393, 125)
        Me.txtyorum.TabIndex = 19
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 263)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Yorum :"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(279, 5)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(175, 20)
        Me.DateTimePicker1.TabIndex = 17
        '
        'Comboil
        '
        Me.Comboil.FormattingEnabled = True
        Me.Comboil.Location = New System.Drawing.Point(61, 37)
        Me.Comboil.Name = "Comboil"
        Me.Comboil.Size = New System.Drawing.Size(162, 21)
        Me.Comboil.TabIndex = 16
        Me.Comboil.Text = "Birini Seçiniz"
        '
        'ComboBolge
        '
        Me.ComboBolge.FormattingEnabled = True
        Me.ComboBolge.Location = New System.Drawing.Point(61, 5)
        Me.ComboBolge.Name = "ComboBolge"
        Me.ComboBolge.Size = New System.Drawing.Size(162, 21)
        Me.ComboBolge.TabIndex = 15
        Me.ComboBolge.Text = "Birini Seçiniz"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioSisli)
        Me.GroupBox1.Controls.Add(Me.RadioYeryerYagmurlu)
        Me.GroupBox1.Controls.Add(Me.RadioSaganakYagıs)
        Me.GroupBox1.Controls.Add(Me.RadioParcalıBulutlu)
        Me.GroupBox1.Controls.Add(Me.RadioKarYagışlı)
        Me.GroupBox1.Controls.Add(Me.RadioKarlaKarısık)
        Me.GroupBox1.Controls.Add(Me.RadioGokgurultulu)
        Me.GroupBox1.Controls.Add(Me.RadioBulutlu)
        Me.GroupBox1.Controls.Add(Me.RadioAzbulutlu)
        Me.GroupBox1.Controls.Add(Me.RadioGünesli)
        Me.GroupBox1.Location = New System.Drawing.Point(8, 68)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(446, 180)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Hava Durumu"
        '
        'RadioSisli
        '
        Me.RadioSisli.AutoSize = True
        Me.RadioSisli.Location = New System.Drawing.Point(262, 134)
        Me.RadioSisli.Name = "RadioSisli"
        Me.RadioSisli.Size = New System.Drawing.Size(43, 17)
        Me.RadioSisli.TabIndex = 9
        Me.RadioSisli.TabStop = True
        Me.RadioSisli.Text = "Sisli"
        Me.RadioSisli.UseVisualStyleBackColor = True
        '
        'RadioYeryerYagmurlu
        '
        Me.RadioYeryerYagmurlu.AutoSize = True
        Me.RadioYeryerYagmurlu.Location = New System.Drawing.Point(96, 134)
        Me.RadioYeryerYagmurlu.Name = "RadioYeryerYagmurlu"
        Me.RadioYeryerYagmurlu.Size = New System.Drawing.Size(103, 17)
        Me.RadioYeryerYagmurlu.TabIndex = 8
        Me.RadioYeryerYagmurlu.TabStop = True
        Me.RadioYeryerYagmurlu.Text = "Yer yer yağmurlu"
        Me.RadioYeryerYagmurlu.UseVisualStyleBackColor = True
        '
        'RadioSaganakYagıs
        '
        Me.RadioSaganakYagıs.AutoSize = True
        Me.RadioSaganakYagıs.Location = New System.Drawing.Point(337, 80)
        Me.RadioSaganakYagıs.Name = "RadioSaganakYagıs"
        Me.RadioSaganakYagıs.Size = New System.Drawing.Size(101, 17)
        Me.RadioSaganakYagıs.TabIndex = 7
        Me.RadioSaganakYagıs.TabStop = True
        Me.RadioSaganakYagıs.Text = "Sağanak Yagışlı"
        Me.RadioSaganakYagıs.UseVisualStyleBackColor = True
        '
        'RadioParcalıBulutlu
        '
        Me.RadioParcalıBulutlu.AutoSize = True
        Me.RadioParcalıBulutlu.Location = New System.Drawing.Point(224, 80)
        Me.RadioParcalıBulutlu.Name = "RadioParcalıBulutlu"
        Me.RadioParcalıBulutlu.Size = New System.Drawing.Size(92, 17)
        Me.RadioParcalıBulutlu.TabIndex = 6
        Me.RadioParcalıBulutlu.TabStop = True
        Me.RadioParcalıBulutlu.Text = "Parçalı Bulutlu"
        Me.RadioParcalıBulutlu.UseVisualStyleBackColor = True
        '
        'RadioKarYagışlı
        '
        Me.RadioKarYagışlı.AutoSize = True
        Me.RadioKarYagışlı.Location = New System.Drawing.Point(113, 80)
        Me.RadioKarYagışlı.Name = "RadioKarYagışlı"
        Me.RadioKarYagışlı.Size = New System.Drawing.Size(74, 17)
        Me.RadioKarYagışlı.TabIndex = 5
        Me.RadioKarYagışlı.TabStop = True
        Me.RadioKarYagışlı.Text = "Kar Yağışlı"
        Me.RadioKarYagışlı.UseVisualStyleBackColor = True
        '
        'RadioKarlaKarısık
        '
        Me.RadioKarlaKarısık.AutoSize = True
        Me.RadioKarlaKarısık.Location = New System.Drawing.Point(15, 80)
        Me.RadioKarlaKarısık.Name = "RadioKarlaKarısık"
        Me.RadioKarlaKarısık.Size = New System.Drawing.Size(83, 17)
        Me.RadioKarlaKarısık.TabIndex = 4
        Me.RadioKarlaKarısık.TabStop = True
        Me.RadioKarlaKarısık.Text = "Karla Karışık"
        Me.RadioKarlaKarısık.UseVisualStyleBackColor = True
        '
        'RadioGokgurultulu
        '
        Me.RadioGokgurultulu.AutoSize = True
        Me.RadioGokgurultulu.Location = New System.Drawing.Point(337, 30)
        Me.RadioGokgurultulu.Name = "RadioGokgurultulu"
        Me.RadioGokgurultulu.Size = New System.Drawing.Size(90, 17)
        Me.RadioGokgurultulu.TabIndex = 3
        Me.RadioGokgurultulu.TabStop = True
        Me.RadioGokgurultulu.Text = "Gök Gürültülü"
        Me.RadioGokgurultulu.UseVisualStyleBackColor = True
        '
        'RadioBulutlu
        '
        Me.RadioBulutlu.AutoSize = True
        Me.RadioBulutlu.Location = New System.Drawing.Point(224, 30)
        Me.RadioBulutlu.Name = "RadioBulutlu"
        Me.RadioBulutlu.Size = New System.Drawing.Size(57, 17)
        Me.RadioBulutlu.TabIndex = 2
        Me.RadioBulutlu.TabStop = True
        Me.RadioBulutlu.Text = "Bulutlu"
        Me.RadioBulutlu.UseVisualStyleBackColor = True
        '
        'RadioAzbulutlu
        '
        Me.RadioAzbulutlu.AutoSize = True
        Me.RadioAzbulutlu.Location = New System.Drawing.Point(113, 30)
        Me.RadioAzbulutlu.Name = "RadioAzbulutlu"
        Me.RadioAzbulutlu.Size = New System.Drawing.Size(72, 17)
        Me.RadioAzbulutlu.TabIndex = 1
        Me.RadioAzbulutlu.TabStop = True
        Me.RadioAzbulutlu.Text = "Az Bulutlu"
        Me.RadioAzbulutlu.UseVisualStyleBackColor = True
        '
        'RadioGünesli
        '
        Me.RadioGünesli.AutoSize = True
        Me.RadioGünesli.Location = New System.Drawing.Point(15, 30)
        Me.RadioGünesli.Name = "RadioGünesli"
        Me.RadioGünesli.Size = New System.Drawing.Size(60, 17)
        Me.RadioGünesli.TabIndex = 0
        Me.RadioGünesli.TabStop = True
        Me.RadioGünesli.Text = "Güneşli"
        Me.RadioGünesli.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(229, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 13)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "Tarih :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(34, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(21, 13)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "il :"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(47, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Bölge :"
        '
        'BtnSil
        '
        Me.BtnSil.Location = New System.Drawing.Point(298, 394)
        Me.BtnSil.Name = "BtnSil"
        Me.BtnSil.Size = New System.Drawing.Size(75, 23)
        Me.BtnSil.TabIndex = 22
        Me.BtnSil.Text = "Sil"
        Me.BtnSil.UseVisualStyleBackColor = True
        '
        'BtnAra
        '
        Me.BtnAra.Location = New System.Drawing.Point(379, 35)
        Me.BtnAra.Name = "BtnAra"
        Me.BtnAra.Size = New System.Drawing.Size(75, 23)
        Me.BtnAra.TabIndex = 23
        Me.BtnAra.Text = "Ara"
        Me.BtnAra.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(461, 423)
        Me.Controls.Add(Me.BtnAra)
        Me.Controls.Add(Me.BtnSil)
        Me.Controls.Add(Me.kapat)
        Me.Controls.Add(Me.BtnGuncelle)
        Me.Controls.Add(Me.txtyorum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Comboil)
        Me.Controls.Add(Me.ComboBolge)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form2 - www.sample-site.example"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents kapat As System.Windows.Forms.Button
    Friend WithEvents BtnGuncelle As System.Windows.Forms.Button
    Friend WithEvents txtyorum As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Comboil As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBolge As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioSisli As System.Windows.Forms.RadioButton
    Friend WithEvents RadioYeryerYagmurlu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSaganakYagıs As System.Windows.Forms.RadioButton
    Friend WithEvents RadioParcalıBulutlu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKarYagışlı As System.Windows.Forms.RadioButton
    Friend WithEvents RadioKarlaKarısık As System.Windows.Forms.RadioButton
    Friend WithEvents RadioGokgurultulu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioBulutlu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioAzbulutlu As System.Windows.Forms.RadioButton
    Friend WithEvents RadioGünesli As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnSil As System.Windows.Forms.Button
    Friend WithEvents BtnAra As System.Windows.Forms.Button
End Class
