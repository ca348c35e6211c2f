/*
 * Tests uygulama26's login button against a new data file. The constructor seeds the giris table
 * with ali/1234 and ayse/5678 before showing the form. LogIn fills the user and password boxes,
 * clicks the button and returns the texts of the message boxes that opened.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using Xunit;
using static Helpers;

namespace uygulama26.Tests
{
    public class Form1Tests : IDisposable
    {
        private readonly Form1 form = new Form1();

        public Form1Tests()
        {
            string data = NewDataFolder("vt1.mdb");
            Sql(data, "insert into giris (kuladi, sifre) values (@p0, @p1)", "ali", "1234");
            Sql(data, "insert into giris (kuladi, sifre) values (@p0, @p1)", "ayse", "5678");
            form.Show();
        }

        public void Dispose()
        {
            form.Dispose();
        }

        private List<string> LogIn(string user, string password)
        {
            Find<TextBox>(form, "txtkuladi").Text = user;
            Find<TextBox>(form, "txtsifre").Text = password;
            return Click(form, "btntamam");
        }

        [Fact]
        public void AStoredUserAndPasswordIsWelcomed()
        {
            Assert.Equal(new[] { "Merhaba ayse hoşgeldiniz" }, LogIn("ayse", "5678"));
            Assert.Equal("ayse", Find<TextBox>(form, "txtkuladi").Text);
            Assert.Equal("5678", Find<TextBox>(form, "txtsifre").Text);
        }

        [Fact]
        public void APairThatIsNotStoredTogetherIsNotFoundAndCleared()
        {
            // One pair is a stored user with another user's password, the other an unknown user
            // with a stored password, so only an exact stored pair is welcomed.
            foreach (var (user, password) in new[] { ("ali", "5678"), ("veli", "1234") })
            {
                Assert.Equal(new[] { "Sistemde kullanici bulunamadı." }, LogIn(user, password));
                Assert.Equal("", Find<TextBox>(form, "txtkuladi").Text);
                Assert.Equal("", Find<TextBox>(form, "txtsifre").Text);
            }
        }
    }
}
