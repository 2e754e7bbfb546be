/*
 * A window with no controls whose constructor only sets its title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form8 : Form {
        public Form8() {
            this.Text = "Form8";
        }
    }
}
