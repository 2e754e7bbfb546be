/*
 * Hands out one lazily built instance of each of four form types through a single shared MyForms
 * object. Each property passes its own field by reference to Instance.
 */
namespace ultimatetables.My {
    using System.Windows.Forms;
    
    // The default form instances that a Visual Basic project gets from My.Forms.
    internal static class MyProject {
        private static MyForms forms = new MyForms();
        internal static MyForms Forms {
            get {
                return forms;
            }
        }
        internal sealed class MyForms {
            private Form2 form2;
            private Form5 form5;
            private Form6 form6;
            private Form9 form9;
            public Form2 Form2 {
                get {
                    return Instance(ref this.form2);
                }
            }
            public Form5 Form5 {
                get {
                    return Instance(ref this.form5);
                }
            }
            public Form6 Form6 {
                get {
                    return Instance(ref this.form6);
                }
            }
            public Form9 Form9 {
                get {
                    return Instance(ref this.form9);
                }
            }
            private static T Instance<T>(ref T instance)
                where T : Form, new() {
                // A null field or a disposed form is replaced with a new one, so once the stored
                // form is disposed the next read returns a fresh form that has not been shown.
                if (((instance == null) || instance.IsDisposed)) {
                    instance = new T();
                }
                return instance;
            }
        }
    }
}
