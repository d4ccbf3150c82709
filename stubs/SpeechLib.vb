' Stand-in for SAPI's COM type library SpeechLib, which can't be had here (no COM). It holds only
' what Form1 names; no member of it is called.
Namespace SpeechLib

    Public Class SpVoice
    End Class

    Public Enum SpeechVoiceSpeakFlags
        SVSFDefault = 0
    End Enum

End Namespace
