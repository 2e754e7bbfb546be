/*
 * Asks one times table's questions and checks each typed answer against the product. The public
 * constructor fixes the table at 3, subclasses pass their own, and only a right answer moves the
 * counter on. Each verdict is spoken through a voice object created by its ProgID, then shown in a
 * message box.
 */
namespace ultimatetables {
    using System;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.Windows.Forms;
    
    // A times table quiz: one question at a time, from 1 to 12 times the table, then again from the first.
    public class Form2 : Form {
        private int table;
        private int question;
        private Label Label1;
        private TextBox TextBox1;
        private Button Button1;
        public Form2() : 
                this(3) {
        }
        /// <summary>
        /// InitializeComponent reads table for the window title, and ShowQuestion writes to the
        /// label it creates, so this order is needed.
        /// </summary>
        protected Form2(int table) {
            this.table = table;
            this.question = 1;
            this.InitializeComponent();
            this.ShowQuestion();
        }
        private void InitializeComponent() {
            this.Label1 = new System.Windows.Forms.Label();
            this.TextBox1 = new System.Windows.Forms.TextBox();
            this.Button1 = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // Label1
            // 
            this.Label1.AutoSize = true;
            this.Label1.Location = new System.Drawing.Point(12, 15);
            this.Label1.Name = "Label1";
            // 
            // TextBox1
            // 
            this.TextBox1.Location = new System.Drawing.Point(80, 12);
            this.TextBox1.Name = "TextBox1";
            this.TextBox1.Size = new System.Drawing.Size(50, 20);
            this.TextBox1.TabIndex = 0;
            // 
            // Button1
            // 
            this.Button1.Location = new System.Drawing.Point(136, 11);
            this.Button1.Name = "Button1";
            this.Button1.Size = new System.Drawing.Size(39, 23);
            this.Button1.TabIndex = 1;
            this.Button1.Text = "=";
            this.Button1.UseVisualStyleBackColor = true;
            this.Button1.Click += new System.EventHandler(this.Button1_Click);
            // 
            // Form2
            // 
            this.AcceptButton = this.Button1;
            this.ClientSize = new System.Drawing.Size(200, 46);
            this.Controls.Add(this.Button1);
            this.Controls.Add(this.TextBox1);
            this.Controls.Add(this.Label1);
            this.Text = this.table + " times table quiz";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
        private void ShowQuestion() {
            this.Label1.Text = this.table + " x " + this.question;
            this.TextBox1.Text = "";
        }
        private void Speak(string text) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            NewLateBinding.LateCall(speaker, null, "Speak", new object[] {
                        text}, null, null, null, true);
        }
        private void Button1_Click(object sender, EventArgs e) {
            // A string comparison: for 3 x 4 only "12" passes, so " 12", "012" or empty text
            // counts as wrong.
            if ((this.TextBox1.Text == Conversions.ToString(this.table * this.question))) {
                this.Speak("Well done, you are super clever");
                Interaction.MsgBox("Well done you are " + "super clever", MsgBoxStyle.OkOnly, null);
                // Wraps after 12: 12 % 12 + 1 gives 1, while 5 gives 6.
                this.question = this.question % 12 + 1;
                this.ShowQuestion();
            }
            else {
                this.Speak("You are wrong this time have another go");
                Interaction.MsgBox("you are wrong this time " + " have another go", MsgBoxStyle.OkOnly, null);
            }
        }
    }
}
