namespace ultimatetables {
    
    
    // The 4 times table quiz.
    public class Form3 : Form2 {
        public Form3() : 
                base(4) {
        }
    }
}
