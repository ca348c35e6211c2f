/*
 * Collects a first name, surname, faculty and department, stores them as one row in an Access
 * database file through OLE DB, then resets the form for the next entry. The faculty list is
 * filled on load, and picking a faculty refills and enables the department list. Saving clears all
 * inputs and disables the department box again until a faculty is chosen.
 */
using System;
using System.Windows.Forms;
using System.Data.OleDb;

namespace uygulama27
{
    public partial class Form1 : global::System.Windows.Forms.Form
    {

        /// <summary>
        /// The connection and command made in the constructor are replaced with new objects on
        /// every save click, so no state carries over between saves.
        /// </summary>
        System.Data.OleDb.OleDbConnection baglanti;
        string baglanti_metni;
        System.Data.OleDb.OleDbCommand sorgu;

        public Form1()
        {
            Load += Form1_Load;
            baglanti = new System.Data.OleDb.OleDbConnection();
            sorgu = new System.Data.OleDb.OleDbCommand();
            InitializeComponent();
        }

        private void btnkaydet_Click(object sender, System.EventArgs e)
        {

            // A save goes ahead only when neither box parses as a whole number. For example, "42"
            // is rejected. The non-short-circuit & evaluates both IsNumeric calls every time.
            if (!Microsoft.VisualBasic.Information.IsNumeric(txtadi.Text) & !Microsoft.VisualBasic.Information.IsNumeric(txtsoyadi.Text))
            {
                // |DataDirectory| is expanded by the data provider to the application's data
                // directory, so vt1.mdb is looked up there rather than in the current working
                // folder.
                baglanti_metni = "Provider=Microsoft.Jet.Oledb.4.0; Data Source=|DataDirectory|\\vt1.mdb; Persist Security info=False;";

                baglanti = new System.Data.OleDb.OleDbConnection(baglanti_metni);


                // OLE DB binds parameters by position, not by name, so the AddWithValue calls
                // below must stay in the same order as the placeholders in the VALUES list.
                sorgu = new System.Data.OleDb.OleDbCommand("insert into bilgiler(adi,soyadi,fakulte,bolum) Values(@adi,@soyadi,@fakulte,@bolum)", baglanti);
                sorgu.Parameters.AddWithValue("@adi", txtadi.Text);
                sorgu.Parameters.AddWithValue("@soyadi", txtsoyadi.Text);
                // SelectedItem is null when the user typed into the combo instead of picking an
                // entry; the provider refuses a null value, so DBNull.Value stores an empty field.
                sorgu.Parameters.AddWithValue("@fakulte", ComboFak.SelectedItem ?? DBNull.Value);
                sorgu.Parameters.AddWithValue("@bolum", ComboBol.SelectedItem ?? DBNull.Value);

                // Nothing here catches a failed Open or insert, so an exception skips the message
                // and leaves the form filled in; the connection is released all the same.
                try
                {
                    baglanti.Open();
                    sorgu.ExecuteNonQuery();
                }
                finally
                {
                    sorgu.Dispose();
                    baglanti.Dispose();
                    baglanti.Close();
                }

                // Reached only after the insert returns, because an exception from the try block
                // leaves the method before this line.
                System.Windows.Forms.MessageBox.Show("Bilgileriniz başarıyla kaydedilmiştir !", "Bilgilendirme", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1);

                txtadi.Clear();
                txtsoyadi.Clear();
                // Setting the text alone leaves the last pick selected, and the next save would store it.
                ComboFak.SelectedIndex = -1;
                ComboBol.SelectedIndex = -1;
                ComboFak.ResetText();
                ComboBol.ResetText();
                ComboFak.Text = "Birini Seçiniz";
                ComboBol.Text = "Birini Seçiniz";
                // Clearing ComboFak's index to -1 above raises its SelectedIndexChanged, which
                // matches no branch. The department box therefore keeps its old items, and
                // disabling it here is what stops a department being chosen without a faculty.
                ComboBol.Enabled = false;
            }
            else
            {
                System.Windows.Forms.MessageBox.Show("Adınız veya Soyadınız rakam içeremez !", "Bilgilendirme", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information, System.Windows.Forms.MessageBoxDefaultButton.Button1);

            }
        }

        /// <summary>
        /// Runs after InitializeComponent. The faculties are added in the order 0 to 3, and that
        /// order is what ComboFak_SelectedIndexChanged relies on to choose each department list.
        /// </summary>
        private void Form1_Load(object sender, System.EventArgs e)
        {
            ComboBol.Enabled = false;

            ComboFak.Items.Add("Tıp Fakültesi");
            ComboFak.Items.Add("Dış Hekimliği Fakültesi");
            ComboFak.Items.Add("Mühendislik Fakültesi");
            ComboFak.Items.Add("Eğitim Fakültesi");

        }

        /// <summary>
        /// Each branch resets the prompt text, empties the department list, enables the box and
        /// adds four departments for the faculty at that index. Any other index, such as -1 after a
        /// save, leaves the department box untouched.
        /// </summary>
        private void ComboFak_SelectedIndexChanged(object sender, System.EventArgs e)
        {

            if (ComboFak.SelectedIndex == 0)
            {
                ComboBol.Text = "Birini Seçiniz";
                ComboBol.Items.Clear();
                ComboBol.Enabled = true;

                ComboBol.Items.Add("Beyin ve Sinir Cerrahisi");
                ComboBol.Items.Add("Deri ve Zührevi Hastalıklar");
                ComboBol.Items.Add("Genel Cerrahi Ana Bilim Dalı");
                ComboBol.Items.Add("Göz Hastalıkları");
            }
            else if (ComboFak.SelectedIndex == 1)
            {
                ComboBol.Text = "Birini Seçiniz";
                ComboBol.Items.Clear();
                ComboBol.Enabled = true;

                ComboBol.Items.Add("Ağız, Diş ve Çene Cerrahisi");
                ComboBol.Items.Add("Diş Hastalıkları ve Tedavisi");
                ComboBol.Items.Add("Ortodonti");
                ComboBol.Items.Add("Protetik Diş Tedavisi");
            }
            else if (ComboFak.SelectedIndex == 2)
            {
                ComboBol.Text = "Birini Seçiniz";
                ComboBol.Items.Clear();
                ComboBol.Enabled = true;

                ComboBol.Items.Add("Makine Mühendisliği");
                ComboBol.Items.Add("Bilgisayar Mühendisligi");
                ComboBol.Items.Add("Elektrik ve Elektronik Mühendisliği");
                ComboBol.Items.Add("Mekatronik Mühendisliği");

            }
            else if (ComboFak.SelectedIndex == 3)
            {
                ComboBol.Text = "Birini Seçiniz";
                ComboBol.Items.Clear();
                ComboBol.Enabled = true;

                ComboBol.Items.Add("Bilgisayar Öğretmenliği");
                ComboBol.Items.Add("Sınıf Öğretmenliği");
                ComboBol.Items.Add("Okul Öncesi Öğretmenliği");
                ComboBol.Items.Add("Matematik Öğretmenliği");

            }

        }
    }
}
