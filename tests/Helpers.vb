' Shared by the Visual Basic test projects: a fresh data folder for each test, the data file read
' and written with SQLite, and the message boxes that a click opens.
Imports System.IO
Imports System.Reflection
Imports Mono.Data.Sqlite
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ' Points |DataDirectory| at a fresh temporary folder holding the part's schema file and
    ' returns the path of the data file there.
    Function NewDataFolder(dataFile As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(folder)
        Dim schema = Path.ChangeExtension(dataFile, ".sql")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, schema), Path.Combine(folder, schema))
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        Return Path.Combine(folder, dataFile)
    End Function

    ' Runs one statement on the data file, making the file from its schema first where it is not
    ' there yet, and returns the rows it reads.
    Function Sql(dataFile As String, text As String, ParamArray values As Object()) As List(Of Object())
        Dim schema = If(File.Exists(dataFile), Nothing, File.ReadAllText(Path.ChangeExtension(dataFile, ".sql")))
        Dim rows As New List(Of Object())
        Using connection As New SqliteConnection("Data Source=" & dataFile)
            connection.Open()
            If schema IsNot Nothing Then
                Call New SqliteCommand(schema, connection).ExecuteNonQuery()
            End If
            Using command As New SqliteCommand(text, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("@p" & i, values(i))
                Next
                Using reader = command.ExecuteReader()
                    Do While reader.Read()
                        Dim row(reader.FieldCount - 1) As Object
                        reader.GetValues(row)
                        rows.Add(row)
                    Loop
                End Using
            End Using
        End Using
        Return rows
    End Function

    Function Find(form As Form, name As String) As Object
        Return form.Controls.Find(name, True)(0)
    End Function

    ' Clicks the button and answers every message box that opens meanwhile; returns their texts,
    ' read from the field where Mono's message box keeps its text.
    Function Click(form As Form, button As String, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In New ArrayList(Application.OpenForms)
                    Dim text = open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                    If text IsNot Nothing AndAlso open.Visible Then
                        texts.Add(text.GetValue(open))
                        open.DialogResult = answer
                    End If
                Next
            End Sub
        timer.Start()
        Try
            Find(form, button).PerformClick()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Module
