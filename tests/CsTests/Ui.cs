using System;
using System.Collections;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using Xunit;

/// <summary>
/// Drives a program's form the way a user does, under Mono's Windows Forms.
/// </summary>
static class Ui
{
    /// <summary>
    /// Sets the board count the simulated card reports, then opens the form as the program's
    /// start does.
    /// </summary>
    public static T Open<T>(string boardsVariable, int boards = 1) where T : Form, new()
    {
        Environment.SetEnvironmentVariable(boardsVariable, boards.ToString());
        T form = null;
        Assert.Null(MessageDuring(() => { form = new T(); form.Show(); }));
        return form;
    }

    /// <summary>
    /// Runs action, closing the message boxes that open meanwhile; returns the first one's text,
    /// or null when none opened.
    /// </summary>
    public static string MessageDuring(Action action)
    {
        string text = null;
        using (var timer = new System.Windows.Forms.Timer { Interval = 50 })
        {
            timer.Tick += delegate
            {
                foreach (Form box in new ArrayList(Application.OpenForms))
                    if (box.GetType().Name == "MessageBoxForm")
                    {
                        if (text == null)
                            text = (string)box.GetType().GetField("msgbox_text", BindingFlags.NonPublic | BindingFlags.Instance).GetValue(box);
                        box.Close();
                    }
            };
            timer.Start();
            action();
        }
        return text;
    }

    public static T Find<T>(Control form, string name) where T : Control
    {
        return (T)form.Controls.Find(name, true)[0];
    }

    /// <summary>A click on a control that has no PerformClick, such as a picture box.</summary>
    public static void Click(Control control)
    {
        typeof(Control).GetMethod("OnClick", BindingFlags.NonPublic | BindingFlags.Instance).Invoke(control, new object[] { EventArgs.Empty });
    }

    /// <summary>
    /// Runs action once from the message loop, ms from now. A click posted so before the click
    /// that starts a loop running until STOP ends that loop.
    /// </summary>
    public static void Later(Action action, int ms = 1)
    {
        var timer = new System.Windows.Forms.Timer { Interval = ms };
        timer.Tick += delegate { timer.Dispose(); action(); };
        timer.Start();
    }

    /// <summary>Lets the form's timers run until done holds.</summary>
    public static void RunUntil(Func<bool> done, int seconds = 20)
    {
        var clock = Stopwatch.StartNew();
        while (!done())
        {
            if (clock.Elapsed.TotalSeconds > seconds) throw new TimeoutException();
            Application.DoEvents();
            Thread.Sleep(5);
        }
    }

    /// <summary>What the screen shows of a control.</summary>
    public static Bitmap Screenshot(Control control)
    {
        var shot = new Bitmap(control.Width, control.Height);
        using (var g = Graphics.FromImage(shot))
            g.CopyFromScreen(control.PointToScreen(Point.Empty), Point.Empty, control.Size);
        return shot;
    }

    /// <summary>The rows of a picture that hold a pixel of the colour.</summary>
    public static List<int> Rows(Bitmap picture, Color colour)
    {
        return Enumerable.Range(0, picture.Height).Where(y => Enumerable.Range(0, picture.Width).Any(x => picture.GetPixel(x, y).ToArgb() == colour.ToArgb())).ToList();
    }
}
