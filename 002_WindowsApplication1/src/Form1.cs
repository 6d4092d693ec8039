/*
 * Copies data from one Access database into another when the single button is clicked, then closes
 * the application. Button1_Click opens two Jet OLE DB connections, cnx1 to ChangeG23.mdb as the
 * source and cnx to ChangeG.mdb as the target, both in the startup folder. For most tables it
 * empties the target table, reads the source rows and inserts copies, renumbering some of them.
 * For Devise, Nbre and Defaut it instead overwrites chosen columns of existing target rows,
 * matched by position. One set of command, adapter, data set and table fields is reused for each
 * table in turn, so each step relies on the fields set just before it.
 */
using System;
using System.Data;
using System.Diagnostics;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;

namespace WindowsApplication1
{
    [global::Microsoft.VisualBasic.CompilerServices.DesignerGenerated()]
    public partial class Form1 : Form
    {
        // Fields
        public System.Data.OleDb.OleDbConnection cnx, cnx1;
        /// <summary>
        /// Fields with no suffix (cmd, dta, dts, dtt, cmdb) hold the target side of whichever table
        /// is being processed, and fields ending in 1 hold the source side; each table step
        /// overwrites them.
        /// </summary>
        public System.Data.OleDb.OleDbCommand cmd, cmd1, cmd2, cmd3, cmdE;
        public System.Data.OleDb.OleDbDataAdapter dta, dta1, dta2, dta3, dtaE;
        public System.Data.OleDb.OleDbCommandBuilder cmdb, cmdb1, cmdb2, cmdb3, cmdbE;
        public System.Data.DataSet dts, dts1, dts2, dts3, dtsE;
        public System.Data.DataTable dtt, dtt1, dtt2, dtt3, dttE;
        public System.Data.DataColumn dtc, dtc1, dtc2;
        public System.Data.DataRow dtr, dtr1, dtr2, dtrE;
        /// <summary>
        /// sql holds the text of the query being built and is reassigned before every Fill.
        /// </summary>
        public string conn, conn1, path, sql, sql1;
        /// <summary>
        /// nb receives the target Achat row count before that table is emptied.
        /// </summary>
        private int nb, nb1;

        [System.Diagnostics.DebuggerNonUserCode()]
        public Form1()
        {
            // The data sets are created before InitializeComponent, whose assignment to Button1
            // goes through the property setter that attaches Button1_Click.
            this.Load += new System.EventHandler(this.Form1_Load);
            this.dts = new System.Data.DataSet();
            this.dts1 = new System.Data.DataSet();
            this.dts2 = new System.Data.DataSet();
            this.dts3 = new System.Data.DataSet();
            this.dtsE = new System.Data.DataSet();
            this.InitializeComponent();
        }

        /// <summary>
        /// Builds a Jet 4.0 connection string to ChangeG.mdb in Application.StartupPath and opens
        /// it into cnx, which Button1_Click uses as the target of every copy; each call replaces
        /// cnx with a new connection.
        /// </summary>
        public void connectN()
        {
            this.conn = "Provider = microsoft.JET.oledb.4.0 ; data source = " + System.Windows.Forms.Application.StartupPath + "\\ChangeG.mdb;";
            this.cnx = new System.Data.OleDb.OleDbConnection();
            this.cnx.ConnectionString = this.conn;
            this.cnx.Open();
        }

        /// <summary>
        /// Same as connectN but for ChangeG23.mdb into cnx1, the database every copy reads from.
        /// </summary>
        public void connectA()
        {
            this.conn1 = "Provider = microsoft.JET.oledb.4.0 ; data source = " + System.Windows.Forms.Application.StartupPath + "\\ChangeG23.mdb;";
            this.cnx1 = new System.Data.OleDb.OleDbConnection();
            this.cnx1.ConnectionString = this.conn1;
            this.cnx1.Open();
        }

        private void Form1_Load(object sender, System.EventArgs e)
        {
        }

