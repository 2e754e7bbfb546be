/*
 * Gives a times-tables window its spoken feedback and its navigation to other forms. Most click
 * handlers build a fresh Windows speech voice object through Visual Basic late binding and pass
 * one fixed phrase to its Speak method. Some of them then show the same words in a message box.
 * The rest open other forms, either as modal dialogs from the shared My.MyProject.Forms instances
 * followed by a spoken remark, or as new modeless windows. The handlers share no fields: each
 * voice object lives only for the one click that created it, so the handlers can run in any order.
 */
namespace ultimatetables {
    using System;
    using System.Runtime.CompilerServices;
    using Microsoft.VisualBasic;
    using Microsoft.VisualBasic.CompilerServices;
    using System.Windows.Forms;
    
    public partial class Form1 : timestables2.Form1 {
        /// <summary>
        /// Speaks a praise phrase, then shows it in an OK-only message box. Speak gets only the
        /// text, so SAPI uses its default flags and speaks synchronously. The click waits until the
        /// voice finishes, and only then does the box appear. The spoken string and the boxed
        /// string are separate literals, so editing one leaves the other unchanged.
        /// </summary>
        private void Button149_Click(object sender, EventArgs e) {
            object speaker;
            // CreateObject finds the voice class by its registered ProgID at run time, so no
            // compile-time reference to the speech library is needed. If the class cannot be
            // created, the exception is raised on this line, and nothing in this handler catches
            // it.
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "Well done you are a smart cookie";
            // LateCall takes its arguments as an object array, so the phrase goes in as the single
            // element that Speak receives.
            object[] array = new object[] {
                    text};
            // array3 is the copy-back table, with one flag per argument. A true entry lets
            // LateCall write a by-reference result back into the matching array slot.
            bool[] array3;
            array3 = new bool[] {
                    true};
            // The arguments are: the target object, no type, the member name "Speak", the argument
            // array, no argument names, no type arguments, the copy-back flags, and true to
            // discard Speak's return value. Speak is looked up by name only when this line runs,
            // so a misspelled member name fails here at run time, not at compile time.
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            // After the call, a true flag means the binder may have put a new value in array[0],
            // so that value is converted to a string and stored back into text. Every speaking
            // handler below ends with this same block.
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
            // The two pieces join to "Well done you are a smart cookie", which matches the spoken
            // phrase exactly.
            string message = "Well done you are " + "a smart cookie";
            // OkOnly gives a single button, and MsgBox blocks until the user presses it.
            Interaction.MsgBox(message, MsgBoxStyle.OkOnly, null);
        }
        /// <summary>
        /// Counts from one to ten in ten modal message boxes, then speaks the count aloud with a
        /// closing remark. Each MsgBox blocks, so the user must dismiss all ten boxes before any
        /// speech starts.
        /// </summary>
        private void Button184_Click(object sender, EventArgs e) {
            int j;
            // j runs from 1 through 10 inclusive, so exactly ten boxes appear. MsgBox takes the
            // int as its prompt object and shows its text form, for example "7".
            for (j = 1; j <= 10; j += 1) {
                Interaction.MsgBox(j, MsgBoxStyle.OkOnly, null);
            }
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            // The three literals join into one phrase, so the whole count and the remark are
            // spoken in a single Speak call on one voice object.
            string text = "1, 2, 3, 4, 5, 6, 7, 8, 9, 10, " + "Did you think that was Easy, " + " I did";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Wrong-answer feedback with the same order as Button149_Click: the speech finishes first,
        /// then the box appears.
        /// </summary>
        private void Button181_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "You are wrong this time have another go";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
            // The boxed text comes out as "you are wrong this time  have another go", with a
            // lower-case first letter and two spaces where the pieces meet. So it matches the
            // spoken text in words but not character for character.
            string message = "you are wrong this time " + " have another go";
            Interaction.MsgBox(message, MsgBoxStyle.OkOnly, null);
        }
        /// <summary>
        /// Praise with the same speak-then-show order as the handlers above.
        /// </summary>
        private void Button182_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "Well done, you are super clever";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
            // The joined text is "Well done you are super clever". It has no comma after "done",
            // unlike the spoken phrase.
            string message = "Well done you are " + "super clever";
            Interaction.MsgBox(message, MsgBoxStyle.OkOnly, null);
        }
        /// <summary>
        /// A second wrong-answer response, worded differently from Button181_Click but following
        /// the same steps.
        /// </summary>
        private void Button183_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "No no, you are wrong please have another go";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
            // The joined text is "No no, you are wrong please have another go", the same as the
            // spoken phrase.
            string message = "No no, you are wrong please" + " have another go";
            Interaction.MsgBox(message, MsgBoxStyle.OkOnly, null);
        }
        /// <summary>
        /// Opens Form9 as a modal dialog and says goodbye only after that dialog closes. ShowDialog
        /// blocks this handler, so the voice object is not created until the dialog returns. If the
        /// speech came first, the synchronous Speak would finish before the dialog even opened.
        /// </summary>
        private void Button192_Click(object sender, EventArgs e) {
            // My.MyProject.Forms.Form9 is a shared default instance, and closing a dialog shown
            // with ShowDialog hides it without disposing it. So anything left on that form after
            // one visit can still be there on the next.
            My.MyProject.Forms.Form9.ShowDialog();
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "Good bye";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Label5_Click(object sender, EventArgs e) {
        }
        /// <summary>
        /// Creates a new Form3 on every click and shows it modeless. Show returns at once, so this
        /// form stays usable, and each further click opens another independent Form3 window.
        /// </summary>
        private void Button187_Click(object sender, EventArgs e) {
            Form3 form = new Form3();
            form.Show();
        }
        /// <summary>
        /// The same modeless, new-instance pattern as Button187_Click, here for Form4.
        /// </summary>
        private void Button188_Click(object sender, EventArgs e) {
            Form4 form = new Form4();
            form.Show();
        }
        /// <summary>
        /// Shows Form5 modally first, then speaks "Please come back" once it closes. It follows the
        /// same ordering rule as Button192_Click.
        /// </summary>
        private void Button189_Click(object sender, EventArgs e) {
            // ShowDialog blocks here until Form5 is closed, and it reuses the shared default
            // instance rather than a new one.
            My.MyProject.Forms.Form5.ShowDialog();
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "Please come back";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Shows Form6 modally, then speaks a pointer to more quizzes after the dialog returns.
        /// </summary>
        private void Button185_Click(object sender, EventArgs e) {
            My.MyProject.Forms.Form6.ShowDialog();
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "quiz corner dot example has more quizzes for you";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Modeless and new on each click, as in Button187_Click, here for Form7.
        /// </summary>
        private void Button190_Click(object sender, EventArgs e) {
            Form7 form = new Form7();
            form.Show();
        }
        /// <summary>
        /// Modeless and new on each click, as in Button187_Click, here for Form8.
        /// </summary>
        private void Button191_Click(object sender, EventArgs e) {
            Form8 form = new Form8();
            form.Show();
        }
        private void Button186_Click(object sender, EventArgs e) {
            My.MyProject.Forms.Form2.ShowDialog();
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "I hope you had a nice time";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// The number buttons start here. This handler and those down to Button174_Click each speak
        /// one number word and show nothing on screen. The word in the literal, not the number in
        /// the handler's name, decides what is heard: Button160 says "two" and Button152 says
        /// "ten".
        /// </summary>
        private void Button160_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "two";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "ten". Like the other number handlers, it creates its own voice object and drops
        /// it when the click ends.
        /// </summary>
        private void Button152_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "ten";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void TextBox1_TextChanged(object sender, EventArgs e) {
        }
        /// <summary>
        /// Speaks "nine". The number handlers count down from here as the names count up: 153 says
        /// nine, 154 eight, and so on down to 159 saying three.
        /// </summary>
        private void Button153_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "nine";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button154_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "eight";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "seven". The steps are identical to Button160_Click; only the literal differs.
        /// </summary>
        private void Button155_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "seven";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button156_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "six";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "five".
        /// </summary>
        private void Button157_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "five";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button158_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "four";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "three".
        /// </summary>
        private void Button159_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "three";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "one". Button150_Click below speaks the same word.
        /// </summary>
        private void Button161_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "one";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "eleven", so the number words cover one through twelve across these handlers.
        /// </summary>
        private void Button151_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "eleven";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "twelve", the largest number word spoken here.
        /// </summary>
        private void Button174_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "twelve";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// Speaks "one", the same literal as Button161_Click, with the same steps.
        /// </summary>
        private void Button150_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "one";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// The times-table row for 1 starts here. This handler and those down to Button60_Click
        /// each speak one fact of the form "1 times n = n", with n running from 1 to 12 in the
        /// order the handlers appear. The handler numbers do not follow that order; for example,
        /// Button1_Click gives n = 5.
        /// </summary>
        private void Button133_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            // The product is written into the literal, not computed. Changing a fact means editing
            // this string, as with "1 times 3 = 3" in Button112_Click.
            string text = "1 times 1 = 1";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button132_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 2 = 2";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 3. The steps match Button133_Click; only the spoken string differs.
        /// </summary>
        private void Button112_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 3 = 3";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button104_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 4 = 4";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 5, despite the handler's name. Only the literal ties this button to its fact.
        /// </summary>
        private void Button1_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 5 = 5";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 6. From here the handler numbers fall by one for each step up in n, down to
        /// Button60_Click at n = 12.
        /// </summary>
        private void Button66_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 6 = 6";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button65_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 7 = 7";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 8.
        /// </summary>
        private void Button64_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 8 = 8";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        private void Button63_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 9 = 9";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 10. The literal "1 times 10 = 10" is spoken as a single phrase in one Speak call.
        /// </summary>
        private void Button62_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 10 = 10";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// n = 11.
        /// </summary>
        private void Button61_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 11 = 11";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
        /// <summary>
        /// The last fact in the row, n = 12, matching "twelve" as the largest number any handler
        /// here speaks.
        /// </summary>
        private void Button60_Click(object sender, EventArgs e) {
            object speaker;
            speaker = RuntimeHelpers.GetObjectValue(Interaction.CreateObject("Sapi.Spvoice", ""));
            string text = "1 times 12 = 12";
            object[] array = new object[] {
                    text};
            bool[] array3;
            array3 = new bool[] {
                    true};
            NewLateBinding.LateCall(speaker, null, "Speak", array, null, null, array3, true);
            if (array3[0]) {
                text = ((string)(Conversions.ChangeType(array[0], typeof(string))));
            }
        }
    }
}
