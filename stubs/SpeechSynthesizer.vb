' Stand-in for System.Speech (not in Mono): only the class that DiveLogVariables.aVoice declares,
' so that the module loads. Nothing in the program speaks.
Namespace Global.System.Speech.Synthesis
    Public Class SpeechSynthesizer
    End Class
End Namespace
