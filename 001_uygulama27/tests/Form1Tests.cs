/*
 * Drives uygulama27's Form1 through its named controls, then checks the message box texts, the
 * list contents and the rows written to the data file. Each test gets a new instance, so each one
 * gets a new data folder and a newly shown form, and no rows carry over between tests. Save fills
 * both text boxes, picks a faculty and a department, clicks the save button and returns the texts
 * of the message boxes that Click answered. The tests run one at a time because the folder is set
 * through the shared DataDirectory.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using Xunit;
using static Helpers;

namespace uygulama27.Tests
{
    public class Form1Tests : IDisposable
    {
        private const string Saved = "Bilgileriniz başarıyla kaydedilmiştir !";
        private const string Refused = "Adınız veya Soyadınız rakam içeremez !";

        /// <summary>
        /// Field initializers run in textual order, so |DataDirectory| already points at the fresh
        /// folder when Form1 is constructed on the next line.
        /// </summary>
        private readonly string data = NewDataFolder("vt1.mdb");
        private readonly Form1 form = new Form1();

        public Form1Tests()
        {
            form.Show();
        }

        public void Dispose()
        {
            form.Dispose();
        }

        /// <summary>
        /// Looked up again on each use, by control name, with nested controls searched as well.
        /// </summary>
        private ComboBox Faculties => Find<ComboBox>(form, "ComboFak");

        private ComboBox Departments => Find<ComboBox>(form, "ComboBol");

        private List<string> Save(string name, string surname)
        {
            Find<TextBox>(form, "txtadi").Text = name;
            Find<TextBox>(form, "txtsoyadi").Text = surname;
            // Index 2 with index 1 is the pair that the save test expects to be stored as
            // "Mühendislik Fakültesi" and "Bilgisayar Mühendisligi".
            Faculties.SelectedIndex = 2;
            Departments.SelectedIndex = 1;
            return Click(form, "btnkaydet");
        }

        [Fact]
        public void StartListsTheFourFacultiesWithDepartmentsDisabled()
        {
            Assert.Equal(new[] { "Tıp Fakültesi", "Dış Hekimliği Fakültesi", "Mühendislik Fakültesi", "Eğitim Fakültesi" }, Faculties.Items.Cast<string>());
            Assert.False(Departments.Enabled);
        }

        [Fact]
        public void ChoosingAFacultyListsItsOwnFourDepartments()
        {
            string[] oneOfEach = { "Göz Hastalıkları", "Ortodonti", "Makine Mühendisliği", "Matematik Öğretmenliği" };
            for (int i = 0; i < oneOfEach.Length; i++)
            {
                // Each new faculty choice must enable the department list and refill it with
                // exactly four entries, including oneOfEach[i].
                Faculties.SelectedIndex = i;
                Assert.True(Departments.Enabled);
                Assert.Equal(4, Departments.Items.Count);
                Assert.Contains(oneOfEach[i], Departments.Items.Cast<string>());
            }
        }

        [Fact]
        public void SaveStoresTheRowAndResetsTheForm()
        {
            Assert.Equal(new[] { Saved }, Save("Ali", "Veli"));

            // The rows are read straight from the file through SQLite, so the check does not
            // depend on the form's own connection.
            var row = Assert.Single(Sql(data, "select adi, soyadi, fakulte, bolum from bilgiler"));
            Assert.Equal(new object[] { "Ali", "Veli", "Mühendislik Fakültesi", "Bilgisayar Mühendisligi" }, row);
            Assert.Equal("", Find<TextBox>(form, "txtadi").Text);
            Assert.Equal("", Find<TextBox>(form, "txtsoyadi").Text);
            Assert.Equal("Birini Seçiniz", Faculties.Text);
            Assert.Equal("Birini Seçiniz", Departments.Text);
            Assert.False(Departments.Enabled);

            // Saved again with nothing picked from the lists: both fields are stored empty.
            Find<TextBox>(form, "txtadi").Text = "Ayşe";
            Find<TextBox>(form, "txtsoyadi").Text = "Kaya";
            Assert.Equal(new[] { Saved }, Click(form, "btnkaydet"));
            // Row index 1 is the second save.
            Assert.Equal(new object[] { "Ayşe", "Kaya", DBNull.Value, DBNull.Value }, Sql(data, "select adi, soyadi, fakulte, bolum from bilgiler")[1]);
        }

        [Fact]
        public void ANameOrSurnameThatIsANumberIsRefusedButADigitInTextIsNot()
        {
            Assert.Equal(new[] { Refused }, Save("123", "Veli"));
            Assert.Equal(new[] { Refused }, Save("Ali", "123"));
            // Checked after both refusals, so neither of them wrote a row.
            Assert.Empty(Sql(data, "select * from bilgiler"));

            // "Ali2" contains a digit and is still saved, so only a name or surname that is
            // entirely a number is refused.
            Assert.Equal(new[] { Saved }, Save("Ali2", "Veli"));
            Assert.Equal("Ali2", Assert.Single(Sql(data, "select adi from bilgiler"))[0]);
        }
    }
}
