// Example: a host form with the XHTML editor wrapper and handlers on its events. There is no COM
// here, so the control's side is played by calling the event multicaster's sink methods, as the
// control does once it is created; the form is never shown, so the control is never created.
using System;
using System.Windows.Forms;
using AxGalleRio;

class EditorForm : Form
{
    public readonly AxXHTMLEditor Editor = new AxXHTMLEditor();

    public EditorForm()
    {
        Controls.Add(Editor);
        Editor.ButtonClicked += (s, e) => Console.WriteLine($"ButtonClicked: {e.sButton} is {e.sState}");
        Editor.ContentChanged += (s, e) => Console.WriteLine("ContentChanged");
        Editor.SOAPCall += (s, e) =>
        {
            Console.WriteLine($"SOAPCall {e.sID}: {e.sRequest}");
            // Setting sResponse answers the call: the multicaster carries it back into the ref
            // argument, so Main's response becomes this string.
            e.sResponse = "<price>12.50</price>";
        };
        Editor.Paste += (s, e) =>
        {
            Console.WriteLine($"Paste (markup {e.bMarkup}): {e.sData}");
            // Both changes go back to the caller through its ref arguments, so markup true with
            // "<b>pasted</b> text" comes back as markup false with "pasted text".
            e.bMarkup = false;
            e.sData = e.sData.Replace("<b>", "").Replace("</b>", "");
        };
        Editor.DialogProperties += (s, e) =>
        {
            Console.WriteLine($"DialogProperties for {e.sElement} at {e.sQPath}");
            e.sAttributes = "class=\"note\"";
            // bCancelDialog comes back as true; bCancelOperation is never set, so it keeps the
            // false that Main passed.
            e.bCancelDialog = true;
        };
        Editor.ModeChanged += (s, e) => Console.WriteLine($"ModeChanged: {e.sFrom} -> {e.sTo}");
        Editor.ContextMenuClicked += (s, e) => Console.WriteLine($"ContextMenuClicked: {e.sID}");
    }
}

static class Program
{
    static void Main()
    {
        var form = new EditorForm();
        // A second multicaster on the same wrapper. Its sink methods raise the wrapper's events
        // with the wrapper as sender, even though CreateSink never ran and no cookie connects it
        // to anything.
        var control = new AxXHTMLEditorEventMulticaster(form.Editor);

        control.ButtonClicked("bold", "on");
        control.ContentChanged();

        // Starts empty, and the SOAPCall handler replaces it with the price markup.
        string response = "";
        control.SOAPCall("price", "<sku>A100</sku>", ref response);
        Console.WriteLine($"  response back to the editor: {response}");

        bool markup = true;
        string data = "<b>pasted</b> text";
        control.Paste(ref markup, ref data);
        Console.WriteLine($"  paste back to the editor: markup {markup}, data \"{data}\"");

        string attributes = "", metadata = "";
        bool cancelDialog = false, cancelOperation = false;
        control.DialogProperties("/html/body/p[1]", "p", ref attributes, ref metadata, ref cancelDialog, ref cancelOperation);
        Console.WriteLine($"  dialog back to the editor: attributes {attributes}, cancel dialog {cancelDialog}, cancel operation {cancelOperation}");

        control.ModeChanged("design", "source");
        control.ContextMenuClicked("insert-sku");

        try
        {
            // ocx is set only in AttachInterfaces, which AxHost calls when it creates the control,
            // so here it is null and InsertXML throws before it reaches COM.
            form.Editor.InsertXML("<p/>");
        }
        catch (AxHost.InvalidActiveXStateException e)
        {
            Console.WriteLine($"InsertXML without a created control: {e.GetType().Name}");
        }
    }
}
