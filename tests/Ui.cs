// Test helper shared by the C# test projects: closes and reads the message boxes a form opens,
// and raises a control's own event through its protected On... method, as Windows Forms does.
using System;
using System.Collections.Generic;
using System.Reflection;
using System.Windows.Forms;

[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

static class Ui
{
    // Runs the action and returns the text of every message box it showed, each closed in turn.
    public static List<string> Messages(Action action)
    {
        var texts = new List<string>();
        var closed = new HashSet<Form>();
        using (var timer = new Timer { Interval = 50 })
        {
            timer.Tick += (s, e) =>
            {
                foreach (Form form in CopyOpenForms())
                    if (form.GetType().Name == "MessageBoxForm" && closed.Add(form))
                    {
                        // Mono draws the message itself and keeps it in this field.
                        texts.Add((string)form.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(form));
                        form.Close();
                    }
            };
            timer.Start();
            action();
        }
        return texts;
    }

    static List<Form> CopyOpenForms()
    {
        var forms = new List<Form>();
        foreach (Form form in Application.OpenForms)
            forms.Add(form);
        return forms;
    }

    // Raise(timer, "OnTick", EventArgs.Empty) makes the timer tick once.
    public static void Raise(object control, string onMethod, EventArgs e)
    {
        control.GetType().GetMethod(onMethod, BindingFlags.Instance | BindingFlags.NonPublic).Invoke(control, new object[] { e });
    }
}
