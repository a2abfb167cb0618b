using System;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using DessinerGraphiques2;
using Xunit;
using static CsTests.Screen;

namespace CsTests
{
    /// <summary>015 DessinerGraphiques2: tableLocationMois loaded on each tab, the five charts,
    /// the Excel sheet and chart, the Word report.</summary>
    public class DessinerGraphiques2Tests : IDisposable
    {
        readonly Form1 form;

        public DessinerGraphiques2Tests()
        {
            // Each test gets a new current folder with its own copy of bdLOCATIONVIDEO.mdb, made
            // before the form is built.
            InFreshFolder("015_DessinerGraphiques2/src/bin/Debug/net48/bdLOCATIONVIDEO.mdb");
            form = new Form1();
            form.Show();
        }

        public void Dispose() => form.Dispose();

        /// <summary>
        /// Reads a private instance field of the form by reflection; a wrong name makes GetField
        /// return null and the call throw, and a wrong T throws on the cast.
        /// </summary>
        T Field<T>(string name) =>
            (T)typeof(Form1).GetField(name, BindingFlags.Instance | BindingFlags.NonPublic).GetValue(form);

        /// <summary>Shows the button's tab (a hidden button does not click) and clicks it.</summary>
        void Click(Button button)
        {
            // The cast requires the button to sit directly on a TabPage; pumping lets the newly
            // selected tab paint before the click.
            form.TabControl1.SelectedTab = (TabPage)button.Parent;
            Pump();
            button.PerformClick();
        }

        /// <summary>Clicks Charger on the tab, then the chart button, and grabs the picture box.</summary>
        Bitmap Chart(string charger, string chart, string picture)
        {
            Click(Field<Button>(charger));
            // The tab is already shown after the first click, so the chart button is clicked
            // directly.
            Field<Button>(chart).PerformClick();
            return Grab(Field<PictureBox>(picture));
        }

        /// <summary>Runs the action and returns what the Excel and Word stand-ins wrote.</summary>
        static string Output(Action action)
        {
            var saved = Console.Out;
            var output = new StringWriter();
            Console.SetOut(output);
            try { action(); }
            finally { Console.SetOut(saved); }
            return output.ToString();
        }

        [Fact]
        public void Charger_on_each_tab_fills_its_grid_and_the_arrays()
        {
            // Each pair is a tab's Charger button and the grid it should bind.
            var tabs = new[] { ("Button1", "DataGrid1"), ("Button3", "DataGrid2"), ("Button5", "DataGrid3"),
                               ("Button7", "DataGrid4"), ("Button9", "DataGrid5"), ("Button11", "DataGrid6") };
            foreach (var (charger, grid) in tabs)
            {
                // Clearing the arrays first shows that this tab's Charger filled them, not an
                // earlier tab's.
                foreach (var name in new[] { "mois", "drame", "comedie", "action", "locationTotale" })
                    Array.Clear(Field<Array>(name), 0, 12);
                Click(Field<Button>(charger));
                Assert.Same(form.DataSet11.tableLocationMois, Field<DataGrid>(grid).DataSource);
                Assert.Equal(12, form.DataSet11.tableLocationMois.Count);
                Assert.Equal("Jan", Field<string[]>("mois")[0]);
                Assert.Equal("Déc", Field<string[]>("mois")[11]);
                // December's drame, comédie and action add up to its total: 520 + 600 + 480 =
                // 1600.
                Assert.Equal(new[] { 520, 600, 480, 1600 }, new[] { Field<int[]>("drame")[11],
                    Field<int[]>("comedie")[11], Field<int[]>("action")[11], Field<int[]>("locationTotale")[11] });
            }
        }

        [Theory]
        [InlineData("Button1", "Button2", "PicGraph")]
        [InlineData("Button5", "Button6", "PicGraph3")]
        [InlineData("Button9", "Button10", "PicGraph5")]
        public void Each_totals_chart_draws_axes_and_its_green_marks(string charger, string chart, string picture)
        {
            var shot = Chart(charger, chart, picture);
            Assert.True(CountColor(shot, Color.Blue) > 300);
            // The points are green text, smoothed: greenish pixels, not only pure green.
            Assert.True(Count(shot, pixel => pixel.G > pixel.R + 40 && pixel.G > pixel.B + 40) > 100);
        }

        [Fact]
        public void Histogram_bar_of_a_total_equal_to_a_tick_value_reaches_that_tick()
        {
            Click(form.Button5);
            // With December at 1000 the largest total is January's 1310: ticks by 100 up to 1400.
            Field<int[]>("locationTotale")[11] = 1000;
            form.Button6.PerformClick();
            var shot = Grab(form.PicGraph3);
            // Margin of 10% of the width each side, with the rest split into 13 slots; for a width
            // of 400, axis is 40 and slot is 320 / 13, about 24.6.
            int axis = (int)Math.Round(0.1 * form.PicGraph3.Width);
            float slot = (form.PicGraph3.Width - 2 * axis) / 13f;
            // Just right of the vertical axis only the horizontal axis (0) and the ticks are blue:
            // from the bottom up, row k is the height of k * 100.
            var ticks = Enumerable.Range(0, shot.Height).Reverse()
                .Where(y => shot.GetPixel(axis + 2, y).ToArgb() == Color.Blue.ToArgb()).ToList();
            // Ticks 0, 100, ... 1400 make 15 rows.
            Assert.Equal(15, ticks.Count);
            // The first green pixel from the top in December's column is the top of its bar,
            // checked against ticks[10] (1000) within one pixel of rounding.
            int barTop = Enumerable.Range(0, shot.Height)
                .First(y => shot.GetPixel(axis + (int)(12 * slot), y).ToArgb() == Color.Green.ToArgb());
            Assert.InRange(barTop, ticks[10] - 1, ticks[10] + 1);
        }

