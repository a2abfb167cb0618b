// Stand-in for Excel (a host program, not to be had here), for 015 DessinerGraphiques2: the
// interop types and members that its Button12_Click and creerGraph call, made by
// Interaction.CreateObject("Excel.Application") through the ProgId. Each object keeps what it is
// given (cells, chart type, titles, series names) and writes each value and call to standard
// output; printing and copying to the clipboard write a line.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Excel
{
    /// <summary>
    /// Each enum holds only the members used, numbered from 0, so the values differ from Excel's.
    /// </summary>
    public enum XlChartType { xlLineMarkers }
    public enum XlChartLocation { xlLocationAsObject }
    public enum XlAxisType { xlCategory, xlValue }
    public enum XlAxisGroup { xlPrimary }
    public enum XlDataLabelsType { xlDataLabelsShowNone }

    [ProgId("Excel.Application")]
    public class Application
    {
        bool visible;

        public Application()
        {
            Workbooks = new Workbooks(this);
            Charts = new Charts(this);
            ActiveWindow = new Window(this);
        }

        internal static void Say(string text) => Console.WriteLine("Excel: " + text);

        public bool Visible { get => visible; set { visible = value; Say("Visible = " + value); } }
        public Workbooks Workbooks { get; }
        public Charts Charts { get; }
        public Window ActiveWindow { get; }
        public Workbook ActiveWorkbook { get; internal set; }
        public Chart ActiveChart { get; internal set; }
        public Sheets Sheets => ActiveWorkbook.Sheets;
        /// <summary>Cells of the active sheet: Range["A1"].</summary>
        public Range Range => ActiveWorkbook.ActiveSheet.Range;

        public void Quit() => Say("Quit");
    }

    public class Workbooks : List<Workbook>
    {
        readonly Application application;

        internal Workbooks(Application application) => this.application = application;

        public Workbook Add(object template)
        {
            // The template is ignored, and names repeat after a Close: with Classeur1 and
            // Classeur2, closing Classeur1 makes the next Add name another Classeur2; Excel does
            // not reuse names.
            var book = new Workbook(application, "Classeur" + (Count + 1));
            base.Add(book);
            application.ActiveWorkbook = book;
            Say("Workbooks.Add: " + book.Name);
            return book;
        }

        static void Say(string text) => Application.Say(text);
    }

    public class Workbook
    {
        internal Workbook(Application application, string name)
        {
            Application = application;
            Name = name;
            // One sheet, Feuil1, whatever the settings; Excel creates SheetsInNewWorkbook sheets.
            Sheets = new Sheets { new Worksheet(application, "Feuil1") };
        }

        public Application Application { get; }
        public string Name { get; }
        public Sheets Sheets { get; }
        public Worksheet ActiveSheet => Sheets[0];

        public void Close(object saveChanges)
        {
            // Nothing is saved, and ActiveWorkbook still points at the closed book.
            Application.Workbooks.Remove(this);
            Application.Say(Name + " closed, saved: " + saveChanges);
        }
    }

    public class Sheets : List<Worksheet>
    {
        public Worksheet this[string name] => this.First(sheet => sheet.Name == name);

        public void PrintOut(params object[] options) =>
            Application.Say(string.Join(", ", this.Select(sheet => sheet.Name)) + " sent to the printer");
    }

    public class Worksheet
    {
        internal readonly Dictionary<string, object> Cells = new Dictionary<string, object>();

        internal Worksheet(Application application, string name)
        {
            Application = application;
            Name = name;
        }

        public Application Application { get; }
        public string Name { get; }
        /// <summary>Range["A1"] or Range["A2:E13"].</summary>
        public Range Range => new Range(this, "");
    }

    public class Range
    {
        internal Range(Worksheet sheet, string address)
        {
            Worksheet = sheet;
            Address = address;
        }

        public Worksheet Worksheet { get; }
        public string Address { get; }
        /// <summary>
        /// Addresses are kept as given, so Range["A2:E13"] is one entry, not its cells, and "a1"
        /// differs from "A1", unlike Excel.
        /// </summary>
        public Range this[string address] => new Range(Worksheet, address);

        public object Value
        {
            get => Worksheet.Cells.TryGetValue(Address, out var value) ? value : null;
            set { Worksheet.Cells[Address] = value; Application.Say(this + " = " + value); }
        }

        public void Select() => Application.Say(this + " selected");

        public override string ToString() => Worksheet.Name + "!" + Address;
    }

    public class Charts : List<Chart>
    {
        readonly Application application;

        internal Charts(Application application) => this.application = application;

        public Chart Add()
        {
            var chart = new Chart();
            base.Add(chart);
            application.ActiveChart = chart;
            Application.Say("Charts.Add");
            return chart;
        }
    }

    public class Chart
    {
        XlChartType chartType;
        bool hasTitle;
        readonly Dictionary<XlAxisType, Axis> axes = new Dictionary<XlAxisType, Axis>();
        readonly Dictionary<object, Series> series = new Dictionary<object, Series>();

        public XlChartType ChartType { get => chartType; set { chartType = value; Application.Say("chart type = " + value); } }
        public bool HasTitle { get => hasTitle; set { hasTitle = value; Application.Say("chart has title = " + value); } }
        public ChartTitle ChartTitle { get; } = new ChartTitle("chart title");
        public Range Source { get; private set; }
        public string Sheet { get; private set; }
        public Legend Legend { get; } = new Legend();
        public ChartArea ChartArea { get; } = new ChartArea();

        public void SetSourceData(Range source)
        {
            Source = source;
            Application.Say("chart source = " + source);
        }

        /// <summary>
        /// Only the name is kept; the chart stays in Charts rather than moving onto that sheet as
        /// Excel does.
        /// </summary>
        public void Location(XlChartLocation where, string name)
        {
            Sheet = name;
            Application.Say("chart location = " + where + " " + name);
        }

        public object Axes(XlAxisType type, XlAxisGroup group)
        {
            if (!axes.ContainsKey(type)) axes[type] = new Axis(type);
            return axes[type];
        }

        public void ApplyDataLabels(XlDataLabelsType type, object legendKey) =>
            Application.Say("data labels = " + type);

        public Series SeriesCollection(object index)
        {
            // Any index gets a new series here; Excel throws for one past the chart's series.
            if (!series.ContainsKey(index)) series[index] = new Series(index);
            return series[index];
        }
    }

    public class ChartTitle
    {
        readonly string what;
        string text;

        internal ChartTitle(string what) => this.what = what;

        public string Text { get => text; set { text = value; Application.Say(what + " = " + value); } }
    }

    public class Axis
    {
        readonly XlAxisType type;
        bool hasTitle;

        internal Axis(XlAxisType type)
        {
            this.type = type;
            AxisTitle = new AxisTitle(type + " axis title");
        }

        public bool HasTitle { get => hasTitle; set { hasTitle = value; Application.Say(type + " axis has title = " + value); } }
        public AxisTitle AxisTitle { get; }
    }

    public class AxisTitle
    {
        internal AxisTitle(string what) => Characters = new ChartTitle(what);

        public ChartTitle Characters { get; }
    }

    public class Series
    {
        readonly object index;
        string name;

        internal Series(object index) => this.index = index;

        public string Name { get => name; set { name = value; Application.Say("series " + index + " name = " + value); } }
    }

    public class Legend
    {
        public void Select() => Application.Say("legend selected");
    }

    public class ChartArea
    {
        public void Select() => Application.Say("chart area selected");
        public void Copy() => Application.Say("chart copied to the clipboard");
    }

    public class Window
    {
        readonly Application application;

        internal Window(Application application) => this.application = application;

        public Sheets SelectedSheets => new Sheets { application.ActiveWorkbook.ActiveSheet };
    }
}
