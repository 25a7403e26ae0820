// Stand-in for System.Speech.Synthesis.SpeechSynthesizer (System.Speech.dll), which Mono lacks.
// Holds only what the program calls (Helper_functions_fn.Speak). Speaking is the work of an audio
// device and a speech engine; this machine has neither, so nothing is heard.
namespace System.Speech.Synthesis
{
    public sealed class SpeechSynthesizer
    {
        public void SetOutputToDefaultAudioDevice()
        {
        }

        // Returns at once, as the program expects of an asynchronous call.
        public void SpeakAsync(string textToSpeak)
        {
        }
    }
}