        [Fact]
        public void Lines_by_category_draw_the_three_lines_and_the_typed_title()
        {
            // With an empty title the top 20 rows hold no black; typing a title and redrawing must
            // put black text there.
            form.TextBoxTitre.Text = "";
            var untitled = Chart("Button3", "Button4", "PicGraph2");
            Assert.True(CountColor(untitled, Color.Green) > 100);
            Assert.True(CountColor(untitled, Color.Red) > 100);
            Assert.True(CountColor(untitled, Color.Yellow) > 100);
            Assert.Equal(0, CountColor(untitled, Color.Black, 0, 20));
            form.TextBoxTitre.Text = "LOCATIONS 2004";
            form.Button4.PerformClick();
            Assert.True(CountColor(Grab(form.PicGraph2), Color.Black, 0, 20) > 50);
        }

        [Fact]
        public void Pie_shares_follow_the_month_typed_in_TextBoxMOIS()
        {
            // Month "6" gives July's shares of 1300 and "0" gives January's of 1310; green is
            // drame, red comédie, yellow the rest, each share within 0.02.
            foreach (var (month, drame, comedie) in new[] { ("6", 200 / 1300.0, 460 / 1300.0), ("0", 420 / 1310.0, 510 / 1310.0) })
            {
                form.TextBoxMOIS.Text = month;
                var shot = Chart("Button7", "Button8", "PicGraph4");
                double green = CountColor(shot, Color.Green), red = CountColor(shot, Color.Red);
                double all = green + red + CountColor(shot, Color.Yellow);
                // A pie of more than 50000 coloured pixels keeps the ratios from being swamped by
                // edge smoothing.
                Assert.True(all > 50000);
                Assert.InRange(green / all, drame - 0.02, drame + 0.02);
                Assert.InRange(red / all, comedie - 0.02, comedie + 0.02);
            }
            // A month outside 0-11 draws no pie.
            form.TextBoxMOIS.Text = "12";
            // Nothing is asserted here; this case passes as long as the click does not throw.
            form.Button8.PerformClick();
        }

        /// <summary>
        /// Neither box ticked closes the workbook and quits Excel; ticking only the Excel box
        /// closes the workbook but leaves Excel running; ticking both closes neither.
        /// </summary>
        [Theory]
        [InlineData(false, false, true, true)]
        [InlineData(true, false, true, false)]
        [InlineData(true, true, false, false)]
        public void Excel_gets_the_sheet_and_chart_and_closes_unless_asked_to_stay_open(
            bool excelOpen, bool workbookOpen, bool closed, bool quit)
        {
            Click(form.Button11);
            form.CheckExcelOuvert.Checked = excelOpen;
            form.CheckWorkBookOuvert.Checked = workbookOpen;
            // Carriage returns are removed so the expected text can use plain newlines.
            var output = Output(() => form.Button12.PerformClick()).Replace("\r", "");
            Assert.Contains("Excel: Feuil1!A1 = MOIS\nExcel: Feuil1!B1 = DRAME\nExcel: Feuil1!C1 = COMEDIE\n" +
                            "Excel: Feuil1!D1 = ACTION\nExcel: Feuil1!E1 = TOTALE\n", output);
            var rows = form.DataSet11.tableLocationMois.Rows;
            // Table row i goes to sheet row i + 2 in columns A to E, with E the sum; for December,
            // 1600 lands in E13.
            for (int i = 0; i < 12; i++)
            {
                var row = rows[i];
                var values = new object[] { row["mois"], row["drame"], row["comédie"], row["action"],
                    Convert.ToInt32(row["drame"]) + Convert.ToInt32(row["comédie"]) + Convert.ToInt32(row["action"]) };
                for (int c = 0; c < 5; c++)
                    Assert.Contains("Excel: Feuil1!" + "ABCDE"[c] + (i + 2) + " = " + values[c] + "\n", output);
            }
            Assert.Contains("chart source = Feuil1!A2:E13", output);
            Assert.Contains("chart title = LOCATIONS DE VIDÉO PAR MOIS", output);
            Assert.Contains("series 4 name = =\"Totale\"", output);
            Assert.Equal(closed, output.Contains("Classeur1 closed"));
            Assert.Equal(quit, output.Contains("Excel: Quit"));
        }

        [Fact]
        public void Word_report_types_the_title_in_bold_then_the_introduction_and_prints()
        {
            form.TextBoxTitreRapport.Text = "Rapport annuel";
            form.TextBoxINTRO.Text = "Les locations de l'année.";
            form.CheckPrintRapport.Checked = true;
            // Click also selects Button13's tab, so the output covers the whole report.
            var output = Output(() => Click(form.Button13));
            var lines = output.Split(new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries).ToList();
            // If the title line is missing, IndexOf gives -1 and the index below throws; toggling
            // Bold twice gives the lines bold = 1 and bold = 0 around the title.
            int title = lines.IndexOf("Word: TypeText: Rapport annuel");
            Assert.Equal("Word: bold = 1", lines[title - 1]);
            Assert.Equal("Word: bold = 0", lines[title + 1]);
            Assert.True(lines.IndexOf("Word: TypeText: Les locations de l'année.") > title);
            // Printing is ticked, so the print line comes last; the first document added is named
            // Document1.
            Assert.Equal("Word: Document1 sent to the printer", lines.Last());
        }
    }
}
