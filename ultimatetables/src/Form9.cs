/*
 * A bare window: no controls, and the constructor only sets the title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form9 : Form {
        public Form9() {
            this.Text = "Form9";
        }
    }
}
