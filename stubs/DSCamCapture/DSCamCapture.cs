// Stand-in for the DirectShow camera capture (DSCamCapture over DirectShowLib), for this program:
// a camera is a device this machine does not have. The one device it offers delivers generated
// frames (a colour gradient with the time written on it) at the frame rate and size asked for,
// shows them in the preview window and saves the current one as the photo.
using System;
using System.Drawing;
using System.Drawing.Drawing2D;
using System.Drawing.Imaging;
using System.IO;
using System.Windows.Forms;

public class DSCamCapture : IDisposable
{
    /// <summary>Frame sizes; the program lists the names without the leading 's'.</summary>
    public enum FrameSizes { s160x120, s320x240, s640x480, s800x600, s1024x768, s1280x720 }

    public delegate void FrameSavedEventHandler(Bitmap capImage, string imgPath);

    /// <summary>Raised after <see cref="SaveCurrentFrame"/> has written the frame to its file.</summary>
    public event FrameSavedEventHandler FrameSaved;

    private Timer timer;
    private Control preview;
    private Size frameSize;
    private Size previewSize;
    private Bitmap currentFrame;
    private Bitmap shownFrame;

    public bool IsConnected { get; private set; }

    public string[] GetCaptureDevices() => new[] { "Generated test picture" };

    /// <summary>Connects to the device at <paramref name="deviceIndex"/> and shows its frames in the window <paramref name="owner"/>.</summary>
    public bool ConnectToDevice(int deviceIndex, int fps, Size previewSize, FrameSizes size, IntPtr owner)
    {
        if (IsConnected) Dispose();
        if (deviceIndex != 0) return false;
        string[] wh = size.ToString().Substring(1).Split('x');
        frameSize = new Size(int.Parse(wh[0]), int.Parse(wh[1]));
        this.previewSize = previewSize;
        preview = Control.FromHandle(owner);
        timer = new Timer { Interval = Math.Max(1, 1000 / Math.Max(1, fps)) };
        timer.Tick += (s, e) => NextFrame();
        IsConnected = true;
        return true;
    }

    public void Start()
    {
        if (!IsConnected) return;
        NextFrame();
        timer.Start();
    }

    public void ResizeWindow(int left, int top, int width, int height)
    {
        previewSize = new Size(width, height);
    }

    /// <summary>Saves the frame shown now to <paramref name="path"/> and raises <see cref="FrameSaved"/>.</summary>
    public void SaveCurrentFrame(string path, ImageFormat format)
    {
        if (currentFrame == null) return;
        using (var copy = new Bitmap(currentFrame))
        {
            // Through a FileStream, so that Mono's path mapping (MONO_IOMAP) applies to the path.
            using (var file = new FileStream(path, FileMode.Create, FileAccess.Write))
                copy.Save(file, format);
            FrameSaved?.Invoke(copy, path);
        }
    }

    public void Dispose()
    {
        timer?.Stop();
        timer?.Dispose();
        timer = null;
        IsConnected = false;
    }

    private void NextFrame()
    {
        var frame = new Bitmap(frameSize.Width, frameSize.Height);
        using (Graphics g = Graphics.FromImage(frame))
        {
            var area = new Rectangle(Point.Empty, frameSize);
            float angle = DateTime.Now.Second * 6f;
            using (var brush = new LinearGradientBrush(area, Color.SteelBlue, Color.Khaki, angle))
                g.FillRectangle(brush, area);
            using (var font = new Font(FontFamily.GenericSansSerif, Math.Max(8, frameSize.Height / 16)))
                g.DrawString(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), font, Brushes.Black, 8, 8);
        }
        Bitmap old = currentFrame;
        currentFrame = frame;
        if (preview is PictureBox box && previewSize.Width > 0 && previewSize.Height > 0)
        {
            Bitmap shown = shownFrame;
            shownFrame = new Bitmap(frame, previewSize);
            box.Image = shownFrame;
            shown?.Dispose();
        }
        old?.Dispose();
    }
}
