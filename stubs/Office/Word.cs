// Stand-in for Word (a host program, not to be had here), for 015 DessinerGraphiques2: the
// interop types and members that its Button13_Click calls, made by
// Interaction.CreateObject("Word.Application") through the ProgId. The objects keep what they are
// given (typed text, fonts, alignment) and write each value and call to standard output;
// printing and pasting from the clipboard write a line.
using System;
using System.Collections.Generic;
using System.Runtime.InteropServices;

namespace Microsoft.Office.Interop.Word
{
    public enum WdParagraphAlignment { wdAlignParagraphLeft, wdAlignParagraphCenter }
    public enum WdConstants { wdToggle = 9999998 }

    [ProgId("Word.Application")]
    public class Application
    {
        bool visible;

        public Application()
        {
            Documents = new Documents(this);
            Selection = new Selection(this);
        }

        internal static void Say(string text) => Console.WriteLine("Word: " + text);

        public bool Visible { get => visible; set { visible = value; Say("Visible = " + value); } }
        public Documents Documents { get; }
        public Document ActiveDocument { get; internal set; }
        public Selection Selection { get; }

        /// <summary>
        /// PrintOut ignores its options and only writes a line in this stub, whereas Word prints
        /// the active document.
        /// </summary>
        public void PrintOut(params object[] options) => Say(ActiveDocument.Name + " sent to the printer");
    }

    public class Documents : List<Document>
    {
        readonly Application application;

        internal Documents(Application application) => this.application = application;

        /// <summary>
        /// All four arguments are ignored in this stub; Word bases the new document on the given
        /// template and uses the other arguments.
        /// </summary>
        public Document Add(object template, object newTemplate, object documentType, object visible)
        {
            var document = new Document(application, "Document" + (Count + 1));
            base.Add(document);
            application.ActiveDocument = document;
            Application.Say("Documents.Add: " + document.Name);
            return document;
        }
    }

    public class Document
    {
        readonly Application application;

        internal Document(Application application, string name)
        {
            this.application = application;
            Name = name;
        }

        public string Name { get; }
        /// <summary>What was typed into the document.</summary>
        public string Text { get; internal set; } = "";

        public void Activate()
        {
            application.ActiveDocument = this;
            Application.Say(Name + " activated");
        }
    }

    public class Selection
    {
        readonly Application application;

        internal Selection(Application application) => this.application = application;

        public ParagraphFormat ParagraphFormat { get; } = new ParagraphFormat();
        public Font Font { get; } = new Font();

        public void TypeText(string text)
        {
            application.ActiveDocument.Text += text;
            Application.Say("TypeText: " + text);
        }

        public void TypeParagraph()
        {
            application.ActiveDocument.Text += "\n";
            Application.Say("TypeParagraph");
        }

        /// <summary>
        /// Paste only writes a line in this stub; Word inserts the clipboard contents at the
        /// selection.
        /// </summary>
        public void Paste() => Application.Say("pasted from the clipboard");
    }

    public class ParagraphFormat
    {
        WdParagraphAlignment alignment;

        public WdParagraphAlignment Alignment { get => alignment; set { alignment = value; Application.Say("alignment = " + value); } }
    }

    public class Font
    {
        string name;
        float size;
        int bold;

        public string Name { get => name; set { name = value; Application.Say("font = " + value); } }
        public float Size { get => size; set { size = value; Application.Say("font size = " + value); } }

        /// <summary>0 or 1; wdToggle switches it.</summary>
        public int Bold
        {
            get => bold;
            set
            {
                bold = value == (int)WdConstants.wdToggle ? 1 - bold : value;
                Application.Say("bold = " + bold);
            }
        }
    }
}
