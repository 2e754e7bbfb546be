namespace ultimatetables.Tests {
    using System;
    using System.Collections.Generic;
    using System.IO;
    using System.Linq;
    using System.Reflection;
    using System.Windows.Forms;
    using Xunit;
    
    // Drives the program's windows: clicks a button and answers, in turn, each window that the click opens.
    internal static class Ui {
        private static List<string> log;
        private static StringWriter speech;
        
        // The main window, shown as Program.Main shows it.
        public static Form1 Show() {
            Form1 form = new Form1();
            form.Show();
            return form;
        }
        
        public static Control Find(Form form, string name) {
            return form.Controls.Find(name, true).Single();
        }
        
        // What the click made happen, in order: each line that the speech stand-in spoke, and what the steps noted.
        // A window that no step is left for is noted as unexpected and closed; a window still open after 30 seconds is closed.
        // The windows are disposed once the click is over.
        public static List<string> Click(Form form, string name, params Action<Form>[] steps) {
            log = new List<string>();
            speech = new StringWriter();
            TextWriter stdout = Console.Out;
            Console.SetOut(speech);
            Queue<Action<Form>> queue = new Queue<Action<Form>>(steps);
            HashSet<Form> seen = new HashSet<Form>(Application.OpenForms.Cast<Form>());
            List<Form> opened = new List<Form>();
            DateTime deadline = DateTime.Now.AddSeconds(30);
            Timer timer = new Timer();
            timer.Interval = 50;
            timer.Tick += delegate {
                Form open = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Visible && !seen.Contains(f));
                if (open != null) {
                    seen.Add(open);
                    opened.Add(open);
                    if (queue.Count == 0) {
                        Note("unexpected window: " + open.Text + " " + Message(open));
                        open.Close();
                    }
                    else {
                        Action<Form> step = queue.Dequeue();
                        open.BeginInvoke(step, open);
                    }
                }
                else if (DateTime.Now > deadline) {
                    Note("timed out");
                    foreach (Form f in opened.Where(f => f.Visible)) {
                        f.Close();
                    }
                }
            };
            timer.Start();
            try {
                ((Button)Find(form, name)).PerformClick();
            }
            finally {
                timer.Stop();
                timer.Dispose();
                Console.SetOut(stdout);
                opened.ForEach(f => f.Dispose());
            }
            Note(null);
            Assert.True(queue.Count == 0, queue.Count + " expected window(s) never opened; saw: " + string.Join(" | ", log));
            return log;
        }
        
        // Adds a line to what the click made happen, after what was spoken before it.
        public static void Note(string line) {
            string spoken = speech.ToString();
            speech.GetStringBuilder().Clear();
            log.AddRange(spoken.Split(new[] { Environment.NewLine }, StringSplitOptions.RemoveEmptyEntries));
            if (line != null) {
                log.Add(line);
            }
        }
        
        // A step: notes a message box's text and presses OK.
        public static void Ok(Form box) {
            Note("box: " + Message(box));
            box.Close();
        }
        
        // A step: notes the window's title and closes it.
        public static void Close(Form window) {
            Note("window: " + window.Text);
            window.Close();
        }
        
        // A step: answers a quiz's question and notes what it asks next.
        public static void Answer(Form quiz, string answer) {
            Find(quiz, "TextBox1").Text = answer;
            ((Button)Find(quiz, "Button1")).PerformClick();
            Note("next: " + Find(quiz, "Label1").Text);
        }
        
        // The text of Mono's message box, which draws it rather than showing it in a control.
        private static string Message(Form box) {
            FieldInfo text = box.GetType().GetField("msgbox_text", BindingFlags.Instance | BindingFlags.NonPublic);
            return text == null ? "" : (string)text.GetValue(box);
        }
    }
}
