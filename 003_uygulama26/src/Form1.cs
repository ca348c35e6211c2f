/*
 * Windows Forms login dialog. Clicking the button opens an OLE DB connection to vt1.mdb and
 * queries the giris table for a row that matches both text boxes. A match shows a welcome message
 * with that row's kuladi. No match shows a warning and clears both boxes.
 */
using Microsoft.VisualBasic;
using System;
using System.ComponentModel;
using System.Diagnostics;
using System.Drawing;
using System.Windows.Forms;
using System.Data.OleDb;
using Microsoft.VisualBasic.CompilerServices;

namespace uygulama26
{
    [DesignerGenerated()]
    public class Form1 : Form
    {
        string baglanti_metni;
        OleDbConnection baglanti = new OleDbConnection();
        OleDbCommand sorgu = new OleDbCommand();
        OleDbDataReader dr;

        private IContainer components;
        internal Label Label1;
        internal Label Label2;
        internal TextBox txtkuladi;
        internal TextBox txtsifre;
        internal Button btntamam;

        public Form1()
        {
            InitializeComponent();
        }

        private void btntamam_Click(object sender, EventArgs e)
        {
            // At run time, |DataDirectory| is replaced with the application's data directory, so
            // vt1.mdb is looked up there.
            baglanti_metni = "Provider=Microsoft.Jet.Oledb.4.0; Data Source=|DataDirectory|\\vt1.mdb; Persist Security info=False;";
            baglanti = new OleDbConnection(baglanti_metni);
            // OLE DB binds parameters by position, not by name, so the two AddWithValue calls
            // below must stay in the same order as the placeholders here.
            sorgu = new OleDbCommand("Select * From giris Where kuladi=@kuladi and sifre=@sifre", baglanti);
            sorgu.Parameters.AddWithValue("@kuladi", txtkuladi.Text);
            sorgu.Parameters.AddWithValue("@sifre", txtsifre.Text);
            baglanti.Open();
            dr = sorgu.ExecuteReader();
            // HasRows is true when at least one row matched. Only the first row is read, so
            // duplicates greet with the first row's name.
            if (dr.HasRows)
            {
                dr.Read();
                MessageBox.Show("Merhaba " + dr["kuladi"] + " " + "hoşgeldiniz", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1);
            }
            else
            {
                MessageBox.Show("Sistemde kullanici bulunamadı.", "Uyarı", MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1);
                txtkuladi.Clear();
                txtsifre.Clear();
            }
            sorgu.Dispose();
            baglanti.Dispose();
            baglanti.Close();
        }

        [DebuggerNonUserCode()]
        protected override void Dispose(bool disposing)
        {
            try
            {
                // InitializeComponent never assigns components, so it stays null here and only the
                // base disposal runs.
                if (disposing && components != null)
                {
                    components.Dispose();
                }
            }
            finally
            {
                base.Dispose(disposing);
            }
        }

        [DebuggerStepThrough()]
        private void InitializeComponent()
        {
            Label1 = new Label();
            Label2 = new Label();
            txtkuladi = new TextBox();
            txtsifre = new TextBox();
            btntamam = new Button();
            SuspendLayout();
            // 
            // Label1
            // 
            Label1.AutoSize = true;
            Label1.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(162)));
            Label1.Location = new Point(7, 25);
            Label1.Name = "Label1";
            Label1.Size = new Size(85, 13);
            Label1.TabIndex = 0;
            Label1.Text = "Kullanıcı Adi :";
            // 
            // Label2
            // 
            Label2.AutoSize = true;
            Label2.Font = new Font("Microsoft Sans Serif", 8.25F, FontStyle.Bold, GraphicsUnit.Point, ((byte)(162)));
            Label2.Location = new Point(51, 61);
            Label2.Name = "Label2";
            Label2.Size = new Size(41, 13);
            Label2.TabIndex = 1;
            Label2.Text = "Şifre :";
            // 
            // txtkuladi
            // 
            txtkuladi.Location = new Point(98, 22);
            txtkuladi.Name = "txtkuladi";
            txtkuladi.Size = new Size(147, 20);
            txtkuladi.TabIndex = 2;
            // 
            // txtsifre
            // 
            txtsifre.Location = new Point(98, 58);
            txtsifre.Name = "txtsifre";
            txtsifre.Size = new Size(147, 20);
            txtsifre.TabIndex = 3;
            // 
            // btntamam
            // 
            btntamam.Location = new Point(170, 102);
            btntamam.Name = "btntamam";
            btntamam.Size = new Size(75, 23);
            btntamam.TabIndex = 4;
            btntamam.Text = "Giriş";
            btntamam.UseVisualStyleBackColor = true;
            btntamam.Click += new EventHandler(btntamam_Click);
            // 
            // Form1
            // 
            AutoScaleDimensions = new SizeF(6F, 13F);
            AutoScaleMode = AutoScaleMode.Font;
            ClientSize = new Size(284, 137);
            Controls.Add(btntamam);
            Controls.Add(txtsifre);
            Controls.Add(txtkuladi);
            Controls.Add(Label2);
            Controls.Add(Label1);
            Name = "Form1";
            StartPosition = FormStartPosition.CenterScreen;
            Text = "Uygulama26";
            ResumeLayout(false);
            PerformLayout();
        }
    }
}
