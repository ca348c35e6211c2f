Imports Xunit

''' <summary>
''' Tests Form2, which finds the weather row for the picker's date and lets that row be updated or
''' deleted. Three rows, two on 5 March 2024 and one on 6 March, are seeded before the form is
''' shown. Search sets the picker and clicks BtnAra, and rows read back with Sql show which row a
''' change touched.
''' </summary>
Public Class Form2Tests
    Implements IDisposable

    ' The radio buttons and the condition texts in the order of their codes, 1 to 10.
    Private ReadOnly Radios As String() = {"RadioGünesli", "RadioAzbulutlu", "RadioBulutlu", "RadioGokgurultulu", "RadioKarlaKarısık", "RadioKarYagışlı", "RadioParcalıBulutlu", "RadioSaganakYagıs", "RadioSisli", "RadioYeryerYagmurlu"}
    Private ReadOnly Conditions As String() = {"Güneşli", "Az Bulutlu", "Bulutlu", "Gök Gürültülü ve Sağanak Yağışlı", "Karla Karışık Yağmurlu", "Kar Yağışlı", "Parçalı Bulutlu", "Sağanak Yağışlı", "Sisli", "Yer Yer Yağmurlu"}
    Private Const Question As String = "Kayıt siliniyor ! İşlemi onaylıyor musunuz ?"
    ''' <summary>
    ''' Ordering by rowid keeps the constructor's insertion order, so stored(0), (1) and (2) are
    ''' İstanbul and İzmir on 5 March, then İzmir on 6 March; the table's second column is left out.
    ''' </summary>
    Private Const Rows As String = "select tarih, il, havadurumukodu, havadurumu, yorum from anatablo order by rowid"

    Private ReadOnly data As String = NewDataFolder("meteor.mdb")
    Private ReadOnly form As New Form2()

    Public Sub New()
        ' The first call makes the data file from its schema, and dates are stored as dd.MM.yyyy
        ' text.
        Sql(data, "insert into anatablo values (@p0, @p1, @p2, @p3, @p4, @p5)", "05.03.2024", "Marmara", "İstanbul", 3, "Bulutlu", "Serin")
        Sql(data, "insert into anatablo values (@p0, @p1, @p2, @p3, @p4, @p5)", "05.03.2024", "Ege", "İzmir", 1, "Güneşli", "Ilık")
        Sql(data, "insert into anatablo values (@p0, @p1, @p2, @p3, @p4, @p5)", "06.03.2024", "Ege", "İzmir", 2, "Az Bulutlu", "Rüzgarlı")
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    Private Function Search(day As Integer) As List(Of String)
        Find(form, "DateTimePicker1").Value = New Date(2024, 3, day)
        Return Click(form, "BtnAra")
    End Function

    Private Sub AssertEnabled(enabled As Boolean, ParamArray names As String())
        For Each name In names
            Assert.Equal(enabled, Find(form, name).Enabled)
        Next
    End Sub

    <Fact>
    Public Sub StartDisablesEverythingButTheSearch()
        ' Only the disabled side is checked here; DateTimePicker1 and BtnAra are not asserted.
        AssertEnabled(False, "ComboBolge", "Comboil", "GroupBox1", "txtyorum", "BtnGuncelle", "BtnSil")
    End Sub

    <Fact>
    Public Sub SearchShowsTheRowOfThatDateAndEnablesEditing()
        Assert.Empty(Search(6))

        ' The 6 March row has code 2, so the second radio is checked.
        Assert.True(Find(form, "RadioAzbulutlu").Checked)
        Assert.Equal("Ege", Find(form, "ComboBolge").Text)
        Assert.Equal("İzmir", Find(form, "Comboil").Text)
        Assert.Equal("Rüzgarlı", Find(form, "txtyorum").Text)
        AssertEnabled(True, "GroupBox1", "txtyorum", "BtnGuncelle", "BtnSil")
    End Sub

    <Fact>
    Public Sub SearchOnADateWithNoRowSaysSo()
        Assert.Equal({"Bu bilgiyi içeren herhangi bir kayıt bulunamadı !"}, Search(7))
        AssertEnabled(False, "GroupBox1", "txtyorum", "BtnGuncelle", "BtnSil")
    End Sub

    <Fact>
    Public Sub UpdateChangesOnlyThatProvincesRowOfThatDate()
        ' Of the two 5 March rows, the İzmir one ends up changed, so that is the row on screen;
        ' RadioSisli gives code 9 and the text Sisli.
        Search(5)
        Find(form, "RadioSisli").Checked = True
        Find(form, "txtyorum").Text = "Sisli sabah"
        Assert.Equal({"Bilgileriniz başarıyla güncellenmiştir !"}, Click(form, "BtnGuncelle"))

        Dim stored = Sql(data, Rows)
        Assert.Equal(New Object() {"05.03.2024", "İstanbul", 3L, "Bulutlu", "Serin"}, stored(0))
        Assert.Equal(New Object() {"05.03.2024", "İzmir", 9L, "Sisli", "Sisli sabah"}, stored(1))
        Assert.Equal(New Object() {"06.03.2024", "İzmir", 2L, "Az Bulutlu", "Rüzgarlı"}, stored(2))

        ' With the picker moved on since the search, the update still takes the row on screen.
        Find(form, "DateTimePicker1").Value = New Date(2024, 3, 6)
        Find(form, "txtyorum").Text = "Öğlen açtı"
        Click(form, "BtnGuncelle")
        stored = Sql(data, Rows)
        Assert.Equal("Öğlen açtı", stored(1)(4))
        Assert.Equal("Rüzgarlı", stored(2)(4))
    End Sub

    <Fact>
    Public Sub EachCodeIsReadIntoItsRadioAndWrittenBackWithItsText()
        For code = 1 To 10
            ' Only the code changes here, and the text stays Az Bulutlu until the update rewrites
            ' it; for example, code 4 comes back with Gök Gürültülü ve Sağanak Yağışlı.
            Sql(data, "update anatablo set havadurumukodu = @p0 where tarih = '06.03.2024'", code)
            Search(6)
            Assert.True(Find(form, Radios(code - 1)).Checked, Radios(code - 1))

            Click(form, "BtnGuncelle")
            Assert.Equal(New Object() {CLng(code), Conditions(code - 1)}, Sql(data, "select havadurumukodu, havadurumu from anatablo where tarih = '06.03.2024'")(0))
        Next
    End Sub

    <Fact>
    Public Sub DeleteConfirmedRemovesOnlyTheRowOnScreen()
        Search(5)
        ' The picker moved on since the search does not change which row goes.
        Find(form, "DateTimePicker1").Value = New Date(2024, 3, 6)
        ' Yes answers both the confirmation and the notice after it, and their texts come back in
        ' that order.
        Assert.Equal({Question, "Bilgiler veritabanından silinmiştir."}, Click(form, "BtnSil", DialogResult.Yes))

        Dim stored = Sql(data, Rows)
        ' İstanbul on 5 March and İzmir on 6 March remain, so the 5 March İzmir row is the one
        ' that went.
        Assert.Equal({"05.03.2024", "06.03.2024"}, stored.Select(Function(row) row(0)))
        Assert.Equal({"İstanbul", "İzmir"}, stored.Select(Function(row) row(1)))
        AssertEnabled(False, "DateTimePicker1", "BtnAra", "BtnGuncelle", "BtnSil", "txtyorum", "GroupBox1")
    End Sub

    <Fact>
    Public Sub DeleteAnsweredNoDeletesNothing()
        Search(5)
        Assert.Equal({Question, "İşlem iptal edildi"}, Click(form, "BtnSil", DialogResult.No))

        Assert.Equal(3, Sql(data, Rows).Count)
        AssertEnabled(False, "DateTimePicker1", "BtnAra", "BtnGuncelle", "BtnSil", "txtyorum", "GroupBox1")
    End Sub

    <Fact>
    Public Sub KapatClosesTheWindow()
        Click(form, "kapat")
        ' Closing a form shown without ShowDialog disposes it.
        Assert.True(form.IsDisposed)
    End Sub
End Class
