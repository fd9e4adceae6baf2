/*
 * Checks the wrapper's events without COM, using a multicaster built on a bare AxXHTMLEditor to
 * play the control. The asserts show that handlers see the wrapper as sender along with the
 * arguments the control passed. What they set on the args comes back through the ref arguments,
 * and the ref values stay as passed when no handler is attached.
 */
using AxGalleRio;
using Xunit;

public class AxXHTMLEditorTests
{
    [Fact]
    public void MulticasterRaisesEventsAndCarriesHandlerValuesBack()
    {
        var editor = new AxXHTMLEditor();
        var multicaster = new AxXHTMLEditorEventMulticaster(editor);
        object seenSender = null;
        string seenRequest = null;
        editor.SOAPCall += (s, e) => { seenSender = s; seenRequest = e.sRequest; e.sResponse = "<ok/>"; };
        editor.Paste += (s, e) => { e.bMarkup = false; e.sData = e.sData.ToUpper(); };
        editor.DialogProperties += (s, e) => { e.sAttributes = e.sElement + ":class=x"; e.sMetadata = "m"; e.bCancelOperation = true; };

        string response = "none";
        multicaster.SOAPCall("id1", "<req/>", ref response);
        Assert.Same(editor, seenSender);
        Assert.Equal("<req/>", seenRequest);
        Assert.Equal("<ok/>", response);

        bool markup = true;
        string data = "abc";
        multicaster.Paste(ref markup, ref data);
        Assert.False(markup);
        Assert.Equal("ABC", data);

        string attributes = "", metadata = "";
        bool cancelDialog = false, cancelOperation = false;
        multicaster.DialogProperties("/p", "p", ref attributes, ref metadata, ref cancelDialog, ref cancelOperation);
        Assert.Equal("p:class=x", attributes);
        Assert.Equal("m", metadata);
        // No handler sets bCancelDialog, so the false passed in comes back as false.
        Assert.False(cancelDialog);
        Assert.True(cancelOperation);
    }

    [Fact]
    public void UnhandledEventLeavesRefValuesAsTheEditorGaveThem()
    {
        var multicaster = new AxXHTMLEditorEventMulticaster(new AxXHTMLEditor());
        string response = "orig";
        multicaster.SOAPCall("id", "r", ref response);
        Assert.Equal("orig", response);
    }
}
