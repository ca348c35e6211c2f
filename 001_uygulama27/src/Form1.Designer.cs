using Microsoft.VisualBasic.CompilerServices;

namespace uygulama27
{
	[global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
	public partial class Form1 : global::System.Windows.Forms.Form
	{
		[global::System.Diagnostics.DebuggerNonUserCodeAttribute()]
		protected override void Dispose(bool disposing)
		{
			try {
                
				if (disposing && components != null) {
					components.Dispose();
				}
			}
			finally {
				base.Dispose(disposing);
			}
		}

		private global::System.ComponentModel.IContainer components;

		[global::System.Diagnostics.DebuggerStepThrough()]
		private void InitializeComponent()
		{
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.Label4 = new System.Windows.Forms.Label();
			this.txtadi = new System.Windows.Forms.TextBox();
			this.txtsoyadi = new System.Windows.Forms.TextBox();
			this.ComboFak = new System.Windows.Forms.ComboBox();
			this.ComboBol = new System.Windows.Forms.ComboBox();
			this.btnkaydet = new System.Windows.Forms.Button();
			this.SuspendLayout();

			this.Label1.AutoSize = true;
			this.Label1.Location = new System.Drawing.Point(33, 24);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(28, 13);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "Adı :";

			this.Label2.AutoSize = true;
			this.Label2.Location = new System.Drawing.Point(16, 56);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(45, 13);
			this.Label2.TabIndex = 1;
			this.Label2.Text = "Soyadı :";

			this.Label3.AutoSize = true;
			this.Label3.Location = new System.Drawing.Point(6, 88);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(55, 13);
			this.Label3.TabIndex = 2;
			this.Label3.Text = "Fakültesi :";

			this.Label4.AutoSize = true;
			this.Label4.Location = new System.Drawing.Point(13, 120);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(48, 13);
			this.Label4.TabIndex = 3;
			this.Label4.Text = "Bölümü :";

			this.txtadi.Location = new System.Drawing.Point(67, 21);
			this.txtadi.Name = "txtadi";
			this.txtadi.Size = new System.Drawing.Size(173, 20);
			this.txtadi.TabIndex = 4;

			this.txtsoyadi.Location = new System.Drawing.Point(67, 53);
			this.txtsoyadi.Name = "txtsoyadi";
			this.txtsoyadi.Size = new System.Drawing.Size(173, 20);
			this.txtsoyadi.TabIndex = 5;

			this.ComboFak.FormattingEnabled = true;
			this.ComboFak.Location = new System.Drawing.Point(67, 85);
			this.ComboFak.Name = "ComboFak";
			this.ComboFak.Size = new System.Drawing.Size(173, 21);
			this.ComboFak.TabIndex = 6;
			this.ComboFak.Text = "Birini Seçiniz";

			this.ComboBol.FormattingEnabled = true;
			this.ComboBol.Location = new System.Drawing.Point(67, 117);
			this.ComboBol.Name = "ComboBol";
			this.ComboBol.Size = new System.Drawing.Size(173, 21);
			this.ComboBol.TabIndex = 7;
			this.ComboBol.Text = "Birini Seçiniz";

			this.btnkaydet.Location = new System.Drawing.Point(140, 157);
			this.btnkaydet.Name = "btnkaydet";
			this.btnkaydet.Size = new System.Drawing.Size(100, 23);
			this.btnkaydet.TabIndex = 8;
			this.btnkaydet.Text = "Bilgilerimi Kaydet";
			this.btnkaydet.UseVisualStyleBackColor = true;

			this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
			this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
			this.ClientSize = new System.Drawing.Size(284, 197);
			this.Controls.Add(this.btnkaydet);
			this.Controls.Add(this.ComboBol);
			this.Controls.Add(this.ComboFak);
			this.Controls.Add(this.txtsoyadi);
			this.Controls.Add(this.txtadi);
			this.Controls.Add(this.Label4);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.Label1);
			this.Name = "Form1";
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen;
			this.Text = "Uygulama27";
			this.ResumeLayout(false);
			this.PerformLayout();
        }

        [global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.Label _Label1;
        
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.Label _Label2;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.Label _Label3;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.Label _Label4;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.TextBox _txtadi;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.TextBox _txtsoyadi;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.ComboBox _ComboFak;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.ComboBox _ComboBol;
		[global::System.Diagnostics.DebuggerBrowsable(global::System.Diagnostics.DebuggerBrowsableState.Never)]
		private global::System.Windows.Forms.Button _btnkaydet;

		internal virtual global::System.Windows.Forms.Label Label1
		{
			get
			{
				return this._Label1;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Label1 = value;
			}
		}
		internal virtual global::System.Windows.Forms.Label Label2
		{
			get
			{
				return this._Label2;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Label2 = value;
			}
		}
		internal virtual global::System.Windows.Forms.Label Label3
		{
			get
			{
				return this._Label3;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Label3 = value;
			}
		}
		internal virtual global::System.Windows.Forms.Label Label4
		{
			get
			{
				return this._Label4;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._Label4 = value;
			}
		}
		internal virtual global::System.Windows.Forms.TextBox txtadi
		{
			get
			{
				return this._txtadi;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._txtadi = value;
			}
		}
		internal virtual global::System.Windows.Forms.TextBox txtsoyadi
		{
			get
			{
				return this._txtsoyadi;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._txtsoyadi = value;
			}
		}
		internal virtual global::System.Windows.Forms.ComboBox ComboFak
		{
			get
			{
				return this._ComboFak;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if ((_ComboFak != null))
				{
					_ComboFak.SelectedIndexChanged -= ComboFak_SelectedIndexChanged;
				}
				_ComboFak = value;
				if ((_ComboFak != null))
				{
					_ComboFak.SelectedIndexChanged += ComboFak_SelectedIndexChanged;
				}
			}
		}
		internal virtual global::System.Windows.Forms.ComboBox ComboBol
		{
			get
			{
				return this._ComboBol;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				this._ComboBol = value;
			}
		}
		internal virtual global::System.Windows.Forms.Button btnkaydet
		{
			get
			{
				return this._btnkaydet;
			}
			[global::System.Runtime.CompilerServices.MethodImpl(global::System.Runtime.CompilerServices.MethodImplOptions.Synchronized)]
			set
			{
				if ((_btnkaydet != null))
				{
					_btnkaydet.Click -= btnkaydet_Click;
				}
				_btnkaydet = value;
				if ((_btnkaydet != null))
				{
					_btnkaydet.Click += btnkaydet_Click;
				}
			}
		}
	}
}
