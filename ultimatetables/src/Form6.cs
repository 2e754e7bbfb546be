/*
 * A bare window: no controls, and the constructor only sets the title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form6 : Form {
        public Form6() {
            this.Text = "Form6";
        }
    }
}
