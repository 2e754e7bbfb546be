/*
 * A window with no controls whose constructor only sets its title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form5 : Form {
        public Form5() {
            this.Text = "Form5";
        }
    }
}
