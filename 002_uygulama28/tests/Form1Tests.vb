Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' Drives Form1 through its lists, its save button and its checks for blank inputs, and reads the
''' data file back with Sql. xUnit builds a new instance for each fact, so each fact gets its own
''' data folder and its own shown form. Controls are reached by name through Find, and Click returns
''' the text of each message box a click opens.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    Private ReadOnly Fields As String() = {"txtfilmadi", "txtyonetmen", "ComboYapim", "ComboSay", "txtyorum"}
    ''' <summary>
    ''' Initialized before form, so DataDirectory already names the new folder when Form1 is built;
    ''' the data file itself is not made here.
    ''' </summary>
    Private ReadOnly data As String = NewDataFolder("sinema.mdb")
    Private ReadOnly form As New Form1()

    Public Sub New()
        form.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        form.Dispose()
    End Sub

    ' Fills all five fields: Yol, 1982, five stars.
    Private Shared Sub Fill(form As Form1)
        Find(form, "txtfilmadi").Text = "Yol"
        Find(form, "txtyonetmen").Text = "Yılmaz Güney"
        ' Years start at 1900, so index 82 is 1982; stars start at 1, so index 4 on the next line
        ' is 5.
        Find(form, "ComboYapim").SelectedIndex = 82
        Find(form, "ComboSay").SelectedIndex = 4
        Find(form, "txtyorum").Text = "Cannes"
    End Sub

    <Fact>
    Public Sub StartListsTheYearsAndTheStarsAsNumbers()
        Dim years As ComboBox = Find(form, "ComboYapim")
        Dim stars As ComboBox = Find(form, "ComboSay")
        ' Range(1900, 119) covers 1900 through 2018, and the items must be boxed integers rather
        ' than strings for Cast to pass.
        Assert.Equal(Enumerable.Range(1900, 119), years.Items.Cast(Of Integer)())
        Assert.Equal(Enumerable.Range(1, 5), stars.Items.Cast(Of Integer)())
    End Sub

    <Fact>
    Public Sub SaveStoresTheFilmAndClearsTheForm()
        Fill(form)
        Assert.Equal({"Bilgileriniz Kaydedildi !"}, Click(form, "btnkaydet"))

        Dim row = Assert.Single(Sql(data, "select filmadi, yonetmeni, yapimyili, yildizsay, yorum from filmler"))
        ' SQLite hands integer columns back as Long, hence 1982L and 5L.
        Assert.Equal(New Object() {"Yol", "Yılmaz Güney", 1982L, 5L, "Cannes"}, row)
        For Each field In Fields
            Assert.Equal(If(field.StartsWith("Combo"), "Birini Seçiniz", ""), Find(form, field).Text)
        Next

        ' The lists show "Birini Seçiniz" again, so a save with no new year and stars is refused.
        Find(form, "txtfilmadi").Text = "Sürü"
        Find(form, "txtyonetmen").Text = "Zeki Ökten"
        Find(form, "txtyorum").Text = "Berlin"
        Assert.Empty(Click(form, "btnkaydet"))
        Assert.Single(Sql(data, "select * from filmler"))

        ' A save that fails on an empty data file leaves the next one free to work.
        File.WriteAllText(data, "")
        Fill(form)
        Assert.ThrowsAny(Of Exception)(Function() Click(form, "btnkaydet"))
        File.Delete(data)
        ' There is no Fill before this click, so the failed save must have left all five inputs as
        ' they were.
        Assert.Equal({"Bilgileriniz Kaydedildi !"}, Click(form, "btnkaydet"))
    End Sub

    <Fact>
    Public Sub AnyOfTheFiveLeftEmptyMarksAllFiveAndStoresNothing()
        For Each empty In Fields
            Using other As New Form1()
                other.Show()
                Fill(other)
                If empty.StartsWith("Combo") Then
                    Find(other, empty).SelectedIndex = -1
                Else
                    Find(other, empty).Text = ""
                End If

                Assert.Empty(Click(other, "btnkaydet"))
                ' ErrorProvider1 is reached as a non-public instance property, and every input
                ' must carry the mark, not only the emptied one.
                Dim errors As ErrorProvider = other.GetType().GetProperty("ErrorProvider1", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(other)
                For Each field In Fields
                    Assert.Equal("Boş Geçilemez !", errors.GetError(Find(other, field)))
                Next
            End Using
        Next
        ' Sql builds the file from its schema if no save made it, so this query still runs and
        ' finds no row.
        Assert.Empty(Sql(data, "select * from filmler"))
    End Sub
End Class
