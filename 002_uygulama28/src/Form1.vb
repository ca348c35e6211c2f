' Saves a film record (title, director, year, star count and comment) into an Access table over
' OLE DB. On load the two combos get fixed choices, and the save handler validates, inserts and
' then resets the inputs. The form-level connection is opened only around the insert.
Imports System.Data.OleDb

Public Class Form1

    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=|DataDirectory|\sinema.mdb; Persist Security info=False;")
    Dim sorgu As New OleDbCommand


    Private Sub btnkaydet_Click(sender As Object, e As EventArgs) Handles btnkaydet.Click
        ' If any input is missing, every control is marked, even ones already filled.
        If txtfilmadi.Text = "" Or txtyonetmen.Text = "" Or txtyorum.Text = "" Or ComboYapim.SelectedIndex = -1 Or ComboSay.SelectedIndex = -1 Then
            ErrorProvider1.SetError(txtfilmadi, "Boş Geçilemez !")
            ErrorProvider1.SetError(txtyonetmen, "Boş Geçilemez !")
            ErrorProvider1.SetError(txtyorum, "Boş Geçilemez !")
            ErrorProvider1.SetError(ComboYapim, "Boş Geçilemez !")
            ErrorProvider1.SetError(ComboSay, "Boş Geçilemez !")
        Else

            ' OLE DB binds parameters by position, not name, so the AddWithValue calls must follow
            ' the placeholder order.
            sorgu = New OleDbCommand("insert into filmler(filmadi,yonetmeni,yapimyili,yildizsay,yorum) Values(@filmadi,@yonetmeni,@yapimyili,@yildizsay,@yorum)", baglanti)
            sorgu.Parameters.AddWithValue("@filmadi", txtfilmadi.Text)
            sorgu.Parameters.AddWithValue("@yonetmeni", txtyonetmen.Text)
            sorgu.Parameters.AddWithValue("@yapimyili", ComboYapim.SelectedItem)
            sorgu.Parameters.AddWithValue("@yildizsay", ComboSay.SelectedItem)
            sorgu.Parameters.AddWithValue("@yorum", txtyorum.Text)
            baglanti.Open()
            Try
                sorgu.ExecuteNonQuery()
            Finally
                ' Finally closes the connection even if the insert throws; the exception then
                ' skips the message and reset.
                baglanti.Close()
            End Try
            MessageBox.Show("Bilgileriniz Kaydedildi !", "Kayıt Başarılı", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

            txtfilmadi.Clear()
            txtyonetmen.Clear()
            txtyorum.Clear()
            txtfilmadi.Focus()
            ' Removes the markers left by an earlier rejected attempt.
            ErrorProvider1.Clear()
            ' Setting the text alone leaves the last pick selected, and the next save would store it.
            ComboSay.SelectedIndex = -1
            ComboYapim.SelectedIndex = -1
            ComboSay.ResetText()
            ComboYapim.ResetText()
            ' This is only display text; SelectedIndex stays -1, so saving again fails validation
            ' until a choice is made.
            ComboYapim.Text = "Birini Seçiniz"
            ComboSay.Text = "Birini Seçiniz"
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' Both bounds are inclusive, giving 119 years.
        For i = 1900 To 2018
            ComboYapim.Items.Add(i)
        Next
        For i = 1 To 5
            ComboSay.Items.Add(i)
        Next
    End Sub
End Class
