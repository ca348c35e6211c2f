' Looks up a weather record by date in an Access database, shows it in the form's controls, and
' lets the user change or delete that row. One connection and a command field are shared by all
' handlers, and each handler opens the connection only around its own command. The search must run
' first: it enables the editing controls and fills the region, province and stored date that the
' update and delete use to find the row. After a delete or a cancelled delete, the form disables
' both searching and editing.
Imports System.Data.OleDb

Public Class Form2

    ''' <summary>
    ''' The Jet OLE DB provider opens the .mdb file, and |DataDirectory| resolves to the
    ''' application's data directory at run time.
    ''' </summary>
    Dim baglanti As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0; Data Source=|DataDirectory|\meteor.mdb; Persist Security info=False;")
    ''' <summary>
    ''' Each handler replaces this with a fresh command, so parameters never carry over from an
    ''' earlier click.
    ''' </summary>
    Dim sorgu As New OleDbCommand
    Dim dr As OleDbDataReader
    ' The date of the record on screen: update and delete act on it, whatever the picker shows now.
    Dim tarih As String

    ''' <summary>
    ''' Editing stays locked until a search has loaded a record, so update and delete cannot run
    ''' before tarih is set.
    ''' </summary>
    Private Sub Form2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBolge.Enabled = False
        Comboil.Enabled = False
        GroupBox1.Enabled = False
        txtyorum.Enabled = False
        BtnGuncelle.Enabled = False
        BtnSil.Enabled = False
    End Sub

    Private Sub kapat_Click(sender As Object, e As EventArgs) Handles kapat.Click
        Close()
    End Sub

    ''' <summary>
    ''' LIKE with a pattern that has no wildcard works as an exact text match. If several rows share
    ''' the date, each pass of the loop overwrites the controls, so the last row read stays on
    ''' screen. If no row matches, the controls and tarih keep whatever they held before.
    ''' </summary>
    Private Sub BtnAra_Click(sender As Object, e As EventArgs) Handles BtnAra.Click
        sorgu = New OleDbCommand("Select * From anatablo where tarih like @tarih", baglanti)
        ' The date is sent as "dd.MM.yyyy" text, with day and month padded to two digits. Update
        ' and delete send the date of the row found here.
        sorgu.Parameters.AddWithValue("@tarih", DateTimePicker1.Value.ToString("dd.MM.yyyy"))
        baglanti.Open()

        Try
            dr = sorgu.ExecuteReader

            If dr.HasRows = False Then
                MessageBox.Show("Bu bilgiyi içeren herhangi bir kayıt bulunamadı !", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else

                Do While dr.Read
                    ' Codes 1 to 10 match the kod values the update writes, for example 9 selects
                    ' the Sisli button. Any other code leaves the previous radio selection
                    ' unchanged.
                    If dr("havadurumukodu") = 1 Then
                        RadioGünesli.Checked = True
                    ElseIf dr("havadurumukodu") = 2 Then
                        RadioAzbulutlu.Checked = True
                    ElseIf dr("havadurumukodu") = 3 Then
                        RadioBulutlu.Checked = True
                    ElseIf dr("havadurumukodu") = 4 Then
                        RadioGokgurultulu.Checked = True
                    ElseIf dr("havadurumukodu") = 5 Then
                        RadioKarlaKarısık.Checked = True
                    ElseIf dr("havadurumukodu") = 6 Then
                        RadioKarYagışlı.Checked = True
                    ElseIf dr("havadurumukodu") = 7 Then
                        RadioParcalıBulutlu.Checked = True
                    ElseIf dr("havadurumukodu") = 8 Then
                        RadioSaganakYagıs.Checked = True
                    ElseIf dr("havadurumukodu") = 9 Then
                        RadioSisli.Checked = True
                    ElseIf dr("havadurumukodu") = 10 Then
                        RadioYeryerYagmurlu.Checked = True
                    End If

                    GroupBox1.Enabled = True
                    txtyorum.Enabled = True
                    BtnGuncelle.Enabled = True
                    BtnSil.Enabled = True
                    ' The region and province boxes stay disabled and only display the loaded values.
                    ' The update and the delete use the province text to find the row.
                    ComboBolge.Text = dr("bolge")
                    Comboil.Text = dr("il")
                    txtyorum.Text = dr("yorum")
                    tarih = dr("tarih")

                Loop
            End If

            ' If an exception is thrown, this line is skipped and only the connection is closed in
            ' Finally.
            dr.Close()
        Finally
            baglanti.Close()
        End Try

    End Sub

    Private Sub BtnGuncelle_Click(sender As Object, e As EventArgs) Handles BtnGuncelle.Click

        ' The text "Birini Seçiniz" means no region or province is loaded, so nothing is written.
        If ComboBolge.Text = "Birini Seçiniz" Then
            MessageBox.Show("Lütfen bölge seçimi yapınız !", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        ElseIf Comboil.Text = "Birini Seçiniz" Then
            MessageBox.Show("Lütfen il seçimi yapınız !", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        Else
            ' If no button is checked, kod stays 0 and str stays Nothing.
            Dim str As String = Nothing
            Dim kod As Byte

            If RadioGünesli.Checked = True Then
                kod = 1
                str = "Güneşli"
            ElseIf RadioAzbulutlu.Checked = True Then
                kod = 2
                str = "Az Bulutlu"
            ElseIf RadioBulutlu.Checked = True Then
                kod = 3
                str = "Bulutlu"
            ElseIf RadioGokgurultulu.Checked = True Then
                kod = 4
                str = "Gök Gürültülü ve Sağanak Yağışlı"
            ElseIf RadioKarlaKarısık.Checked = True Then
                kod = 5
                str = "Karla Karışık Yağmurlu"
            ElseIf RadioKarYagışlı.Checked = True Then
                kod = 6
                str = "Kar Yağışlı"
            ElseIf RadioParcalıBulutlu.Checked = True Then
                kod = 7
                str = "Parçalı Bulutlu"
            ElseIf RadioSaganakYagıs.Checked = True Then
                kod = 8
                str = "Sağanak Yağışlı"
            ElseIf RadioSisli.Checked = True Then
                kod = 9
                str = "Sisli"
            ElseIf RadioYeryerYagmurlu.Checked = True Then
                kod = 10
                str = "Yer Yer Yağmurlu"
            End If

            ' OleDb binds parameters by position, not by name, so the five AddWithValue calls
            ' below must stay in the same order as the placeholders in the SQL.
            sorgu = New OleDbCommand("Update anatablo set havadurumukodu=@havadurumkodu, havadurumu=@havadurumu, yorum=@yorum Where il=@il and tarih=@tarih", baglanti)
            sorgu.Parameters.AddWithValue("@havadurumkodu", kod)
            sorgu.Parameters.AddWithValue("@havadurumu", str)
            sorgu.Parameters.AddWithValue("@yorum", txtyorum.Text)
            sorgu.Parameters.AddWithValue("@il", Comboil.Text)
            sorgu.Parameters.AddWithValue("@tarih", tarih)
            baglanti.Open()
            Try
                ' The number of affected rows is not checked, so the success message below appears
                ' whenever no exception is thrown, even if no row matched.
                sorgu.ExecuteNonQuery()
            Finally
                baglanti.Close()
            End Try

            MessageBox.Show("Bilgileriniz başarıyla güncellenmiştir !", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        End If

    End Sub

    Private Sub BtnSil_Click(sender As Object, e As EventArgs) Handles BtnSil.Click
        ' A region other than the placeholder shows that a search has loaded a record.
        If ComboBolge.Text <> "Birini Seçiniz" Then
            ' Button2 makes No the default, so pressing Enter cancels the delete.
            Dim result As DialogResult = MessageBox.Show("Kayıt siliniyor ! İşlemi onaylıyor musunuz ?", "Bilgilendirme", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button2)

            If result = DialogResult.Yes Then
                ' Like the update, this matches the province and date of the record on screen.
                sorgu = New OleDbCommand("Delete From anatablo Where il=@il and tarih=@tarih", baglanti)
                sorgu.Parameters.AddWithValue("@il", Comboil.Text)
                sorgu.Parameters.AddWithValue("@tarih", tarih)
                baglanti.Open()
                Try
                    sorgu.ExecuteNonQuery()
                Finally
                    baglanti.Close()
                End Try

                MessageBox.Show("Bilgiler veritabanından silinmiştir.", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            Else
                MessageBox.Show("İşlem iptal edildi", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
            End If

            ' Both branches end here. Nothing in this form enables the picker or the search button
            ' again, so after a delete or a cancel no further search is possible in this instance.
            DateTimePicker1.Enabled = False
            BtnAra.Enabled = False
            BtnGuncelle.Enabled = False
            BtnSil.Enabled = False
            txtyorum.Enabled = False
            GroupBox1.Enabled = False

        Else

            MessageBox.Show("Lütfen arama sorgunuzu gerçekleştiriniz !", "Bilgilendirme", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)

        End If
    End Sub
End Class
