/*
 * A window with no controls; its constructor only sets the title.
 */
namespace ultimatetables {
    using System.Windows.Forms;
    
    public class Form7 : Form {
        public Form7() {
            this.Text = "Form7";
        }
    }
}
