// Stands in for the Windows speech engine (SAPI's SpVoice), which is not here: prints each text and speaks it with espeak-ng.
namespace ultimatetables {
    using System;
    using System.Diagnostics;
    using System.Runtime.InteropServices;
    
    [ProgId("Sapi.Spvoice")]
    public class SpVoice {
        public void Speak(string text) {
            Console.WriteLine(text);
            ProcessStartInfo info = new ProcessStartInfo("espeak-ng");
            info.UseShellExecute = false;
            info.RedirectStandardInput = true;
            Process process = Process.Start(info);
            process.StandardInput.WriteLine(text);
            process.StandardInput.Close();
            process.WaitForExit();
        }
    }
}
