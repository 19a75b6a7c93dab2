using System;
using System.Collections.Concurrent;
using System.Collections.Generic;
using System.Diagnostics;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;

namespace LDAPImport.Tests
{
    /// <summary>
    /// Runs the library's dialogs on a UI thread and plays a user's part in them: each step waits
    /// for a form of the given name, activates it (no window manager does so under Xvfb) and acts
    /// on its controls. Message boxes are recorded and answered.
    /// A step acts only once the dialogs are settled: the form is the last one shown and its own
    /// modal loop is the innermost one running. (A dialog that has just been hidden is still inside
    /// its ShowDialog until its loop ends; acting on the form below it then would run the step
    /// before that ShowDialog has returned and the caller has taken in its result.)
    /// On a failure or timeout every dialog still open is closed; if the thread still does not come
    /// back it is left behind and the next run starts a fresh UI thread.
    /// </summary>
    internal sealed class Ui
    {
        /// <summary>Without progress for this long, a run fails and its dialogs are closed.</summary>
        private static readonly TimeSpan StepTimeout = TimeSpan.FromSeconds(15);
        /// <summary>After a failure, how long closing the dialogs may take before the thread is given up.</summary>
        private static readonly TimeSpan CloseTimeout = TimeSpan.FromSeconds(5);

        private static BlockingCollection<Action> ourWork;

        private static BlockingCollection<Action> work()
        {
            if (ourWork == null)
            {
                BlockingCollection<Action> queue = new BlockingCollection<Action>();
                Thread thread = new Thread(() => { foreach (Action a in queue.GetConsumingEnumerable()) a(); }) { IsBackground = true, Name = "UI" };
                thread.SetApartmentState(ApartmentState.STA);
                thread.Start();
                ourWork = queue;
            }
            return ourWork;
        }

        private readonly Queue<KeyValuePair<string, Action<Form>>> mySteps = new Queue<KeyValuePair<string, Action<Form>>>();
        public readonly List<string> Messages = new List<string>();
        private Exception myError;
        private Form myAnswered;
        private bool myPending;
        // DateTime ticks, read by the test's thread too.
        private long myDeadline;
        private long myCloseDeadline;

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
            ManualResetEventSlim done = new ManualResetEventSlim();
            BlockingCollection<Action> queue = work();
            queue.Add(() =>
            {
                Interlocked.Exchange(ref myDeadline, (DateTime.Now + StepTimeout).Ticks);
                System.Windows.Forms.Timer timer = new System.Windows.Forms.Timer { Interval = 50 };
                timer.Tick += (s, e) => tick();
                timer.Start();
                try { job(); } catch (Exception ex) { error = ex; }
                timer.Stop();
                timer.Dispose();
                // Forms the job left open (it returned, so none is modal now) go with it.
                foreach (Form f in ownForms().ToList()) f.Dispose();
                done.Set();
            });
            // The UI thread moves each deadline on as the steps go; it is given up only when it
            // lets one pass by more than this much (stuck in a dialog that will not close).
            TimeSpan grace = CloseTimeout + TimeSpan.FromSeconds(5);
            DateTime start = DateTime.Now + StepTimeout;
            while (!done.Wait(TimeSpan.FromSeconds(1)))
            {
                DateTime last = new DateTime(Math.Max(Interlocked.Read(ref myDeadline), Interlocked.Read(ref myCloseDeadline)));
                if (last == DateTime.MinValue) last = start;
                if (DateTime.Now <= last + grace) continue;
                // Give the thread up, so the next run gets a thread of its own.
                if (ourWork == queue) { ourWork = null; queue.CompleteAdding(); }
                throw new TimeoutException("the dialogs did not close"
                    + (myError != null ? " after: " + myError.Message : "") + "; messages: " + string.Join(" | ", Messages));
            }
            done.Dispose();
            if (error != null) throw error;
            if (myError != null) throw new Exception("step failed: " + myError.Message + "; messages: " + string.Join(" | ", Messages), myError);
            if (mySteps.Count > 0) throw new Exception("steps left, next on " + mySteps.Peek().Key + "; messages: " + string.Join(" | ", Messages));
        }

        /// <summary>The open forms of this thread (not those of a thread given up), in the order they were opened.</summary>
        private static List<Form> ownForms()
        {
            return Application.OpenForms.Cast<Form>().Where(f => !f.IsDisposed && f.IsHandleCreated && !f.InvokeRequired).ToList();
        }

