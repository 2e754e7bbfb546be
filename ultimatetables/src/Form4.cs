/*
 * A window with no controls; its constructor only sets the title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form4 : Form {
        public Form4() {
            this.Text = "Form4";
        }
    }
}
