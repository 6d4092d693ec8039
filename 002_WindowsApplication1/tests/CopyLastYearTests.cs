/*
 * Builds two fresh SQLite files from ChangeG.sql, seeds last year's file and the working file,
 * clicks Form1's Button1, then checks the working file. The assertions expect the working Achat
 * rows to be replaced by last year's 2024 rows renumbered from 1, the 2023 row left out, Vente
 * copied and the client list replaced. A timer closes the message box the click shows and keeps
 * its caption and text.
 */
using System;
using System.Diagnostics;
using System.IO;
using System.Reflection;
using System.Windows.Forms;
using Mono.Data.Sqlite;
using Xunit;

// SAVE: last year's rows of ChangeG23.mdb replace the working rows of ChangeG.mdb.
public class CopyLastYearTests
{
    /// <summary>
    /// Any earlier file is deleted first so the rows come from the script alone; -bail stops
    /// sqlite3 at the script's first error, which the exit-code assertion reports.
    /// </summary>
    static string Db(string name)
    {
        string path = Path.Combine(Application.StartupPath, name);
        File.Delete(path);
        var p = Process.Start(new ProcessStartInfo("sh", "-c \"sqlite3 -bail '" + path + "' < ChangeG.sql\"") { UseShellExecute = false, WorkingDirectory = Application.StartupPath });
        p.WaitForExit();
        Assert.Equal(0, p.ExitCode);
        return path;
    }

    static object Sql(string path, string sql)
    {
        using (var c = new SqliteConnection("Data Source=" + path))
        {
            c.Open();
            using (var cmd = new SqliteCommand(sql, c)) return cmd.ExecuteScalar();
        }
    }

    [Fact]
    public void SaveCopiesLastYearsSlipsRenumberedAndItsClients()
    {
        string old = Db("ChangeG23.mdb"), work = Db("ChangeG.mdb");
        // Slips 7, 9 and 12 are expected back as 1, 2 and 3 with NumBT A00001/24 to A00003/24.
        Sql(old, "insert into Achat (NumBorderau, NumBT, MontantAcheté, DateO, Err) values (7,'A00007/24',100,'2024-03-01 00:00:00',0),(9,'A00009/24',200,'2024-05-01 00:00:00',0),(12,'A00012/24',300,'2024-12-30 00:00:00',0),(1,'A00001/23',999,'2023-12-31 00:00:00',0)");
        Sql(old, "insert into Vente (NumBorderau, NumBT, MontantVendu, DateO, Err) values (3,'V00003/24',50,'2024-02-01 00:00:00',0),(4,'V00004/24',60,'2024-02-02 00:00:00',0)");
        Sql(old, "insert into Client (Nom, CNI, Passport, Adresse) values ('ALAMI','AB123','P1','Rabat')");
        Sql(work, "insert into Achat (NumBorderau, NumBT, MontantAcheté, DateO, Err) values (1,'A00001/26',5,'2026-12-15 00:00:00',0)");
        Sql(work, "insert into Client (Nom, CNI) values ('AUTRE','ZZ9')");

        string said = null;
        // A Windows Forms timer ticks on the UI thread, so it still fires while the message box's
        // modal loop holds up PerformClick.
        var closer = new Timer { Interval = 200 };
        closer.Tick += (s, e) => { foreach (Form f in Application.OpenForms) if (f.GetType().Name.Contains("MessageBox")) { said = f.Text + "|" + Describe(f); f.Close(); break; } };
        closer.Start();
        var form = new WindowsApplication1.Form1();
        form.Show();
        form.Button1.PerformClick();
        closer.Stop();

        Assert.Equal(3L, Sql(work, "select count(*) from Achat"));
        Assert.Equal("A00001/24,A00002/24,A00003/24", Sql(work, "select group_concat(NumBT) from (select NumBT from Achat order by NumBorderau)"));
        Assert.Equal("1,2,3", Sql(work, "select group_concat(NumBorderau) from (select cast(NumBorderau as int) as NumBorderau from Achat order by NumBorderau)"));
        Assert.Equal(2L, Sql(work, "select count(*) from Vente"));
        Assert.Equal("ALAMI", Sql(work, "select group_concat(Nom) from Client"));
        Assert.Contains("C Bon C passé !", said);
    }

    /// <summary>
    /// Gives an empty string when the form type has no msgbox_text field, leaving only the caption
    /// to match.
    /// </summary>
    static string Describe(Form f)
    {
        var fld = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance);
        return fld == null ? "" : (string)fld.GetValue(f);
    }
}
