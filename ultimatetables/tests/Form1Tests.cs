/*
 * Checks what the main window's buttons make happen, through Ui's recorded list of spoken lines
 * and noted steps, or by reading a quiz's controls directly. Each test shows its own main window.
 * Parallel runs are turned off because Ui keeps its log and speech capture in static fields and
 * redirects Console.Out, and windows are found through the process-wide Application.OpenForms.
 */
[assembly: Xunit.CollectionBehavior(DisableTestParallelization = true)]

namespace ultimatetables.Tests {
    using System.Linq;
    using System.Windows.Forms;
    using Xunit;
    
    public class Form1Tests {
        [Fact]
        public void ChartCellsOfRowOneSayTheirProduct() {
            using (Form1 form = Ui.Show()) {
                // Each expected line is built from the cell's own text, so a cell showing 7 must
                // say "1 times 7 = 7".
                foreach (string name in new[] { "Button133", "Button132", "Button112", "Button104", "Button1", "Button66", "Button65", "Button64", "Button63", "Button62", "Button61", "Button60" }) {
                    string product = Ui.Find(form, name).Text;
                    Assert.Equal(new[] { "1 times " + product + " = " + product }, Ui.Click(form, name));
                }
            }
        }
        
        [Fact]
        public void HeadersSayTheirNumberWord() {
            // A header's text minus one indexes this list, so a header showing 4 must say "four";
            // every header's text must parse as 1 to 12.
            string[] words = new[] { "one", "two", "three", "four", "five", "six", "seven", "eight", "nine", "ten", "eleven", "twelve" };
            using (Form1 form = Ui.Show()) {
                foreach (string name in new[] { "Button150", "Button161", "Button160", "Button159", "Button158", "Button157", "Button156", "Button155", "Button154", "Button153", "Button152", "Button151", "Button174" }) {
                    Assert.Equal(new[] { words[int.Parse(Ui.Find(form, name).Text) - 1] }, Ui.Click(form, name));
                }
            }
        }
        
        [Fact]
        public void DucksAnswerFivePraises() {
            using (Form1 form = Ui.Show()) {
                // The spoken line is expected before the box line, because Note writes captured
                // speech ahead of its own line.
                Assert.Equal(new[] { "Well done you are a smart cookie", "box: Well done you are a smart cookie" }, Ui.Click(form, "Button149", Ui.Ok));
            }
        }
        
        [Fact]
        public void BricksAnswerSixPraisesAndTheOthersSayHaveAnotherGo() {
            using (Form1 form = Ui.Show()) {
                Assert.Equal(new[] { "Well done, you are super clever", "box: Well done you are super clever" }, Ui.Click(form, "Button182", Ui.Ok));
                Assert.Equal(new[] { "You are wrong this time have another go", "box: you are wrong this time  have another go" }, Ui.Click(form, "Button181", Ui.Ok));
                Assert.Equal(new[] { "No no, you are wrong please have another go", "box: No no, you are wrong please have another go" }, Ui.Click(form, "Button183", Ui.Ok));
            }
        }
        
        [Fact]
        public void CountToTenShowsOneToTenThenSpeaks() {
            using (Form1 form = Ui.Show()) {
                // Ten boxes numbered 1 to 10 come first and the spoken count only after them, so
                // ten Ok steps answer the boxes in turn.
                string[] expected = Enumerable.Range(1, 10).Select(i => "box: " + i).Concat(new[] { "1, 2, 3, 4, 5, 6, 7, 8, 9, 10, Did you think that was Easy,  I did" }).ToArray();
                Assert.Equal(expected, Ui.Click(form, "Button184", Enumerable.Repeat<System.Action<Form>>(Ui.Ok, 10).ToArray()));
            }
        }
        
        [Fact]
        public void ThreeTimesTableQuizPraisesARightAnswerAndMovesOn() {
            using (Form1 form = Ui.Show()) {
                // The quiz is the first window, so the lambda is its step; each Answer's click
                // opens a box that the next queued Ok closes, hence three Ok steps. "3" is right
                // for 3 x 1 and moves to 3 x 2, while "5" and empty text are wrong and stay there.
                Assert.Equal(new[] {
                            "Well done, you are super clever", "box: Well done you are super clever", "next: 3 x 2",
                            "You are wrong this time have another go", "box: you are wrong this time  have another go", "next: 3 x 2",
                            "You are wrong this time have another go", "box: you are wrong this time  have another go", "next: 3 x 2",
                            "window: 3 times table quiz", "I hope you had a nice time" },
                    Ui.Click(form, "Button186", quiz => {
                        Ui.Answer(quiz, "3");
                        Ui.Answer(quiz, "5");
                        Ui.Answer(quiz, "");
                        Ui.Close(quiz);
                    }, Ui.Ok, Ui.Ok, Ui.Ok));
            }
        }
        
        [Fact]
        public void FourTimesTableQuizAsksFourTimesQuestionsThenStartsAgain() {
            using (Form1 form = Ui.Show()) {
                Ui.Click(form, "Button187");
                // The quiz is still open here only because it was shown without a modal loop; a
                // window opened during a click with no step left would have been closed and
                // disposed by Ui as unexpected.
                using (Form3 quiz = Application.OpenForms.OfType<Form3>().Single()) {
                    Assert.Equal("4 x 1", Ui.Find(quiz, "Label1").Text);
                    // After the twelfth answer the label returns to 4 x 1, since 12 % 12 + 1 is 1.
                    for (int i = 1; i <= 12; i++) {
                        Ui.Find(quiz, "TextBox1").Text = (4 * i).ToString();
                        Assert.Equal("box: Well done you are super clever", Ui.Click(quiz, "Button1", Ui.Ok)[1]);
                        Assert.Equal("4 x " + (i % 12 + 1), Ui.Find(quiz, "Label1").Text);
                    }
                }
            }
        }
        
        [Fact]
        public void DialogsSayTheirLineOnceClosed() {
            using (Form1 form = Ui.Show()) {
                // Each line is expected only after its window is closed, so the window note comes
                // first.
                Assert.Equal(new[] { "window: Form5", "Please come back" }, Ui.Click(form, "Button189", Ui.Close));
                Assert.Equal(new[] { "window: Form6", "quiz corner dot example has more quizzes for you" }, Ui.Click(form, "Button185", Ui.Close));
                Assert.Equal(new[] { "window: Form9", "Good bye" }, Ui.Click(form, "Button192", Ui.Close));
            }
        }
        
        [Fact]
        public void MenuButtonsOpenTheirWindows() {
            using (Form1 form = Ui.Show()) {
                Assert.Equal("Form4", Opened<Form4>(form, "Button188"));
                Assert.Equal("Form7", Opened<Form7>(form, "Button190"));
                Assert.Equal("Form8", Opened<Form8>(form, "Button191"));
            }
        }
        
        /// <summary>
        /// Like the four-times quiz, the window must stay open after Click returns; Single fails
        /// unless exactly one of that type is open.
        /// </summary>
        private static string Opened<T>(Form form, string name)
            where T : Form {
            Ui.Click(form, name);
            using (T window = Application.OpenForms.OfType<T>().Single()) {
                Assert.True(window.Visible);
                return window.Text;
            }
        }
    }
}