        /// <summary>How many modal loops (ShowDialog calls) are running on this thread's stack.</summary>
        private static int modalDepth()
        {
            int depth = 0;
            bool inner = false;
            foreach (StackFrame fr in new StackTrace(false).GetFrames())
            {
                MethodBase m = fr.GetMethod();
                bool showDialog = m != null && m.DeclaringType == typeof(Form) && m.Name == "ShowDialog";
                // ShowDialog() may pass on to ShowDialog(owner): one loop, however many frames.
                if (showDialog && !inner) depth++;
                inner = showDialog;
            }
            return depth;
        }

        /// <summary>
        /// The form the user would act on now: the last one shown, when every shown form is in its
        /// own running modal loop (none being opened or closed); else null.
        /// </summary>
        private static Form settled()
        {
            List<Form> open = ownForms().Where(f => f.Visible).ToList();
            if (open.Count == 0 || modalDepth() != open.Count) return null;
            return open.Last();
        }

        private static bool isMessageBox(Form f)
        {
            return f.GetType().FullName.Contains("MessageBox");
        }

        private void tick()
        {
            try
            {
                if (myPending) return;
                if (myError == null && DateTime.Now.Ticks > Interlocked.Read(ref myDeadline))
                    myError = new TimeoutException("waiting " + StepTimeout.TotalSeconds + " s for " + (mySteps.Count > 0 ? mySteps.Peek().Key : "the end"));
                if (myError != null)
                {
                    closeAll();
                    return;
                }
                Form form = settled();
                if (form == null) return;
                if (isMessageBox(form))
                {
                    if (form == myAnswered) return;
                    Action<Form> answer = f => Click(f, "OK", "Yes");
                    bool step = mySteps.Count > 0 && mySteps.Peek().Key == "MessageBox";
                    later(form, f =>
                    {
                        myAnswered = f;
                        Messages.Add(messageOf(f));
                        if (step) answer = mySteps.Dequeue().Value;
                        answer(f);
                    });
                    return;
                }
                if (mySteps.Count == 0 || mySteps.Peek().Key != form.Name) return;
                later(form, f =>
                {
                    Action<Form> act = mySteps.Dequeue().Value;
                    typeof(Form).GetMethod("OnActivated", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(f, new object[] { EventArgs.Empty });
                    act(f);
                });
            }
            catch (Exception ex)
            {
                if (myError == null) myError = ex;
            }
        }

        /// <summary>
        /// After a failure: closes the innermost dialog each tick (a message box with its first
        /// answer, as a user would, other forms as by their close box) until the job returns.
        /// </summary>
        private void closeAll()
        {
            mySteps.Clear();
            if (Interlocked.Read(ref myCloseDeadline) == 0) Interlocked.Exchange(ref myCloseDeadline, (DateTime.Now + CloseTimeout).Ticks);
            List<Form> open = ownForms().Where(f => f.Visible).ToList();
            if (open.Count == 0) return;
            Form last = open.Last();
            myPending = true;
            last.BeginInvoke((Action)(() =>
            {
                myPending = false;
                try
                {
                    if (isMessageBox(last)) Click(last, "OK", "Yes");
                    else last.Close();
                    // A form that keeps refusing is dismissed by its result (this ends its modal loop).
                    if (DateTime.Now.Ticks > Interlocked.Read(ref myCloseDeadline) && last.Visible) last.DialogResult = DialogResult.Cancel;
                }
                catch (Exception) { }
            }));
        }

        /// <summary>
        /// Acts after the timer's handler has returned (the action may open a modal dialog, and the
        /// timer does not tick again while its handler runs), if the form is then still the one to
        /// act on; else the step is tried again on a later tick.
        /// </summary>
        private void later(Form form, Action<Form> act)
        {
            myPending = true;
            form.BeginInvoke((Action)(() =>
            {
                myPending = false;
                if (myError != null || settled() != form) return;
                Interlocked.Exchange(ref myDeadline, (DateTime.Now + StepTimeout).Ticks);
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

        /// <summary>Clicks the header of the list's column as a mouse click does.</summary>
        public static void ClickColumn(ListView list, int column)
        {
            typeof(ListView).GetMethod("OnColumnClick", BindingFlags.Instance | BindingFlags.NonPublic)
                .Invoke(list, new object[] { new ColumnClickEventArgs(column) });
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