        /// <summary>
        /// Runs the whole transfer in a fixed table order: Achat, vente, Banque, Client, C30J,
        /// Devise, Nbre, Defaut, Etablis. Each step sends its changes through Update before the
        /// next step clears dts and reuses the adapter fields. The method then shows a message and
        /// exits.
        /// </summary>
        private void Button1_Click(object sender, System.EventArgs e)
        {
            int i = 0;
            string text = "";
            // Both connections are opened once here and used by every Fill and Update below.
            this.connectA();
            this.connectN();

            // The year filters the Achat, vente and Banque source rows, and its third and fourth
            // characters, taken with Mid, give the code suffix: 2024 gives "24".
            int annee = 2024;

            this.sql = "select * from Achat";
            // Clear empties every table already in dts, so this Fill loads only current target
            // rows into the "Achat" table.
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Achat");
            this.dtt = this.dts.Tables["Achat"];
            this.nb = this.dtt.Rows.Count;

            int num = 0;
            // With an empty table num2 is -1 and the loop does not run.
            int num2 = checked(this.dtt.Rows.Count - 1);
            for (int j = num; j <= num2; j++)
            {
                // Delete only marks each freshly filled row as deleted without removing it, so the
                // indexes stay valid while the loop walks forward.
                this.dtt.Rows[j].Delete();
            }

            // The command builder creates the DELETE and INSERT commands that Update needs from
            // the adapter's select statement.
            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            // Update sends the pending deletions to the target database and accepts them, so the
            // Achat table in dts is left empty for the inserts below.
            int num3 = this.dta.Update(this.dts, "Achat");

            // Gives "select * from Achat where Year(DateO)=2024" for the current year value.
            this.sql = "select * from Achat where " + "Year(DateO)=" + Conversions.ToString(annee) + "";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            // The source rows come from cnx1, not the target connection.
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Achat");
            this.dtt1 = this.dts1.Tables["Achat"];

            // i counts the copied rows and supplies the new operation numbers, starting from 1.
            i = 0;

            int num4 = 0;
            int num5 = checked(this.dtt1.Rows.Count - 1);
            for (int k = num4; k <= num5; k++)
            {
                i = checked(i + 1);
                // The five tests pad i to five digits after the "A" prefix: i = 7 gives
                // "A00007/24" and i = 123 gives "A00123/24". At 100000 or more no test matches and
                // text keeps its previous value.
                if (i < 10) text = "A0000" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 10 & i < 100) text = "A000" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 100 & i < 1000) text = "A00" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 1000 & i < 10000) text = "A0" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 10000 & i < 100000) text = "A" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);

                // The new row is built from the target table's schema so that Update can insert
                // it.
                this.dtr = this.dts.Tables["Achat"].NewRow();
                int num6 = 1;
                // Copies columns 1 to 39 by position, so both tables must keep the same column
                // order up to that index; column 0 is not copied from the source.
                do
                {
                    this.dtr[num6] = this.dtt1.Rows[k][num6];
                    num6 = checked(num6 + 1);
                }
                while (num6 <= 39);

                // The copied operation and slip numbers are replaced by the running counter, so
                // the target rows are renumbered from 1 in the order the source query returned
                // them.
                this.dtr["Opération"] = i;
                this.dtr["NumBorderau"] = i;
                this.dtr["NumBT"] = text;
                this.dts.Tables["Achat"].Rows.Add(this.dtr);
            }

            // A fresh builder is tied to the same adapter, and Update now sends one INSERT for
            // each added row.
            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Achat");

            // vente follows the same empty, copy and renumber pattern as Achat, with its codes
            // built on "V".
            this.sql = "select * from vente";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "vente");
            this.dtt = this.dts.Tables["vente"];
            int num7 = 0;
            int num8 = checked(this.dtt.Rows.Count - 1);
            for (int l = num7; l <= num8; l++)
            {
                this.dtt.Rows[l].Delete();
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "vente");

            this.sql = "select * from vente where " + "Year(DateO)=" + Conversions.ToString(annee) + "";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "vente");
            this.dtt1 = this.dts1.Tables["vente"];

            i = 0;

            int num9 = 0;
            int num10 = checked(this.dtt1.Rows.Count - 1);
            for (int m = num9; m <= num10; m++)
            {
                i = checked(i + 1);
                // For example, i = 45 gives "V00045/24".
                if (i < 10) text = "V0000" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 10 & i < 100) text = "V000" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 100 & i < 1000) text = "V00" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 1000 & i < 10000) text = "V0" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);
                if (i >= 10000 & i < 100000) text = "V" + Conversions.ToString(i) + "/" + Strings.Mid(Conversions.ToString(annee), 3, 2);

                this.dtr = this.dts.Tables["vente"].NewRow();
                int num11 = 1;
                do
                {
                    this.dtr[num11] = this.dtt1.Rows[m][num11];
                    num11 = checked(num11 + 1);
                }
                while (num11 <= 39);

                this.dtr["Opération"] = i;
                this.dtr["NumBorderau"] = i;
                this.dtr["NumBT"] = text;
                this.dts.Tables["vente"].Rows.Add(this.dtr);
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "vente");

            // The counter restarts, so Banque rows are numbered from 1 on their own.
            i = 0;

            this.sql = "select * from Banque";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Banque");
            this.dtt = this.dts.Tables["Banque"];
            int num12 = 0;
            int num13 = checked(this.dtt.Rows.Count - 1);
            for (int j = num12; j <= num13; j++)
            {
                this.dtt.Rows[j].Delete();
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Banque");

            // Banque source rows are also limited to the selected year.
            this.sql = "select * from Banque where " + "Year(DateO)=" + Conversions.ToString(annee) + "";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Banque");
            this.dtt1 = this.dts1.Tables["Banque"];

            int num14 = 0;
            int num15 = checked(this.dtt1.Rows.Count - 1);
            for (int n = num14; n <= num15; n++)
            {
                i = checked(i + 1);

                this.dtr = this.dts.Tables["Banque"].NewRow();
                int num16 = 1;
                // Only columns 1 to 25 are copied for Banque.
                do
                {
                    this.dtr[num16] = this.dtt1.Rows[n][num16];
                    num16 = checked(num16 + 1);
                }
                while (num16 <= 25);

                // Banque rows get new operation and slip numbers but no code, since the NumBT
                // column is not set here.
                this.dtr["Opération"] = i;
                this.dtr["NumBorderau"] = i;
                this.dts.Tables["Banque"].Rows.Add(this.dtr);
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Banque");

            this.sql = "select * from Client";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Client");
            this.dtt = this.dts.Tables["Client"];
            int num17 = 0;
            int num18 = checked(this.dtt.Rows.Count - 1);
            for (int o = num17; o <= num18; o++)
            {
                this.dtt.Rows[o].Delete();
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Client");

            // Client is copied without a year filter.
            this.sql = "select * from Client ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Client");
            this.dtt1 = this.dts1.Tables["Client"];

            int num19 = 0;
            int num20 = checked(this.dtt1.Rows.Count - 1);
            for (int p = num19; p <= num20; p++)
            {
                i = checked(i + 1);

                // Only the four named columns are filled, so any other column of the new row keeps
                // its default value when inserted.
                this.dtr = this.dts.Tables["Client"].NewRow();
                this.dtr["Nom"] = this.dtt1.Rows[p]["Nom"];
                this.dtr["CNI"] = this.dtt1.Rows[p]["CNI"];
                this.dtr["Passport"] = this.dtt1.Rows[p]["Passport"];
                this.dtr["Adresse"] = this.dtt1.Rows[p]["Adresse"];
                this.dts.Tables["Client"].Rows.Add(this.dtr);
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Client");

            this.sql = "select * from C30J";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "C30J");
            this.dtt = this.dts.Tables["C30J"];
            int num21 = 0;
            int num22 = checked(this.dtt.Rows.Count - 1);
            for (int q = num21; q <= num22; q++)
            {
                this.dtt.Rows[q].Delete();
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "C30J");

            // C30J is copied in full, columns 1 to 24, with no renumbering.
            this.sql = "select * from C30J ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "C30J");
            this.dtt1 = this.dts1.Tables["C30J"];

            int num23 = 0;
            int num24 = checked(this.dtt1.Rows.Count - 1);
            for (int r = num23; r <= num24; r++)
            {
                i = checked(i + 1);

                this.dtr = this.dts.Tables["C30J"].NewRow();
                int num25 = 1;
                do
                {
                    this.dtr[num25] = this.dtt1.Rows[r][num25];
                    num25 = checked(num25 + 1);
                }
                while (num25 <= 24);

                this.dts.Tables["C30J"].Rows.Add(this.dtr);
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "C30J");

            // Devise target rows are not deleted; they are loaded so that their values can be
            // overwritten in place.
            this.sql = "select * from Devise";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Devise");
            this.dtt = this.dts.Tables["Devise"];

            this.sql = "select * from Devise ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Devise");
            this.dtt1 = this.dts1.Tables["Devise"];

            int num26 = 0;
            int num27 = checked(this.dtt1.Rows.Count - 1);
            // Source row t updates target row t, so rows are paired by the order each query
            // returns them. The target needs at least as many rows as the source, or the row index
            // throws.
            for (int t = num26; t <= num27; t++)
            {
                i = checked(i + 1);
                this.dtt.Rows[t]["AchatJ"] = this.dtt1.Rows[t]["AchatJ"];
                this.dtt.Rows[t]["VenteJ"] = this.dtt1.Rows[t]["VenteJ"];
                this.dtt.Rows[t]["Caisse"] = this.dtt1.Rows[t]["Caisse"];
            }

            // Only modified rows are sent, as UPDATE commands built by the command builder.
            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Devise");

            // Nbre uses the same positional in-place update as Devise, for its three counter
            // columns.
            this.sql = "select * from Nbre";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Nbre");
            this.dtt = this.dts.Tables["Nbre"];

            this.sql = "select * from Nbre ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Nbre");
            this.dtt1 = this.dts1.Tables["Nbre"];

            int num28 = 0;
            int num29 = checked(this.dtt1.Rows.Count - 1);
            for (int u = num28; u <= num29; u++)
            {
                i = checked(i + 1);
                this.dtt.Rows[u]["nachat"] = this.dtt1.Rows[u]["nachat"];
                this.dtt.Rows[u]["nvente"] = this.dtt1.Rows[u]["nvente"];
                this.dtt.Rows[u]["NbreBnk"] = this.dtt1.Rows[u]["NbreBnk"];
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Nbre");

            // Defaut is also updated in place by position, copying ten named columns per row.
            this.sql = "select * from Defaut";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Defaut");
            this.dtt = this.dts.Tables["Defaut"];

            this.sql = "select * from Defaut ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Defaut");
            this.dtt1 = this.dts1.Tables["Defaut"];

            int num30 = 0;
            int num31 = checked(this.dtt1.Rows.Count - 1);
            for (int v = num30; v <= num31; v++)
            {
                i = checked(i + 1);
                this.dtt.Rows[v]["Banque"] = this.dtt1.Rows[v]["Banque"];
                this.dtt.Rows[v]["Client"] = this.dtt1.Rows[v]["Client"];
                this.dtt.Rows[v]["Devise"] = this.dtt1.Rows[v]["Devise"];
                this.dtt.Rows[v]["Pays"] = this.dtt1.Rows[v]["Pays"];
                this.dtt.Rows[v]["Bord"] = this.dtt1.Rows[v]["Bord"];
                this.dtt.Rows[v]["Print"] = this.dtt1.Rows[v]["Print"];
                this.dtt.Rows[v]["NbreB"] = this.dtt1.Rows[v]["NbreB"];
                this.dtt.Rows[v]["PRC"] = this.dtt1.Rows[v]["PRC"];
                this.dtt.Rows[v]["EmailS"] = this.dtt1.Rows[v]["EmailS"];
                this.dtt.Rows[v]["EmailC"] = this.dtt1.Rows[v]["EmailC"];
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Defaut");

            // Etablis is emptied and refilled like C30J, copying columns 1 to 26 with no
            // renumbering.
            this.sql = "select * from Etablis";
            this.dts.Clear();
            this.cmd = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta = new System.Data.OleDb.OleDbDataAdapter(this.cmd);
            this.cmd.Connection = this.cnx;
            this.dta.Fill(this.dts, "Etablis");
            this.dtt = this.dts.Tables["Etablis"];
            int num32 = 0;
            int num33 = checked(this.dtt.Rows.Count - 1);
            for (int w = num32; w <= num33; w++)
            {
                this.dtt.Rows[w].Delete();
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Etablis");

            this.sql = "select * from Etablis ";
            this.dts1.Clear();
            this.cmd1 = new System.Data.OleDb.OleDbCommand(this.sql);
            this.dta1 = new System.Data.OleDb.OleDbDataAdapter(this.cmd1);
            this.cmd1.Connection = this.cnx1;
            this.dta1.Fill(this.dts1, "Etablis");
            this.dtt1 = this.dts1.Tables["Etablis"];

            int num34 = 0;
            int num35 = checked(this.dtt1.Rows.Count - 1);
            for (int x = num34; x <= num35; x++)
            {
                i = checked(i + 1);

                this.dtr = this.dts.Tables["Etablis"].NewRow();
                int num36 = 1;
                do
                {
                    this.dtr[num36] = this.dtt1.Rows[x][num36];
                    num36 = checked(num36 + 1);
                }
                while (num36 <= 26);

                this.dts.Tables["Etablis"].Rows.Add(this.dtr);
            }

            this.cmdb = new System.Data.OleDb.OleDbCommandBuilder(this.dta);
            num3 = this.dta.Update(this.dts, "Etablis");

            // The message is shown once the last Update has finished, and the application then
            // quits.
            Interaction.MsgBox("C Bon C passé !", MsgBoxStyle.OkOnly, null);

            System.Windows.Forms.Application.Exit();
        }
    }
}
