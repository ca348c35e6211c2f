<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtfilmadi = New System.Windows.Forms.TextBox()
        Me.txtyonetmen = New System.Windows.Forms.TextBox()
        Me.txtyorum = New System.Windows.Forms.TextBox()
        Me.ComboYapim = New System.Windows.Forms.ComboBox()
        Me.ComboSay = New System.Windows.Forms.ComboBox()
        Me.btnkaydet = New System.Windows.Forms.Button()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Filmin Adı :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(63, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Yönetmeni :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 86)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(58, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Yapım Yılı :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(2, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Yıldız Sayısı :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(26, 149)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(43, 13)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Yorum :"
        '
        'txtfilmadi
        '
        Me.txtfilmadi.Location = New System.Drawing.Point(75, 19)
        Me.txtfilmadi.Name = "txtfilmadi"
        Me.txtfilmadi.Size = New System.Drawing.Size(158, 20)
        Me.txtfilmadi.TabIndex = 1
        '
        'txtyonetmen
        '
        Me.txtyonetmen.Location = New System.Drawing.Point(75, 53)
        Me.txtyonetmen.Name = "txtyonetmen"
        Me.txtyonetmen.Size = New System.Drawing.Size(158, 20)
        Me.txtyonetmen.TabIndex = 2
        '
        'txtyorum
        '
        Me.txtyorum.Location = New System.Drawing.Point(75, 146)
        Me.txtyorum.Multiline = True
        Me.txtyorum.Name = "txtyorum"
        Me.txtyorum.Size = New System.Drawing.Size(158, 74)
        Me.txtyorum.TabIndex = 5
        '
        'ComboYapim
        '
        Me.ComboYapim.FormattingEnabled = True
        Me.ComboYapim.Location = New System.Drawing.Point(75, 83)
        Me.ComboYapim.Name = "ComboYapim"
        Me.ComboYapim.Size = New System.Drawing.Size(121, 21)
        Me.ComboYapim.TabIndex = 3
        Me.ComboYapim.Text = "Birini Seçiniz"
        '
        'ComboSay
        '
        Me.ComboSay.FormattingEnabled = True
        Me.ComboSay.Location = New System.Drawing.Point(75, 114)
        Me.ComboSay.Name = "ComboSay"
        Me.ComboSay.Size = New System.Drawing.Size(121, 21)
        Me.ComboSay.TabIndex = 4
        Me.ComboSay.Text = "Birini Seçiniz"
        '
        'btnkaydet
        '
        Me.btnkaydet.Location = New System.Drawing.Point(114, 226)
        Me.btnkaydet.Name = "btnkaydet"
        Me.btnkaydet.Size = New System.Drawing.Size(119, 23)
        Me.btnkaydet.TabIndex = 6
        Me.btnkaydet.Text = "Bilgilerimi Kaydet"
        Me.btnkaydet.UseVisualStyleBackColor = True
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 261)
        Me.Controls.Add(Me.btnkaydet)
        Me.Controls.Add(Me.ComboSay)
        Me.Controls.Add(Me.ComboYapim)
        Me.Controls.Add(Me.txtyorum)
        Me.Controls.Add(Me.txtyonetmen)
        Me.Controls.Add(Me.txtfilmadi)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Uygulama28"
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents txtfilmadi As TextBox
    Friend WithEvents txtyonetmen As TextBox
    Friend WithEvents txtyorum As TextBox
    Friend WithEvents ComboYapim As ComboBox
    Friend WithEvents ComboSay As ComboBox
    Friend WithEvents btnkaydet As Button
    Friend WithEvents ErrorProvider1 As ErrorProvider
End Class
