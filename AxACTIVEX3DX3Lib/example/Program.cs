// Example: puts the AxActiveX3DX3 host control on a form and calls its commands as a caller would.
// The 3D control itself is a COM control; without it (and without COM, as under Mono) the host
// has no control behind it, and each command raises AxHost.InvalidActiveXStateException.
// (Mono's AxHost cannot create a window either, so the form is not shown.)
using System;
using System.Windows.Forms;
using AxACTIVEX3DX3Lib;

static class Program
{
    [STAThread]
    static void Main()
    {
        var form = new Form { Text = "ActiveX 3D example", Width = 640, Height = 480 };
        var view = new AxActiveX3DX3 { Dock = DockStyle.Fill };
        view.Event3DX += (sender, e) => Console.WriteLine("Event3DX: " + e.eventString);
        form.Controls.Add(view);
        Try("Timer = true", () => view.Timer = true);
        Try("Try3DHardware", () => Console.WriteLine(view.Try3DHardware()));
        Try("Do(\"load scene.x3d\")", () => Console.WriteLine(view.Do("load scene.x3d")));
        Try("Force3DSoftware", () => Console.WriteLine(view.Force3DSoftware()));
        Try("TryFullScreen", view.TryFullScreen);
        Try("AbortLoad", view.AbortLoad);
        Try("AboutBox", view.AboutBox);
        form.Dispose();
    }

    static void Try(string command, Action call)
    {
        try
        {
            call();
            Console.WriteLine(command + ": done");
        }
        catch (AxHost.InvalidActiveXStateException ex)
        {
            Console.WriteLine(command + ": " + ex.GetType().Name + " (" + ex.Message + ")");
        }
    }
}
