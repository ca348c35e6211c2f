// Shared by the C# test projects: a fresh data folder for each test, the data file read and
// written with SQLite, and the message boxes that a click opens.
using System;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using Mono.Data.Sqlite;
using Xunit;

[assembly: CollectionBehavior(DisableTestParallelization = true)]

static class Helpers
{
    // Points |DataDirectory| at a fresh temporary folder holding the part's schema file and
    // returns the path of the data file there.
    public static string NewDataFolder(string dataFile)
    {
        string folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName());
        Directory.CreateDirectory(folder);
        string schema = Path.ChangeExtension(dataFile, ".sql");
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, schema), Path.Combine(folder, schema));
        AppDomain.CurrentDomain.SetData("DataDirectory", folder);
        return Path.Combine(folder, dataFile);
    }

    // Runs one statement on the data file, making the file from its schema first where it is not
    // there yet, and returns the rows it reads.
    public static List<object[]> Sql(string dataFile, string sql, params object[] values)
    {
        string schema = File.Exists(dataFile) ? null : File.ReadAllText(Path.ChangeExtension(dataFile, ".sql"));
        var rows = new List<object[]>();
        using (var connection = new SqliteConnection("Data Source=" + dataFile))
        {
            connection.Open();
            if (schema != null)
            {
                new SqliteCommand(schema, connection).ExecuteNonQuery();
            }
            using (var command = new SqliteCommand(sql, connection))
            {
                for (int i = 0; i < values.Length; i++)
                {
                    command.Parameters.AddWithValue("@p" + i, values[i]);
                }
                using (SqliteDataReader reader = command.ExecuteReader())
                {
                    while (reader.Read())
                    {
                        var row = new object[reader.FieldCount];
                        reader.GetValues(row);
                        rows.Add(row);
                    }
                }
            }
        }
        return rows;
    }

    public static T Find<T>(Form form, string name) where T : Control
    {
        return (T)form.Controls.Find(name, true)[0];
    }

    // Clicks the button and answers every message box that opens meanwhile; returns their texts,
    // read from the field where Mono's message box keeps its text.
    public static List<string> Click(Form form, string button, DialogResult answer = DialogResult.OK)
    {
        var texts = new List<string>();
        var timer = new Timer { Interval = 50 };
        timer.Tick += (sender, e) =>
        {
            foreach (Form open in new ArrayList(Application.OpenForms))
            {
                FieldInfo text = open.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
                if (text != null && open.Visible)
                {
                    texts.Add((string)text.GetValue(open));
                    open.DialogResult = answer;
                }
            }
        };
        timer.Start();
        try
        {
            Find<Button>(form, button).PerformClick();
        }
        finally
        {
            timer.Dispose();
        }
        return texts;
    }
}
