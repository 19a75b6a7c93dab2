using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

namespace LDAPImport.Tests
{
    /// <summary>
    /// Runs the library's dialogs on one long-lived UI thread and plays a user's part in them: each
    /// step waits for a form of the given name, activates it (no window manager does so under
    /// Xvfb) and acts on its controls. Message boxes are recorded and answered.
    /// </summary>
    internal sealed class Ui
    {
        private static readonly BlockingCollection<Action> Work = new BlockingCollection<Action>();

        static Ui()
        {
            Thread thread = new Thread(() => { foreach (Action a in Work.GetConsumingEnumerable()) a(); }) { IsBackground = true };
            thread.SetApartmentState(ApartmentState.STA);
            thread.Start();
        }

        private readonly Queue<KeyValuePair<string, Action<Form>>> mySteps = new Queue<KeyValuePair<string, Action<Form>>>();
        public readonly List<string> Messages = new List<string>();
        private Exception myError;
        private Form myAnswered;

        /// <summary>Next step: on the form named formName do act.</summary>
        public Ui On(string formName, Action<Form> act)
        {
            mySteps.Enqueue(new KeyValuePair<string, Action<Form>>(formName, act));
            return this;
        }

        /// <summary>Runs job on the UI thread while the steps are played; fails on a step's error or a timeout.</summary>
        public void Run(Action job)
        {
            Exception error = null;
            using (ManualResetEventSlim done = new ManualResetEventSlim())
            {
                Work.Add(() =>
                {
                    DateTime deadline = DateTime.Now.AddSeconds(30);
                    System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 50 };
                    timer.Tick += (s, e) => tick(deadline);
                    timer.Start();
                    try { job(); } catch (Exception ex) { error = ex; }
                    timer.Stop();
                    timer.Dispose();
                    done.Set();
                });
                if (!done.Wait(TimeSpan.FromSeconds(120))) throw new TimeoutException("the dialogs did not close");
            }
            if (error != null) throw error;
            if (myError != null) throw new Exception("step failed: " + myError.Message, myError);
            if (mySteps.Count > 0) throw new Exception("steps left, next on " + mySteps.Peek().Key + "; messages: " + string.Join(" | ", Messages));
        }

        private void tick(DateTime deadline)
        {
            List<Form> open = Application.OpenForms.Cast<Form>().Where(f => f.Visible).ToList();
            Form box = open.LastOrDefault(f => f.GetType().FullName.Contains("MessageBox"));
            if (box != null)
            {
                if (box == myAnswered) return;
                myAnswered = box;
                Messages.Add(messageOf(box));
                Action<Form> answer = f => Click(f, "OK", "Yes");
                if (mySteps.Count > 0 && mySteps.Peek().Key == "MessageBox") answer = mySteps.Dequeue().Value;
                later(box, answer);
                return;
            }
            if (myError != null || DateTime.Now > deadline)
            {
                if (myError == null) myError = new TimeoutException("waiting for " + (mySteps.Count > 0 ? mySteps.Peek().Key : "the end"));
                mySteps.Clear();
                if (open.Count > 0) later(open.Last(), f => f.Close());
                return;
            }
            if (mySteps.Count == 0 || mySteps.Peek().Key == "MessageBox") return;
            Form form = open.LastOrDefault(f => f.Name == mySteps.Peek().Key);
            if (form == null || form != open.Last()) return;
            Action<Form> act = mySteps.Dequeue().Value;
            later(form, f =>
            {
                typeof(Form).GetMethod("OnActivated", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(f, new object[] { EventArgs.Empty });
                act(f);
            });
        }

        /// <summary>
        /// Acts after the timer's handler has returned (the action may open a modal dialog, and the
        /// timer does not tick again while its handler runs).
        /// </summary>
        private void later(Form form, Action<Form> act)
        {
            form.BeginInvoke((Action)(() =>
            {
                try { act(form); }
                catch (Exception ex) { if (myError == null) myError = ex; }
            }));
        }

        /// <summary>Highlights the rows as a mouse click does, and lets the list react to it.</summary>
        public static void Pick(ListView list, params int[] rows)
        {
            foreach (ListViewItem i in list.Items) i.Selected = rows.Contains(i.Index);
            typeof(Control).GetMethod("OnMouseUp", BindingFlags.Instance | BindingFlags.NonPublic)
                .Invoke(list, new object[] { new MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0) });
        }

        /// <summary>The control named name on form (searched through its children).</summary>
        public static T Get<T>(Form form, string name) where T : Control
        {
            return (T)form.Controls.Find(name, true).Single();
        }

        /// <summary>Clicks the first button whose text (without the mnemonic) is one of texts.</summary>
        public static void Click(Form form, params string[] texts)
        {
            List<Button> buttons = all(form).OfType<Button>().ToList();
            foreach (string t in texts)
            {
                Button b = buttons.FirstOrDefault(x => x.Text.Replace("&", "") == t);
                if (b != null) { b.PerformClick(); return; }
            }
            // A message box that draws its own buttons: close it with the first text's result.
            form.DialogResult = (DialogResult)Enum.Parse(typeof(DialogResult), texts[0]);
        }

        public static void Press(Form form, string buttonName)
        {
            Get<Button>(form, buttonName).PerformClick();
        }

        private static IEnumerable<Control> all(Control c)
        {
            foreach (Control child in c.Controls)
            {
                yield return child;
                foreach (Control g in all(child)) yield return g;
            }
        }

        private static string messageOf(Form box)
        {
            FieldInfo f = box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
            return f != null ? Convert.ToString(f.GetValue(box)) : box.Text;
        }
    }
}
